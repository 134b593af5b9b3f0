Public Class Form1Tests

    ''' <summary>The program's own start, reached through the main form it creates.</summary>
    Private Class Start
        Inherits WindowsApplication2.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Private Shared Function ToolButtons(ByVal form As WindowsApplication2.Form1) As List(Of CommandLink.CommandLink)
        Return form.TabPage1.Controls.OfType(Of CommandLink.CommandLink)().Concat(form.TabPage2.Controls.OfType(Of CommandLink.CommandLink)()).ToList()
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
End Class
