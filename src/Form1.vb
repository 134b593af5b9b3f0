''' <summary>
''' Each button handler starts one built-in Windows tool and catches every exception. A missing
''' file, a tool absent on this edition, or any other failure to start ends in the same error box.
''' Nothing waits for the started tool or keeps a reference to its process.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The Handles clause binds this method to the designer's BitLocker field. Renaming the control
    ''' must keep this clause in step, or clicks stop reaching the handler.
    ''' </summary>
    Private Sub BitLocker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BitLocker.Click
        ' The /name switch gives control.exe a canonical Control Panel name rather than a file
        ' path. So this handler, unlike the tool handlers further down, does not build its target
        ' from SystemRoot. It depends on control.exe being found through the search path.
        Try
            ' Shell starts only control.exe, found on the search path, and control.exe then
            ' resolves the canonical name itself. If the BitLocker item is absent on this edition,
            ' no exception reaches this handler. The message box below appears only when
            ' control.exe itself cannot be started.
            Shell("control.exe /name Microsoft.BitLockerDriveEncryption", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' This text is repeated word for word in every tool and link handler. Changing the
            ' wording means changing every copy.
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' With SystemRoot set to C:\Windows, the string built below becomes
    ''' C:\Windows\system32\chkdsk.exe. Every handler that starts a tool from the Windows directory
    ''' builds its target by this same concatenation and changes only the tail.
    ''' </summary>
    Private Sub CheckDisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckDisk.Click
        ' chkdsk.exe is a console program, so shell execution gives it a console window of its
        ' own. Nothing here reads its output or its exit code, and the handler returns as soon as
        ' the process has been created.
        Try
            ' Process.Start here uses shell execution, the .NET Framework default for this
            ' overload, so it can open documents as well as programs. If a tool asks for elevation
            ' and the user declines, the start throws. The user then sees the missing-program
            ' message.
            Process.Start(Environ("SystemRoot") & "\system32\chkdsk.exe")
        Catch ex As Exception
            ' The Catch never looks at ex. The actual cause, whether a missing file, a refused
            ' elevation or anything else, is neither shown nor recorded anywhere.
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Each click starts a new process. There is no check for a copy already running, so repeated
    ''' clicks may open several windows unless the tool itself refuses a second instance.
    ''' </summary>
    Private Sub ComputerManagement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerManagement.Click
        Try
            ' Process.Start(String) takes the whole string as the file name. Unlike in the Shell
            ' calls, a space inside SystemRoot needs no quoting here.
            Process.Start(Environ("SystemRoot") & "\system32\CompMgmtLauncher.exe")
        Catch ex As Exception
            ' MsgBox is modal and runs on the UI thread, so the form answers no further clicks
            ' until the user closes the error box.
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Shell returns the ID of the new process, which this handler ignores. The tool then runs on
    ''' its own and keeps running if this form is closed.
    ''' </summary>
    Private Sub DiskCleanup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiskCleanup.Click
        Try
            ' Shell calls the process API directly rather than file associations, so it suits
            ' executables only. The .msc and .cpl targets below go through Process.Start instead.
            ' Shell reads its argument as a command line, so a SystemRoot containing spaces would
            ' need the path quoted.
            Shell(Environ("SystemRoot") & "\system32\cleanmgr.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Shell creates the process directly and skips shell execution, so it cannot raise an
    ''' elevation prompt. An executable whose manifest demands administrator rights fails to start
    ''' unless this program already runs elevated, and the user then sees the error box.
    ''' </summary>
    Private Sub DiskDefragmenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiskDefragmenter.Click
        Try
            ' AppWinStyle.NormalFocus asks for a normal-size window that takes the focus. The
            ' started program can still choose another window state for itself.
            Shell(Environ("SystemRoot") & "\system32\dfrgui.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Executables are split between Shell and Process.Start with no rule tied to the file type.
    ''' Moving a handler from one call to the other changes how elevation and spaces in the path are
    ''' handled, while the error path stays the same.
    ''' </summary>
    Private Sub DisplaySwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplaySwitch.Click
        Try
            Shell(Environ("SystemRoot") & "\system32\DisplaySwitch.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' No working directory is given, so the started tool begins in this program's current
    ''' directory rather than in system32.
    ''' </summary>
    Private Sub EaseofAccessCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EaseofAccessCenter.Click
        Try
            ' Environ reads this process's own environment, which is copied from the parent when
            ' the process starts. The path therefore follows the SystemRoot this program was
            ' started with, not later changes made elsewhere.
            Shell(Environ("SystemRoot") & "\system32\utilman.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' If this program runs as a 32-bit process on 64-bit Windows, file system redirection maps
    ''' system32 to SysWOW64. An executable present only in the 64-bit folder is then not found, and
    ''' the Catch shows the message.
    ''' </summary>
    Private Sub EventViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventViewer.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\eventvwr.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub GroupPolicyEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupPolicyEditor.Click
        Try
            ' An .msc file opens through its association with the management console. On an
            ' edition without this snap-in file the start fails, and the Catch shows the message.
            Process.Start(Environ("SystemRoot") & "\system32\gpedit.msc")
        Catch ex As Exception
            ' Once the management console has started, any later failure, such as a snap-in that
            ' will not load, is reported by the console itself and never reaches this Catch.
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Started with no arguments, mmc.exe opens an empty console. The snap-in handlers instead pass
    ''' the .msc file itself as the target.
    ''' </summary>
    Private Sub ManagementConsole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManagementConsole.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\mmc.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' The extra folder level means that with SystemRoot C:\Windows the target is
    ''' C:\Windows\system32\migwiz\migwiz.exe. A missing migwiz folder fails the start the same way
    ''' a missing file does.
    ''' </summary>
    Private Sub MigrationManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MigrationManager.Click
        Try
            ' This tool lives in its own folder under system32, not directly in it.
            Process.Start(Environ("SystemRoot") & "\system32\migwiz\migwiz.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub PhoneDialer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhoneDialer.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\dialer.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub PresentationSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentationSettings.Click
        Try
            ' Shell splits its argument as a command line. With SystemRoot C:\Windows the first
            ' token is C:\Windows\system32\presentationsettings.exe and nothing follows it, so the
            ' tool receives no arguments.
            Shell(Environ("SystemRoot") & "\system32\presentationsettings.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub RegistryEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistryEditor.Click
        Try
            ' regedit.exe sits in the Windows directory itself, not in system32.
            Process.Start(Environ("SystemRoot") & "\regedit.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub SecurityPolicy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecurityPolicy.Click
        Try
            ' Opened through the .msc association like gpedit.msc, so editions without this
            ' snap-in file reach the Catch.
            Process.Start(Environ("SystemRoot") & "\system32\secpol.msc")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' sdclt.exe is started with no switches, so it opens its default window. With Shell, any
    ''' switches would be written after the path in the same string.
    ''' </summary>
    Private Sub SystemBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemBackup.Click
        Try
            Shell(Environ("SystemRoot") & "\system32\sdclt.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub SecurityCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecurityCenter.Click
        Try
            ' A .cpl file opens through its association with Control Panel. A missing file throws
            ' here and reaches the Catch.
            Process.Start(Environ("SystemRoot") & "\system32\wscui.cpl")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Process.Start can return Nothing when shell execution hands the request to a process that is
    ''' already running. The result is ignored here, so that case needs no handling.
    ''' </summary>
    Private Sub SystemRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemRestore.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\rstrui.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub UserAccountSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserAccountSettings.Click
        Try
            ' Started with Shell like the other executables. If the file is missing on this
            ' edition, Shell throws and the Catch shows the message.
            Shell(Environ("SystemRoot") & "\system32\useraccountcontrolsettings.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub UninstallPrograms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UninstallPrograms.Click
        Try
            ' As with BitLocker, control.exe opens the applet. A missing appwiz.cpl is reported by
            ' control.exe, not by this Catch.
            Shell("control.exe appwiz.cpl", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub WindowsActivation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsActivation.Click
        Try
            ' Started with Shell. Any failure to create the process, not only a missing file, ends
            ' in the same message.
            Shell(Environ("SystemRoot") & "\system32\slui.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub WindowsFirewall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsFirewall.Click
        Try
            ' Opened through the .msc association, like the other snap-ins.
            Process.Start(Environ("SystemRoot") & "\system32\wf.msc")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub AddaDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddaDevice.Click
        Try
            ' When shell execution cannot find the file, Process.Start throws Win32Exception
            ' rather than FileNotFoundException. The Catch takes Exception, so both kinds, and any
            ' other, end in the same box.
            Process.Start(Environ("SystemRoot") & "\system32\DevicePairingWizard.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ChangeMonitorDPI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeMonitorDPI.Click
        Try
            Shell(Environ("SystemRoot") & "\system32\dpiscaling.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub CharacterEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CharacterEditor.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\eudcedit.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub CharacterMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CharacterMap.Click
        Try
            Shell(Environ("SystemRoot") & "\system32\charmap.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub CreateSystemRepairDisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateSystemRepairDisk.Click
        Try
            Shell(Environ("SystemRoot") & "\system32\recdisc.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub DirectXDiagnostics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectXDiagnostics.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\dxdiag.exe")
        Catch ex As Exception
            ' MsgBoxStyle.Critical gives the box a stop icon and a single OK button. The returned
            ' MsgBoxResult is ignored because there is only one choice.
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub DriverVerifierManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DriverVerifierManager.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\verifier.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub FileEncryptionWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileEncryptionWizard.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\rekeywiz.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub IExpressWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IExpressWizard.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\iexpress.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub MemoryDiagnostic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemoryDiagnostic.Click
        Try
            ' File names here mix upper and lower case, as in MdSched.exe. Windows file names are
            ' not case sensitive by default, so the mixed spelling still finds the file.
            Process.Start(Environ("SystemRoot") & "\system32\MdSched.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub MobilityCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MobilityCenter.Click
        Try
            ' Process.Start(String) leaves the window style at Normal, so these tools open like
            ' the NormalFocus Shell calls.
            Process.Start(Environ("SystemRoot") & "\system32\mblctr.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub MSSupportDiagnosticTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSSupportDiagnosticTool.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\msdt.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub NetworkSharedFolderWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetworkSharedFolderWizard.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\shrpubw.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub OnScreenKeyBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnScreenKeyBoard.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\osk.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ProblemStepRecorder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProblemStepRecorder.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\psr.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub RemoteAssistance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoteAssistance.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\msra.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub RemoteConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoteConnection.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\mstsc.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub SignatureVerification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignatureVerification.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\sigverif.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub SoundRecorder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundRecorder.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\SoundRecorder.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub SynchronizationManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SynchronizationManager.Click
        Try
            Shell(Environ("SystemRoot") & "\system32\mobsync.exe", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub TaskScheduler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskScheduler.Click
        Try
            ' Opened through the .msc association, like the other snap-ins.
            Process.Start(Environ("SystemRoot") & "\system32\taskschd.msc")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub WindowsFaxandScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsFaxandScan.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\wfs.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub


    ''' <summary>
    ''' Shell passes its argument to process creation, which has no notion of web addresses. This
    ''' call is therefore expected to throw, and the page is opened by the fallback in the Catch.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' If Shell cannot start the address, the Catch opens it with Process.Start, which
            ' hands an http address to the registered browser. If that fails too, the error box
            ' says so.
            Shell("http://www.publisher.example/", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            ' The inner Try keeps a failure of the fallback inside the handler, so no exception
            ' escapes the LinkClicked event.
            Try
                Process.Start("http://www.publisher.example/")
            Catch
                ' Reached only when both Shell and Process.Start fail, for example when no program
                ' is registered for http addresses.
                MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The handler never sets LinkVisited, so LinkLabel2 keeps its unvisited color after a click.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Same fallback as LinkLabel1.
            Shell("http://www.author.example/", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            Try
                Process.Start("http://www.author.example/")
            Catch
                MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The address is written twice, once for each attempt. Editing only one copy would open
    ''' different pages depending on which attempt succeeds.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            ' Same fallback as LinkLabel1.
            Shell("http://forum.publisher.example/windows-access-panel-feedback-suggestions.html", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            Try
                Process.Start("http://forum.publisher.example/windows-access-panel-feedback-suggestions.html")
            Catch
                MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
            End Try
        End Try
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            Shell("http://www.publisher.example/windows-access-panel-for-windows-7-vista", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            Process.Start("http://www.publisher.example/windows-access-panel-for-windows-7-vista")
        End Try
    End Sub

    Private Sub SystemConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemConfiguration.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\msconfig.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub SystemInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemInformation.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\msinfo32.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' perfmon.exe gets no switches and opens its default view. Arguments would belong in the
    ''' second parameter of Process.Start(String, String). Appended to the path, they would become
    ''' part of the file name and the start would fail.
    ''' </summary>
    Private Sub PerformanceMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformanceMonitor.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\perfmon.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ResourceMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResourceMonitor.Click
        Try
            Process.Start(Environ("SystemRoot") & "\system32\resmon.exe")
        Catch ex As Exception
            MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same address as LinkLabel4, but wraps the fallback in its own Try, as LinkLabel1
    ''' does, so a failure there ends in the error box.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Try
            ' Same fallback as LinkLabel1.
            Shell("http://www.publisher.example/windows-access-panel-for-windows-7-vista", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            Try
                ' The fallback passes the address straight to shell execution, which picks the
                ' registered browser. The MinimizedFocus style of the Shell attempt has no effect
                ' on this path.
                Process.Start("http://www.publisher.example/windows-access-panel-for-windows-7-vista")
            Catch
                MsgBox("Unable to find Program. Maybe your OS does not include it or the file is missing.", MsgBoxStyle.Critical, "Error")
            End Try
        End Try
    End Sub
End Class
