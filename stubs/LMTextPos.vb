' Stand-in for LMUtilRes10.LMTextPos, the outside text-position picker, which can't be had:
' a 3x3 grid of cells, one for each place a label's text can take, the chosen one marked.
Namespace LMUtilRes10
    Public Class LMTextPos
        Inherits UserControl

        Public Enum enumPosition
            TopLeft
            TopCenter
            TopRight
            MiddleLeft
            MiddleCenter
            MiddleRight
            BottomLeft
            BottomCenter
            BottomRight
        End Enum

        Public Event PositionChanged()

        Private m_position As enumPosition = enumPosition.TopLeft

        Public Property Position As enumPosition
            Get
                Return m_position
            End Get
            Set(value As enumPosition)
                If value = m_position Then Return
                m_position = value
                Invalidate()
                RaiseEvent PositionChanged()
            End Set
        End Property

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Position = Math.Min(e.Y * 3 \ Height, 2) * 3 + Math.Min(e.X * 3 \ Width, 2)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim cw As Integer = Width \ 3
            Dim ch As Integer = Height \ 3
            For i As Integer = 0 To 8
                Dim r As New Rectangle((i Mod 3) * cw, (i \ 3) * ch, cw - 1, ch - 1)
                If i = m_position Then e.Graphics.FillRectangle(SystemBrushes.Highlight, r)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
            Next
        End Sub
    End Class
End Namespace
