#!/bin/sh
# Stand-in for the Windows install whose tools the buttons start: this folder stands for
# %SystemRoot%, and every tool path under it is a symlink to this one script. Each start records
# one line, the tool's path under this folder and its arguments, appended to the file named by
# $WINDOWS_STUB_RECORD when that is set, else printed.
dir=$(cd "$(dirname "$0")" && pwd -P)
root=$(dirname "$(readlink -f "$0")")
line="${dir#"$root"}/$(basename "$0")"
line=${line#/}
[ $# -gt 0 ] && line="$line $*"
if [ -n "${WINDOWS_STUB_RECORD:-}" ]; then
    echo "$line" >> "$WINDOWS_STUB_RECORD"
else
    echo "$line"
fi
