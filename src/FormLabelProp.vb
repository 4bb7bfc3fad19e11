' Edits the three text labels of a button object (raised, pressed and hover) and shows a live
' preview of each state. The constructor stores the button, its kernel and the object size, and
' splits the language code. OnActivated then takes the button's labels into m_labelUp, m_labelDown
' and m_labelOver and loads them into the controls, once only. After that, each control's handler
' writes straight into the matching label or button flag and repaints the matching preview. Each
' preview's Paint handler sizes its panel and asks the button to draw that state, and
' m_blnInitDone separates the one-time load from user edits.
Imports LMUtilRes10.LMColor
Imports LMUtilRes10.LMSize
Imports LMHypKernelWrp10

Imports LMWebCreatorKernelRes10.VBHelpers
Imports LMUtilRes10

Public Class FormLabelProp
    Inherits Form

    ''' <summary>
    ''' The values of OBJBut.Label.textstyle. In OnActivated, a textstyle outside TS_MIN to TS_MAX
    ''' leaves the radios as the designer set them.
    ''' </summary>
    Const TS_ENGRAVED As Integer = 0
    Const TS_NONE As Integer = 1
    Const TS_EMBOSSED As Integer = 2
    Const TS_MIN As Integer = 0
    Const TS_MAX As Integer = 2
    ''' <summary>
    ''' Stays False until OnActivated has finished loading the controls. The radio and position
    ''' handlers ignore events while it is False, so the Checked and Position values set during
    ''' loading are not written back into the labels. OnActivated also uses it so that it loads only
    ''' once.
    ''' </summary>
    Dim m_blnInitDone As Boolean = False

    'Passed
    Public m_kernel As CLMKernel
    ''' <summary>
    ''' The button being edited. OnActivated reads its labels and four "use raised" flags, the
    ''' handlers write to them, and it draws every preview.
    ''' </summary>
    Public m_button As OBJBut
    ''' <summary>
    ''' Object size in pixels. The preview is drawn at this size when it fits the preview area;
    ''' otherwise it is passed to GetBestFitRect.
    ''' </summary>
    Public m_objW As Integer
    Public m_ObjH As Integer

    ''' <summary>
    ''' These stay Nothing until OnActivated assigns them from the button's m_labelup, m_labeldn and
    ''' m_labelover, and every edit handler writes through them.
    ''' </summary>
    Public m_labelUp As OBJBut.Label
    Public m_labelDown As OBJBut.Label
    Public m_labelOver As OBJBut.Label
    ''' <summary>
    ''' The first two hyphen-separated parts of plang, passed on to each ChooseFontStr call.
    ''' </summary>
    Public lang As String
    Public slang As String


    ''' <summary>
    ''' overenable sets whether the hover panel is usable. plang needs at least one hyphen: "en-US"
    ''' gives lang "en" and slang "US". With no hyphen, Split returns one element and reading s(1)
    ''' throws.
    ''' </summary>
    Public Sub New(ByRef but As OBJBut, overenable As Boolean, plang As String, w As Integer, h As Integer)
        MyBase.New()
        InitializeComponent()

        PanelOver.Enabled = overenable

        'Passed
        m_button = but
        ' The kernel comes from the button, so the font calls use the button's own kernel.
        m_kernel = m_button.m_kernel


        m_objW = w
        m_ObjH = h

        Dim s() As String = plang.Split("-"c)
        lang = s(0)
        slang = s(1)
    End Sub
    'Call this to update panel and raised text button
    Private Sub UpdatePreviewRaised()
        ' Invalidate marks the panel dirty and Update paints it at once, so the preview shows the
        ' change before the handler returns. The pressed and hover previews are repainted as well,
        ' because the "use raised" checkboxes can make them show the raised label.
        PanelPreviewRaised.Invalidate()
        PanelPreviewRaised.Update()
        UpdatePreviewPressed()
        UpdatePreviewOver()
    End Sub
    'Call this to update the pressed preview panel
    Private Sub UpdatePreviewPressed()
        PanelPreviewPressed.Invalidate()
        PanelPreviewPressed.Update()
    End Sub
    'Call this to update the hover preview panel
    Private Sub UpdatePreviewOver()
        PanelPreviewOver.Invalidate()
        PanelPreviewOver.Update()
    End Sub
    ''' <summary>
    ''' Places PanelPreview inside PanelBackPreview, in an area 4 pixels narrower and shorter than
    ''' the back panel. If the object is wider or taller than that area, GetBestFitRect supplies
    ''' position and size; otherwise the object keeps its own size and is centred. Example: a 104x54
    ''' back panel gives a 100x50 area, so a 60x30 object gets x = Int(40/2) = 20 and y = Int(20/2)
    ''' = 10. A 41-pixel gap gives Int(20.5) = 20.
    ''' </summary>
    Private Sub SizePanelPreview(ByVal PanelBackPreview As Panel, ByRef PanelPreview As System.Windows.Forms.Panel)
        Dim rw, rh As Integer
        Dim w, h As Integer
        Dim x, y As Integer

        w = PanelBackPreview.Width - 4
        h = PanelBackPreview.Height - 4
        ' Or evaluates both sides, and either dimension being too large is enough to switch to
        ' fitting.
        If m_objW > w Or m_ObjH > h Then
            ' Scale to the smallest and rond ???
            Call GetBestFitRect(m_objW, m_ObjH, w, h, x, y, rw, rh)
        Else
            rw = m_objW
            rh = m_ObjH
            x = Int((w - rw) / 2)
            y = Int((h - rh) / 2)
        End If

        PanelPreview.Left = x
        PanelPreview.Top = y
        PanelPreview.Width = rw
        PanelPreview.Height = rh

    End Sub
    ''' <summary>
    ''' The panel is resized on every paint, so its placement follows the current back panel size.
    ''' The button then draws its raised state at 0,0, filling the panel.
    ''' </summary>
    Private Sub PanelPreviewRaised_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelPreviewRaised.Paint
        If m_button Is Nothing Then Return
        SizePanelPreview(PanelBackPreviewRaised, PanelPreviewRaised)
        m_button.DrawNotPress(e.Graphics, 0, 0, PanelPreviewRaised.Width, PanelPreviewRaised.Height, True)

    End Sub

    Private Sub PanelPreviewPressed_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelPreviewPressed.Paint
        If m_button Is Nothing Then Return
        SizePanelPreview(PanelBackPreviewPressed, PanelPreviewPressed)
        m_button.DrawPress(e.Graphics, 0, 0, PanelPreviewPressed.Width, PanelPreviewPressed.Height, True)
    End Sub

    Private Sub PanelPreviewOver_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelPreviewOver.Paint
        If m_button Is Nothing Then Return

        ' While the hover preview is disabled, this returns before drawing, so the panel shows no
        ' button.
        If Not PanelPreviewOver.Enabled Then Return

        SizePanelPreview(PanelBackPreviewOver, PanelPreviewOver)
        m_button.DrawOver(e.Graphics, 0, 0, PanelPreviewOver.Width, PanelPreviewOver.Height, True)
    End Sub

    ''' <summary>
    ''' Not guarded by m_blnInitDone. Setting txtRaised.Text in OnActivated fires this handler,
    ''' which writes the same text back into m_labelUp; m_labelUp is already assigned at that point.
    ''' </summary>
    Private Sub txtRaised_TextChanged(sender As Object, e As System.EventArgs) Handles txtRaised.TextChanged
        m_labelUp.text = txtRaised.Text
        UpdatePreviewRaised()
    End Sub

    Private Sub ButLabelRaisedFont_Click(sender As Object, e As System.EventArgs) Handles ButLabelRaisedFont.Click
        ' The previews are repainted after ChooseFontStr returns, whether or not the label
        ' changed.
        ChooseFontStr(m_kernel, Me.Handle, lang, slang, m_labelUp)
        UpdatePreviewRaised()
    End Sub


    Private Sub LmTextPosRaised_PositionChanged() Handles LmTextPosRaised.PositionChanged
        If Not m_blnInitDone Then Return
        m_labelUp.position = Me.LmTextPosRaised.Position
        UpdatePreviewRaised()
    End Sub

    ''' <summary>
    ''' Both the radio turning off and the one turning on raise CheckedChanged. Because each handler
    ''' reads all three radios, the label ends up with the style of whichever one is checked, and if
    ''' none is checked, textstyle keeps its value.
    ''' </summary>
    Private Sub radEngravedRaised_CheckedChanged(sender As Object, e As System.EventArgs) Handles radEngravedRaised.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedRaised.Checked Then m_labelUp.textstyle = TS_ENGRAVED
        If radNoneRaised.Checked Then m_labelUp.textstyle = TS_NONE
        If radEmbossedRaised.Checked Then m_labelUp.textstyle = TS_EMBOSSED
        UpdatePreviewRaised()
    End Sub

    ''' <summary>
    ''' Same logic as the engraved handler, so whichever raised radio fires, the result is the same.
    ''' </summary>
    Private Sub radNoneRaised_CheckedChanged(sender As Object, e As System.EventArgs) Handles radNoneRaised.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedRaised.Checked Then m_labelUp.textstyle = TS_ENGRAVED
        If radNoneRaised.Checked Then m_labelUp.textstyle = TS_NONE
        If radEmbossedRaised.Checked Then m_labelUp.textstyle = TS_EMBOSSED
        UpdatePreviewRaised()
    End Sub

    Private Sub radEmbossedRaised_CheckedChanged(sender As Object, e As System.EventArgs) Handles radEmbossedRaised.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedRaised.Checked Then m_labelUp.textstyle = TS_ENGRAVED
        If radNoneRaised.Checked Then m_labelUp.textstyle = TS_NONE
        If radEmbossedRaised.Checked Then m_labelUp.textstyle = TS_EMBOSSED
        UpdatePreviewRaised()
    End Sub

    Private Sub txtPressed_TextChanged(sender As Object, e As System.EventArgs) Handles txtPressed.TextChanged
        m_labelDown.text = txtPressed.Text
        UpdatePreviewPressed()
    End Sub
    Private Sub ButLabelPressedFont_Click(sender As Object, e As System.EventArgs) Handles ButLabelPressedFont.Click
        ChooseFontStr(m_kernel, Me.Handle, lang, slang, m_labelDown)
        UpdatePreviewPressed()
    End Sub
    Private Sub LmTextPosPressed_PositionChanged() Handles LmTextPosPressed.PositionChanged
        If Not m_blnInitDone Then Return
        m_labelDown.position = Me.LmTextPosPressed.Position
        UpdatePreviewPressed()
    End Sub
    ''' <summary>
    ''' Same scheme as the raised radios, but only the pressed preview is repainted.
    ''' </summary>
    Private Sub radEngravedPressed_CheckedChanged(sender As Object, e As System.EventArgs) Handles radEngravedPressed.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedPressed.Checked Then m_labelDown.textstyle = TS_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.textstyle = TS_NONE
        If radEmbossedPressed.Checked Then m_labelDown.textstyle = TS_EMBOSSED
        UpdatePreviewPressed()
    End Sub
    Private Sub radNonePressed_CheckedChanged(sender As Object, e As System.EventArgs) Handles radNonePressed.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedPressed.Checked Then m_labelDown.textstyle = TS_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.textstyle = TS_NONE
        If radEmbossedPressed.Checked Then m_labelDown.textstyle = TS_EMBOSSED
        UpdatePreviewPressed()
    End Sub
    Private Sub radEmbossedPressed_CheckedChanged(sender As Object, e As System.EventArgs) Handles radEmbossedPressed.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedPressed.Checked Then m_labelDown.textstyle = TS_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.textstyle = TS_NONE
        If radEmbossedPressed.Checked Then m_labelDown.textstyle = TS_EMBOSSED
        UpdatePreviewPressed()
    End Sub
    ''' <summary>
    ''' Text that CInt cannot convert, such as an empty box or letters, throws, and the exception is
    ''' swallowed, so dx keeps its last good value. "3.7" rounds to 4. The preview is repainted
    ''' either way.
    ''' </summary>
    Private Sub txtLeftPressed_TextChanged(sender As Object, e As System.EventArgs) Handles txtLeftPressed.TextChanged
        Try
            m_labelDown.dx = CInt(txtLeftPressed.Text)
        Catch
        End Try
        UpdatePreviewPressed()
    End Sub
    ''' <summary>
    ''' Same parsing rule as the left offset, applied to dy.
    ''' </summary>
    Private Sub txtTopPressed_TextChanged(sender As Object, e As System.EventArgs) Handles txtTopPressed.TextChanged
        Try
            m_labelDown.dy = CInt(txtTopPressed.Text)
        Catch
        End Try
        UpdatePreviewPressed()
    End Sub

    ''' <summary>
    ''' Hover edits repaint only the hover preview; the raised preview does not depend on them.
    ''' </summary>
    Private Sub txtOver_TextChanged(sender As Object, e As System.EventArgs) Handles txtOver.TextChanged
        m_labelOver.text = txtOver.Text
        UpdatePreviewOver()
    End Sub
    Private Sub ButLabelOverFont_Click(sender As Object, e As System.EventArgs) Handles ButLabelOverFont.Click
        ChooseFontStr(m_kernel, Me.Handle, lang, slang, m_labelOver)
        UpdatePreviewOver()
    End Sub
    Private Sub LmTextPosOver_PositionChanged() Handles LmTextPosOver.PositionChanged
        If Not m_blnInitDone Then Return
        m_labelOver.position = LmTextPosOver.Position
        UpdatePreviewOver()
    End Sub
    ''' <summary>
    ''' Same all-three check as the raised radios, applied to m_labelOver.
    ''' </summary>
    Private Sub radEngravedOver_CheckedChanged(sender As Object, e As System.EventArgs) Handles radEngravedOver.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedOver.Checked Then m_labelOver.textstyle = TS_ENGRAVED
        If radNoneOver.Checked Then m_labelOver.textstyle = TS_NONE
        If radEmbossedOver.Checked Then m_labelOver.textstyle = TS_EMBOSSED
        UpdatePreviewOver()
    End Sub
    Private Sub radNoneOver_CheckedChanged(sender As Object, e As System.EventArgs) Handles radNoneOver.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedOver.Checked Then m_labelOver.textstyle = TS_ENGRAVED
        If radNoneOver.Checked Then m_labelOver.textstyle = TS_NONE
        If radEmbossedOver.Checked Then m_labelOver.textstyle = TS_EMBOSSED
        UpdatePreviewOver()
    End Sub
    Private Sub radEmbossedOver_CheckedChanged(sender As Object, e As System.EventArgs) Handles radEmbossedOver.CheckedChanged
        If Not m_blnInitDone Then Return
        If radEngravedOver.Checked Then m_labelOver.textstyle = TS_ENGRAVED
        If radNoneOver.Checked Then m_labelOver.textstyle = TS_NONE
        If radEmbossedOver.Checked Then m_labelOver.textstyle = TS_EMBOSSED
        UpdatePreviewOver()
    End Sub
    ''' <summary>
    ''' Same parsing rule as the pressed offsets: bad text leaves dx unchanged.
    ''' </summary>
    Private Sub txtLeftOver_TextChanged(sender As Object, e As System.EventArgs) Handles txtLeftOver.TextChanged
        Try
            m_labelOver.dx = CInt(txtLeftOver.Text)
        Catch
        End Try
        UpdatePreviewOver()
    End Sub
    Private Sub txtTopOver_TextChanged(sender As Object, e As System.EventArgs) Handles txtTopOver.TextChanged
        Try
            m_labelOver.dy = CInt(txtTopOver.Text)
        Catch
        End Try
        UpdatePreviewOver()
    End Sub

    ''' <summary>
    ''' Stores the flag on the button and disables the panel of pressed-text controls while the
    ''' raised text is reused. This is not guarded, so it also runs when InitializeControlStates
    ''' changes Checked.
    ''' </summary>
    Private Sub PressCheckUseRaisedText_CheckedChanged(sender As Object, e As System.EventArgs) Handles PressCheckUseRaisedText.CheckedChanged
        m_button.m_DownUseTxtUpText = PressCheckUseRaisedText.Checked
        Me.PressPanTxtRaisedText.Enabled = Not PressCheckUseRaisedText.Checked
        UpdatePreviewPressed()
    End Sub

    Private Sub PressCheckUseRaisedTextSettings_CheckedChanged(sender As Object, e As System.EventArgs) Handles PressCheckUseRaisedTextSettings.CheckedChanged
        m_button.m_DownUseTxtUpSetting = PressCheckUseRaisedTextSettings.Checked
        Me.PressPanTxtRaisedSetting.Enabled = Not PressCheckUseRaisedTextSettings.Checked
        UpdatePreviewPressed()
    End Sub

    ''' <summary>
    ''' Hover counterpart of the pressed checkbox: flag on the button, matching panel disabled while
    ''' the raised text is reused.
    ''' </summary>
    Private Sub OverCheckUseRaisedText_CheckedChanged(sender As Object, e As System.EventArgs) Handles OverCheckUseRaisedText.CheckedChanged
        m_button.m_OverUseTxtUpText = OverCheckUseRaisedText.Checked
        Me.OverPanTxtRaisedText.Enabled = Not OverCheckUseRaisedText.Checked
        UpdatePreviewOver()
    End Sub

    Private Sub OverCheckUseRaisedTextSettings_CheckedChanged(sender As Object, e As System.EventArgs) Handles OverCheckUseRaisedTextSettings.CheckedChanged
        m_button.m_OverUseTxtUpSetting = OverCheckUseRaisedTextSettings.Checked
        Me.OverPanTxtRaisedSetting.Enabled = Not OverCheckUseRaisedTextSettings.Checked
        UpdatePreviewOver()
    End Sub

    ''' <summary>
    ''' Sets each panel's Enabled explicitly, because CheckedChanged fires only when the value
    ''' changes. If a flag already matches the checkbox's designer state, the handlers never run,
    ''' and the panel would otherwise keep its designer state.
    ''' </summary>
    Private Sub InitializeControlStates()
        PressCheckUseRaisedText.Checked = m_button.m_DownUseTxtUpText
        PressPanTxtRaisedText.Enabled = Not PressCheckUseRaisedText.Checked
        PressCheckUseRaisedTextSettings.Checked = m_button.m_DownUseTxtUpSetting
        PressPanTxtRaisedSetting.Enabled = Not PressCheckUseRaisedTextSettings.Checked

        OverCheckUseRaisedText.Checked = m_button.m_OverUseTxtUpText
        OverPanTxtRaisedText.Enabled = Not OverCheckUseRaisedText.Checked
        OverCheckUseRaisedTextSettings.Checked = m_button.m_OverUseTxtUpSetting
        OverPanTxtRaisedSetting.Enabled = Not OverCheckUseRaisedTextSettings.Checked

    End Sub
    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        ' Activated fires each time the form regains focus. After the first load this returns at
        ' once, so later activations do not overwrite the user's edits with the button's values.
        If m_blnInitDone Then Return

        '======================================
        ' Raised labels
        '======================================
        ' Raised label
        m_labelUp = m_button.m_labelup
        ' m_labelUp is assigned first because setting Text fires txtRaised_TextChanged, which
        ' writes into m_labelUp.
        txtRaised.Text = m_button.m_labelup.text

        ' Any PositionChanged raised here is ignored by its handler, since m_blnInitDone is still
        ' False.
        LmTextPosRaised.Position = m_labelUp.position

        ' Raised font type style
        Select Case m_labelUp.textstyle
            Case TS_ENGRAVED
                radEngravedRaised.Checked = True
                radEmbossedRaised.Checked = False
                radNoneRaised.Checked = False

            Case TS_NONE
                radEngravedRaised.Checked = False
                radEmbossedRaised.Checked = False
                radNoneRaised.Checked = True

            Case TS_EMBOSSED
                radEngravedRaised.Checked = False
                radEmbossedRaised.Checked = True
                radNoneRaised.Checked = False

        End Select
        '======================================
        ' Pressed labels
        '======================================

        m_labelDown = m_button.m_labeldn
        txtPressed.Text = m_labelDown.text
        LmTextPosPressed.Position = m_labelDown.position
        ' The Integer dx is converted to text implicitly, and the TextChanged this raises parses
        ' it back into the same dx.
        txtLeftPressed.Text = m_labelDown.dx
        txtTopPressed.Text = m_labelDown.dy
        Select Case m_labelDown.textstyle
            Case TS_ENGRAVED
                radEngravedPressed.Checked = True
                radEmbossedPressed.Checked = False
                radNonePressed.Checked = False
            Case TS_NONE
                radEngravedPressed.Checked = False
                radEmbossedPressed.Checked = False
                radNonePressed.Checked = True
            Case TS_EMBOSSED
                radEngravedPressed.Checked = False
                radEmbossedPressed.Checked = True
                radNonePressed.Checked = False
        End Select
        '======================================
        ' Over labels
        '======================================

        m_labelOver = m_button.m_labelover
        txtOver.Text = m_labelOver.text
        LmTextPosOver.Position = m_labelOver.position
        ' The same load as the pressed offsets, with an explicit CStr.
        txtLeftOver.Text = CStr(m_labelOver.dx)
        txtTopOver.Text = CStr(m_labelOver.dy)

        Select Case m_labelOver.textstyle
            Case TS_ENGRAVED
                radEngravedOver.Checked = True
                radEmbossedOver.Checked = False
                radNoneOver.Checked = False
            Case TS_NONE
                radEngravedOver.Checked = False
                radEmbossedOver.Checked = False
                radNoneOver.Checked = True
            Case TS_EMBOSSED
                radEngravedOver.Checked = False
                radEmbossedOver.Checked = True
                radNoneOver.Checked = False
        End Select

        ' Checkbox states are loaded after the labels, then every preview is painted with the
        ' loaded values.
        InitializeControlStates()
        UpdatePreviewRaised()
        UpdatePreviewPressed()
        UpdatePreviewOver()

        ' Set last, so the guarded handlers stay inert during the load above and act on user
        ' changes from now on.
        m_blnInitDone = True

    End Sub
End Class
