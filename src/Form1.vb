''' <summary>
''' Wires the main window's menu items to open Dialog1 and About modally, and keeps the combo box's
''' template choice in the per-user registry settings under HTMLIDE/Template/Type.
''' </summary>
Public Class Form1

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Dialog1.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Each change of the combo box writes its text straight away, so a later Form1_Load
        ' restores it.
        SaveSetting("HTMLIDE", "Template", "Type", ToolStripComboBox1.Text)
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The default applies only when nothing is stored yet.
        ToolStripComboBox1.SelectedItem = GetSetting("HTMLIDE", "Template", "Type", "PHP - Common Page")
    End Sub
End Class
