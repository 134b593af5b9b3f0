''' <summary>
''' Tests the main form by building it through the application's own startup and then driving it.
''' RunOnWindows points SystemRoot, PATH and WINDOWS_STUB_RECORD at the StandIn folder and a record
''' file, runs clicks on the form, and closes and collects every other window that opens. Recorded
''' polls that file so each click's starts can be counted. Environment variables are process-wide,
''' so each run restores them in its Finally block.
''' </summary>
Public Class Form1Tests

    ''' <summary>The program's own start, reached through the main form it creates.</summary>
    Private Class Start
        Inherits WindowsApplication2.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this wrapper is how MainForm gets set as at program
        ''' start, without Run and its message loop.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Four levels up from the test output folder; this one folder serves as SystemRoot and,
    ''' through its system32, as the first PATH entry.
    ''' </summary>
    Private Shared ReadOnly StandIn As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "windows"))

    Private Shared Function ToolButtons(ByVal form As WindowsApplication2.Form1) As List(Of CommandLink.CommandLink)
        ' Only direct children of TabPage1 then TabPage2 are taken, in control order.
        Return form.TabPage1.Controls.OfType(Of CommandLink.CommandLink)().Concat(form.TabPage2.Controls.OfType(Of CommandLink.CommandLink)()).ToList()
    End Function

    ''' <summary>
    ''' Runs the action with SystemRoot at the given folder, control.exe's folder first on PATH, and the
    ''' stand-in's starts recorded to a new file; closes every box that opens meanwhile. Returns the
    ''' titles of those boxes.
    ''' </summary>
    Private Shared Function RunOnWindows(ByVal systemRoot As String, ByVal record As String, ByVal action As Action(Of WindowsApplication2.Form1)) As List(Of String)
        ' Saved before anything changes so Finally can restore all three; an unset variable saves
        ' Nothing, and setting Nothing removes it again.
        Dim saved = {"SystemRoot", "PATH", "WINDOWS_STUB_RECORD"}.ToDictionary(Function(name) name, Function(name) Environment.GetEnvironmentVariable(name))
        Environment.SetEnvironmentVariable("SystemRoot", systemRoot)
        ' Prepended so that folder's programs are found before any same-named ones elsewhere on
        ' PATH.
        Environment.SetEnvironmentVariable("PATH", IO.Path.Combine(StandIn, "system32") & IO.Path.PathSeparator & saved("PATH"))
        Environment.SetEnvironmentVariable("WINDOWS_STUB_RECORD", record)
        Dim titles As New List(Of String)
        Try
            ' The timer only ticks while messages are pumped, by Recorded's DoEvents or by a modal
            ' box's own loop, so a box opened by a click is closed and its title captured.
            Using form As WindowsApplication2.Form1 = New Start().CreateMainForm(), closer As New Timer With {.Interval = 100}
                AddHandler closer.Tick, Sub()
                                            ' ToList copies the list first, since closing a form
                                            ' changes OpenForms during the loop.
                                            For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(open) open IsNot form).ToList()
                                                titles.Add(box.Text)
                                                box.Close()
                                            Next
                                        End Sub
                closer.Start()
                form.Show()
                action(form)
                Assert.True(form.Visible)
            End Using
        Finally
            For Each pair In saved
                Environment.SetEnvironmentVariable(pair.Key, pair.Value)
            Next
        End Try
        Return titles
    End Function

    ''' <summary>
    ''' The lines recorded so far, once at least the given count is there (or five seconds passed) and a
    ''' tenth of a second more for any start beyond it.
    ''' </summary>
    Private Shared Function Recorded(ByVal record As String, ByVal count As Integer) As String()
        ' Starts empty, so a record file that never appears yields no lines.
        Dim lines As String() = {}
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do
            ' Lets the closer timer run while waiting.
            Application.DoEvents()
            If IO.File.Exists(record) Then lines = IO.File.ReadAllLines(record)
        Loop Until lines.Length >= count OrElse Date.Now > deadline
        ' The extra wait and re-read catch a second start. With 3 lines before a click, the loop
        ' stops at 4; if the click made 5, the re-read returns 5 and the caller reports 2 starts.
        Threading.Thread.Sleep(100)
        Return If(IO.File.Exists(record), IO.File.ReadAllLines(record), lines)
    End Function

    <Fact>
    Public Sub StartShowsTheTabsTheAboutTextAndTheArt()
        Using form As WindowsApplication2.Form1 = New Start().CreateMainForm()
            form.Show()
            Assert.Equal("Windows Access Panel", form.Text)
            Assert.Equal({"Basic", "Advanced", "About"}, form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text.Trim()))
            Assert.StartsWith("Windows Access Panel gathers the tools built into Windows", form.RichTextBox1.Text)
            Assert.Equal(48, ToolButtons(form).Count)
            Assert.All(ToolButtons(form), Sub(button) Assert.NotNull(button.Image))
            Assert.NotSame(New Form().Icon, form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub EveryToolButtonStartsItsOwnTool()
        ' GetTempFileName creates the file, so it is deleted to leave a unique path that only a
        ' recorded start can create.
        Dim record As String = IO.Path.GetTempFileName()
        IO.File.Delete(record)
        Dim lines As String() = {}
        Dim boxes = RunOnWindows(StandIn, record,
            Sub(form)
                For Each page In {form.TabPage1, form.TabPage2}
                    form.TabControl1.SelectedTab = page
                    For Each button In page.Controls.OfType(Of CommandLink.CommandLink)()
                        Dim before As Integer = lines.Length
                        button.PerformClick()
                        lines = Recorded(record, before + 1)
                        Assert.True(lines.Length = before + 1, button.Name & " recorded " & (lines.Length - before) & " starts")
                    Next
                Next
            End Sub)
        Assert.Empty(boxes)
        Assert.Equal(48, lines.Length)
        Assert.Equal(48, lines.Distinct().Count())
        ' The first word of each line is a path under StandIn, so every start must resolve inside
        ' that folder.
        Assert.All(lines, Sub(line) Assert.True(IO.File.Exists(IO.Path.Combine(StandIn, line.Split(" "c)(0))), line))
        Assert.Contains("system32/control.exe /name Microsoft.BitLockerDriveEncryption", lines)
        Assert.Contains("regedit.exe", lines)
    End Sub

    <Fact>
    Public Sub AToolOrPageThatCannotStartEndsInTheErrorBox()
        ' A fresh random folder as SystemRoot, so paths built from it find nothing; the record
        ' path sits inside it.
        Dim emptyRoot As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim record As String = IO.Path.Combine(emptyRoot, "record")
        Dim boxes = RunOnWindows(emptyRoot, record,
            Sub(form)
                form.CheckDisk.PerformClick()
                form.DiskCleanup.PerformClick()
                ' Mono here cannot hand an http address to a browser, so the HOMEPAGE link can't open.
                GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.LinkLabel5, {New LinkLabelLinkClickedEventArgs(form.LinkLabel5.Links(0))})
            End Sub)
        ' One Error box per action, in order, and no start recorded.
        Assert.Equal({"Error", "Error", "Error"}, boxes)
        Assert.False(IO.File.Exists(record))
    End Sub
End Class
