''' <summary>
''' Shows one of five resource tips at a time, starting with the first. The first button steps to
''' the next tip and the second closes the window.
''' </summary>
Public Class Tip
    Dim tips As String() = {My.Resources.tip1, My.Resources.tip2, My.Resources.tip3, My.Resources.tip4, My.Resources.tip5}
    Dim current As Integer = 0
    Private Sub Tip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tiptext.Text = tips(current)
    End Sub
    ''' <summary>
    ''' After the last tip, starts again from the first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Mod keeps the index in 0 to 4: from 4, (4 + 1) Mod 5 = 0.
        current = (current + 1) Mod tips.Length
        tiptext.Text = tips(current)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
