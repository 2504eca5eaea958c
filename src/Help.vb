Public Class Help
    ''' <summary>
    ''' The list of available characters comes from Form1, so it always matches the one used to encrypt.
    ''' </summary>
    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt.AppendText(Form1.constant_str)
    End Sub
End Class
