''' <summary>
''' Dims Form1 to half opacity while this window is open and restores full opacity when it closes; a
''' button handler opens a web page in the default browser.
''' </summary>
Public Class About

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://software.example/")
    End Sub
    Private Sub About_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Form1.Opacity = 0.5
    End Sub
    Private Sub About_FormClosed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosed
        Form1.Opacity = 1
    End Sub
End Class
