''' <summary>
''' Edits the tip and splash settings. The checkboxes load from My.Settings when the window opens.
''' The first button writes both back and closes; the second only closes, so the stored values stay
''' as they were.
''' </summary>
Public Class SettingsForm
    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = My.Settings.viewtip
        CheckBox2.Checked = My.Settings.viewsplash
    End Sub
    ''' <summary>
    ''' My.Settings saves itself on every change.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.viewtip = CheckBox1.Checked
        My.Settings.viewsplash = CheckBox2.Checked
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
