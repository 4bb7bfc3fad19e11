' Stand-in for LMUtilRes10.LMShadowLine, the outside separator control, which can't be had:
' an etched line, dark over light, across its width.
Namespace LMUtilRes10
    Public Class LMShadowLine
        Inherits Control

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, 0, Width, 0)
            e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, 1, Width, 1)
        End Sub
    End Class
End Namespace
