''' <summary>
''' A dialog that lets the user choose the target file path and key path, then saves through Form1.
''' On load it copies Form1's two paths into the text boxes and the two file dialogs. A FileOk
''' handler writes each chosen name back to its box. Button3 stores both boxes on Form1 before
''' calling its Save, and Button4 closes without saving.
''' </summary>
Public Class Save
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub Save_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        keypath.Text = My.Forms.Form1.Keypath
        filepath.Text = My.Forms.Form1.Path
        sfd.FileName = filepath.Text
        skd.FileName = keypath.Text
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        sfd.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        skd.ShowDialog()
    End Sub
    Private Sub sfd_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sfd.FileOk
        filepath.Text = sfd.FileName
    End Sub
    Private Sub skd_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles skd.FileOk
        keypath.Text = skd.FileName
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Form1's paths are updated even when Save then returns False.
        My.Forms.Form1.Path = filepath.Text
        My.Forms.Form1.Keypath = keypath.Text
        ' The form stays open on failure, so the user can change either path and retry.
        If My.Forms.Form1.Save(filepath.Text, keypath.Text) = True Then
            Me.Close()
        End If
    End Sub
End Class
