' Stand-in for LMUtilRes10.LMSize, the outside sizing helpers, which can't be had.
Namespace LMUtilRes10
    Public Module LMSize
        ' The largest rectangle of the source's proportions that fits in dstW x dstH, centred there;
        ' x and y are its offset, w and h its size.
        Public Sub GetBestFitRect(srcW As Integer, srcH As Integer, dstW As Integer, dstH As Integer,
                                  ByRef x As Integer, ByRef y As Integer, ByRef w As Integer, ByRef h As Integer)
            Dim scale As Double = Math.Min(dstW / srcW, dstH / srcH)
            w = Int(srcW * scale)
            h = Int(srcH * scale)
            x = (dstW - w) \ 2
            y = (dstH - h) \ 2
        End Sub
    End Module
End Namespace
