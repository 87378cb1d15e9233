''' <summary>
''' Shows the generated script, selected on load; Copy puts all text on the clipboard, then
''' deselects.
''' </summary>
Public Class Form2

    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click
TextBox1.SelectAll()
TextBox1.Copy()
TextBox1.DeselectAll()
    End Sub

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
TextBox1.SelectAll()
    End Sub
End Class
