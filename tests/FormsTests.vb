<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormsTests
    Private Const HtmlPage As String = "<html>" & vbLf & "<head>" & vbLf & "</head>" & vbLf & "<body>" & vbLf & "</body>" & vbLf & "</html>"

    ' Clicks New in the main window and answers the "You Sure?" box with Yes or No.
    Private Shared Function NewPage(ByVal yes As Boolean) As String
        ' My.Forms default instances are shared by every test, which is why parallel test runs are
        ' turned off.
        Dim forms = Global.AldeLio.My.MyProject.Forms
        Dim answer = If(yes, forms.Dialog1.OK_Button, forms.Dialog1.Cancel_Button)
        forms.Form1.Show()
        ' ShowDialog blocks until the dialog closes, so the answer is queued first and runs once
        ' the dialog's message loop starts pumping, letting the menu click below return.
        forms.Form1.BeginInvoke(New Action(AddressOf answer.PerformClick))
        forms.Form1.NewToolStripMenuItem.PerformClick()
        ' The expected strings use bare LF, so CR is stripped before comparing.
        Return forms.Form1.RichTextBox1.Text.Replace(vbCr, "")
    End Function

    <Xunit.Fact>
    Public Sub NewPageYesGivesTheSavedTemplateAndNoKeepsTheText()
        Dim forms = Global.AldeLio.My.MyProject.Forms
        forms.Form1.Show()
        ' Seeded text shows that answering No leaves the editor untouched.
        forms.Form1.RichTextBox1.Text = "my work"
        Xunit.Assert.Equal("my work", NewPage(False))
        SaveSetting("HTMLIDE", "Template", "Type", "HTML - Common Page")
        Xunit.Assert.Equal(HtmlPage, NewPage(True))
        ' With the key removed, the test expects the PHP page shape with its empty <? ?> block.
        DeleteSetting("HTMLIDE", "Template", "Type")
        Xunit.Assert.Equal("<html>" & vbLf & "<head>" & vbLf & "</head>" & vbLf & "<body>" & vbLf & "<?" & vbLf & "?>" & vbLf & "</body>" & vbLf & "</html>", NewPage(True))
    End Sub

    <Xunit.Fact>
    Public Sub ChoosingHtmlMakesTheNextNewPageHtml()
        ' Starting from PHP makes the switch to HTML a real index change, so SelectedIndexChanged
        ' fires and saves it.
        SaveSetting("HTMLIDE", "Template", "Type", "PHP - Common Page")
        Global.AldeLio.My.MyProject.Forms.Form1.Show()
        Global.AldeLio.My.MyProject.Forms.Form1.ToolStripComboBox1.SelectedItem = "HTML - Common Page"
        Xunit.Assert.Equal(HtmlPage, NewPage(True))
        ' A fresh instance runs Form1_Load again and reads the saved choice back, as a restart
        ' would.
        Using restarted As New Global.AldeLio.Form1()
            restarted.Show()
            Xunit.Assert.Equal("HTML - Common Page", restarted.ToolStripComboBox1.Text)
        End Using
    End Sub

    <Xunit.Fact>
    Public Sub AboutShowsWhatTheProgramIs()
        Dim forms = Global.AldeLio.My.MyProject.Forms
        Dim about = forms.About
        Dim shown As String = Nothing
        forms.Form1.Show()
        ' About is also modal, so its label is read and the window closed from a queued callback.
        forms.Form1.BeginInvoke(New Action(Sub()
                                               shown = If(about.Visible, about.Label1.Text, "")
                                               about.Close()
                                           End Sub))
        forms.Form1.AboutToolStripMenuItem.PerformClick()
        Xunit.Assert.Equal("Melvira HTML-Ide" & vbLf & vbLf & "An editor for HTML and PHP pages.", shown.Replace(vbCr, ""))
    End Sub
End Class
