''' <summary>
''' Shows the application title and, after "Version ", Form1's version text.
''' </summary>
Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title
        Label2.Text = "Version " & Form1.VERSION
    End Sub
End Class
