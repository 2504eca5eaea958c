Public Class FS
    ''' <summary>
    ''' Leaves fullscreen through Form1's own menu item, which also closes this window.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.FullscreenEditingToolStripMenuItem.PerformClick()
    End Sub
End Class
