Public Class Progress
    Dim codeds As Long = 0
    Dim remaining As Long = 0
    Dim total As Long = 0
    Public Function perf(ByVal s As Double, ByVal x As Long)
        ' The bar keeps its default 0 to 100 range, so s outside it throws.
        ProgressBar1.Value = CInt(s)
        codeds = x
        remaining = total - codeds
        coded.Text = codeds.ToString()
        remain.Text = remaining.ToString()
        Return True
    End Function
    ''' <summary>
    ''' Call before perf, which subtracts from this total.
    ''' </summary>
    Public Function first(ByVal c As Long)
        total = c
        totalbytes.Text = c.ToString()
        remaining = c
        Return True
    End Function
End Class
