''' <summary>
''' Replaces Form1's editor text with a starter HTML skeleton when OK is pressed, or closes without
''' changes on Cancel, and plays a beep when shown.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Form1.RichTextBox1.Text = ""
        ' GetSetting reads the saved template type; any other value, including a missing setting,
        ' takes the Else branch, whose skeleton adds an empty processing block inside the body.
        If GetSetting("HTMLIDE", "Template", "Type") = "HTML - Common Page" Then
            Form1.RichTextBox1.Text = "<html>" & vbNewLine & _
            "<head>" & vbNewLine & _
            "</head>" & vbNewLine & _
            "<body>" & vbNewLine & _
            "</body>" & vbNewLine & _
            "</html>"
        Else
            Form1.RichTextBox1.Text = "<html>" & vbNewLine & _
            "<head>" & vbNewLine & _
            "</head>" & vbNewLine & _
            "<body>" & vbNewLine & _
            "<?" & vbNewLine & _
            "?>" & vbNewLine & _
            "</body>" & vbNewLine & _
            "</html>"
        End If
        Me.Close()
        ' Restores Form1 to full opacity; the Cancel path leaves its opacity unchanged.
        Form1.Opacity = 1
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
    End Sub
End Class
