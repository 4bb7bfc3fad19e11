''' <summary>
''' The button object: its normal (up), pressed (down) and hover (over) labels, and how the pressed
''' and hover states reuse the normal label's text and settings.
''' </summary>
Public Class OBJBut

    Public Class Label
        Public text As String = ""
        Public position As LMUtilRes10.LMTextPos.enumPosition
        ''' <summary>0 engraved, 1 none, 2 embossed.</summary>
        Public textstyle As Integer
        Public dx As Integer
        Public dy As Integer
        ''' <summary>Nothing draws in the default font.</summary>
        Public font As Font
    End Class

    Public m_kernel As LMHypKernelWrp10.CLMKernel
    Public m_labelup As New Label
    Public m_labeldn As New Label
    Public m_labelover As New Label
    Public m_DownUseTxtUpText As Boolean
    Public m_DownUseTxtUpSetting As Boolean
    Public m_OverUseTxtUpText As Boolean
    Public m_OverUseTxtUpSetting As Boolean

    Public Sub DrawNotPress(g As Graphics, x As Integer, y As Integer, w As Integer, h As Integer, preview As Boolean)
        ControlPaint.DrawButton(g, x, y, w, h, ButtonState.Normal)
        DrawLabel(g, x, y, w, h, m_labelup, m_labelup, m_labelup)
    End Sub

    Public Sub DrawPress(g As Graphics, x As Integer, y As Integer, w As Integer, h As Integer, preview As Boolean)
        ControlPaint.DrawButton(g, x, y, w, h, ButtonState.Pushed)
        DrawLabel(g, x, y, w, h, If(m_DownUseTxtUpText, m_labelup, m_labeldn),
                  If(m_DownUseTxtUpSetting, m_labelup, m_labeldn), m_labeldn)
    End Sub

    Public Sub DrawOver(g As Graphics, x As Integer, y As Integer, w As Integer, h As Integer, preview As Boolean)
        g.FillRectangle(SystemBrushes.ControlLightLight, x, y, w, h)
        ControlPaint.DrawBorder3D(g, x, y, w, h, Border3DStyle.Raised)
        DrawLabel(g, x, y, w, h, If(m_OverUseTxtUpText, m_labelup, m_labelover),
                  If(m_OverUseTxtUpSetting, m_labelup, m_labelover), m_labelover)
    End Sub

    ''' <summary>
    ''' Draws the text of textFrom in the font, position and style of settingsFrom, moved by the
    ''' dx, dy of offsetFrom. Engraved puts the light copy one pixel below right of the dark one,
    ''' embossed the dark copy there.
    ''' </summary>
    Private Sub DrawLabel(g As Graphics, x As Integer, y As Integer, w As Integer, h As Integer,
                          textFrom As Label, settingsFrom As Label, offsetFrom As Label)
        Dim f As Font = If(settingsFrom.font, Control.DefaultFont)
        Dim size As SizeF = g.MeasureString(textFrom.text, f)
        Dim tx As Single = x + (settingsFrom.position Mod 3) * (w - size.Width) / 2 + offsetFrom.dx
        Dim ty As Single = y + (settingsFrom.position \ 3) * (h - size.Height) / 2 + offsetFrom.dy
        Dim light As Brush = SystemBrushes.ControlLightLight
        Dim dark As Brush = SystemBrushes.ControlDarkDark
        Select Case settingsFrom.textstyle
            Case 0
                g.DrawString(textFrom.text, f, light, tx + 1, ty + 1)
                g.DrawString(textFrom.text, f, dark, tx, ty)
            Case 2
                g.DrawString(textFrom.text, f, dark, tx + 1, ty + 1)
                g.DrawString(textFrom.text, f, light, tx, ty)
            Case Else
                g.DrawString(textFrom.text, f, SystemBrushes.ControlText, tx, ty)
        End Select
    End Sub
End Class
