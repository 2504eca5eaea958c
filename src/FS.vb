Public Class FS
    Private Sub FS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New System.Drawing.Point(Screen.PrimaryScreen.WorkingArea.Right - Me.Width, 0)
    End Sub
    ''' <summary>
    ''' Leaves fullscreen through Form1's own menu item, which also closes this window.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.FullscreenEditingToolStripMenuItem.PerformClick()
    End Sub
End Class
