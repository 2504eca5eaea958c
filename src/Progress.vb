Public Class Progress
    Dim codeds As Long = 0
    Dim remaining As Long = 0
    Dim total As Long = 0
    Public Function SetProgress(ByVal percent As Double, ByVal done As Long)
        ' The bar keeps its default 0 to 100 range, so a percent outside it throws.
        ProgressBar1.Value = CInt(percent)
        codeds = done
        remaining = total - codeds
        coded.Text = codeds.ToString()
        remain.Text = remaining.ToString()
        Return True
    End Function
    ''' <summary>
    ''' Call before SetProgress, which subtracts from this total.
    ''' </summary>
    Public Function SetTotal(ByVal c As Long)
        total = c
        totalbytes.Text = c.ToString()
        remaining = c
        Return True
    End Function
End Class
