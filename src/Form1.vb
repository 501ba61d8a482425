''' <summary>
''' Main window whose menu opens the ROM読込 form without blocking, and the 保存設定 dialog modally until
''' it closes.
''' </summary>
Public Class Form1
    Private Sub ROM読込ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ROM読込ToolStripMenuItem.Click
        ROM読込.Show()
    End Sub

    Private Sub 設定ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 設定ToolStripMenuItem.Click
        保存設定.ShowDialog()
    End Sub
End Class
