Imports LMUtilRes10

' The dialog's windows share one X display and message queue: its tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These tests drive a real FormLabelProp window, setting its controls directly and checking the
''' OBJBut fields it edits.
''' </summary>
Public Class FormLabelPropTests

    ''' <summary>
    ''' Each label gets its own text, position, style and offsets, so an assertion can tell which
    ''' label a control was loaded from; fonts stay Nothing, which the font test relies on.
    ''' </summary>
    Private Shared Function NewButton() As OBJBut
        Dim but As New OBJBut
        but.m_kernel = New LMHypKernelWrp10.CLMKernel
        With but.m_labelup
            .text = "Up" : .position = LMTextPos.enumPosition.MiddleCenter : .textstyle = 0
        End With
        With but.m_labeldn
            .text = "Down" : .position = LMTextPos.enumPosition.BottomRight : .textstyle = 2 : .dx = 3 : .dy = 4
        End With
        With but.m_labelover
            .text = "Over" : .position = LMTextPos.enumPosition.TopLeft : .textstyle = 1 : .dx = -1 : .dy = -2
        End With
        Return but
    End Function

    ' Shows the dialog and pumps messages until its first activation has filled the controls.
    Private Shared Function Open(but As OBJBut, Optional overenable As Boolean = True,
                                 Optional w As Integer = 120, Optional h As Integer = 40) As FormLabelProp
        ' fr-FR is the language pair here; the first test expects it split at the dash into lang
        ' fr and slang FR.
        Dim f As New FormLabelProp(but, overenable, "fr-FR", w, h)
        f.Show()
        Dim until As Date = Now.AddSeconds(10)
        ' m_labelUp stays Nothing until the first activation has filled the controls, so it serves
        ' as the signal; the loop gives up after ten seconds.
        While f.m_labelUp Is Nothing AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        ' A timeout fails here rather than letting a test run against empty controls.
        Assert.NotNull(f.m_labelUp)
        Return f
    End Function

    ' Runs show, which opens a modal window, while a timer hands the active window to answer until
    ' answer returns True.
    Private Shared Sub WhileModal(show As Action, answer As Func(Of Form, Boolean))
        ' A Windows Forms timer ticks on the UI thread through the modal window's message loop, so
        ' answer runs while show is still blocked.
        Using t As New Timer With {.Interval = 50}
            ' Form.ActiveForm may be Nothing or the wrong window on a tick; the timer keeps
            ' ticking until answer reports it has acted, so it acts only once.
            AddHandler t.Tick, Sub() If answer(Form.ActiveForm) Then t.Stop()
            t.Start()
            show()
        End Using
    End Sub

    <Fact>
    Public Sub OpeningFillsTheControlsFromTheButton()
        Dim but As OBJBut = NewButton()
        ' Two of the four flags are set so the expected check boxes read True, False, False, True
        ' and their panels the opposite.
        but.m_DownUseTxtUpText = True
        but.m_OverUseTxtUpSetting = True
        Using f As FormLabelProp = Open(but)
            Assert.Equal("fr", f.lang)
            Assert.Equal("FR", f.slang)
            Assert.Equal("Up", f.txtRaised.Text)
            Assert.Equal("Down", f.txtPressed.Text)
            Assert.Equal("Over", f.txtOver.Text)
            Assert.Equal(LMTextPos.enumPosition.MiddleCenter, f.LmTextPosRaised.Position)
            Assert.Equal(LMTextPos.enumPosition.BottomRight, f.LmTextPosPressed.Position)
            Assert.Equal(LMTextPos.enumPosition.TopLeft, f.LmTextPosOver.Position)
            Assert.True(f.radEngravedRaised.Checked)
            Assert.True(f.radEmbossedPressed.Checked)
            Assert.True(f.radNoneOver.Checked)
            Assert.Equal({"3", "4", "-1", "-2"}, {f.txtLeftPressed.Text, f.txtTopPressed.Text, f.txtLeftOver.Text, f.txtTopOver.Text})
            Assert.Equal({True, False, False, True}, {f.PressCheckUseRaisedText.Checked, f.PressCheckUseRaisedTextSettings.Checked,
                                                      f.OverCheckUseRaisedText.Checked, f.OverCheckUseRaisedTextSettings.Checked})
            ' Each panel is expected to be enabled exactly when its use-normal box is clear.
            Assert.Equal({False, True, True, False}, {f.PressPanTxtRaisedText.Enabled, f.PressPanTxtRaisedSetting.Enabled,
                                                      f.OverPanTxtRaisedText.Enabled, f.OverPanTxtRaisedSetting.Enabled})
            Assert.True(f.PanelOver.Enabled)
        End Using
        ' With overenable False only PanelOver is disabled; the hover label's text is still
        ' loaded.
        Using f As FormLabelProp = Open(NewButton(), overenable:=False)
            Assert.False(f.PanelOver.Enabled)
            Assert.Equal("Over", f.txtOver.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachGroupWritesTextPositionAndStyleIntoItsLabel()
        Dim but As OBJBut = NewButton()
        Using f As FormLabelProp = Open(but)
            ' Radio buttons are listed engraved, none, embossed so an index equals the textstyle
            ' it sets, 0 to 2, as the loop below relies on.
            Dim groups = {
                (f.txtRaised, f.LmTextPosRaised, {f.radEngravedRaised, f.radNoneRaised, f.radEmbossedRaised}, but.m_labelup),
                (f.txtPressed, f.LmTextPosPressed, {f.radEngravedPressed, f.radNonePressed, f.radEmbossedPressed}, but.m_labeldn),
                (f.txtOver, f.LmTextPosOver, {f.radEngravedOver, f.radNoneOver, f.radEmbossedOver}, but.m_labelover)}
            For Each g In groups
                ' Each assertion follows its edit at once, so the dialog must write into the label
                ' when the control changes, not on OK.
                g.Item1.Text = "Typed " & g.Item1.Name
                Assert.Equal("Typed " & g.Item1.Name, g.Item4.text)
                ' BottomCenter differs from all three starting positions, MiddleCenter,
                ' BottomRight and TopLeft, so setting it is a real change for each picker.
                g.Item2.Position = LMTextPos.enumPosition.BottomCenter
                Assert.Equal(LMTextPos.enumPosition.BottomCenter, g.Item4.position)
                For style As Integer = 0 To 2
                    ' Checking a radio clears the others in its group; a style that is already
                    ' checked raises no change, but the label already holds that value.
                    g.Item3(style).Checked = True
                    Assert.Equal(style, g.Item4.textstyle)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OffsetsTakeNumbersAndKeepTheLastOnOtherText()
        Dim but As OBJBut = NewButton()
        Using f As FormLabelProp = Open(but)
            ' Lambdas read the field at assertion time; an Integer put straight into the tuple
            ' would be copied and stay at its starting value.
            Dim boxes = {(f.txtLeftPressed, Function() but.m_labeldn.dx), (f.txtTopPressed, Function() but.m_labeldn.dy),
                         (f.txtLeftOver, Function() but.m_labelover.dx), (f.txtTopOver, Function() but.m_labelover.dy)}
            For Each b In boxes
                b.Item1.Text = "7"
                Assert.Equal(7, b.Item2())
                ' Text that is not a number, and empty text, are expected to leave the last
                ' number, 7, in place.
                b.Item1.Text = "abc"
                Assert.Equal(7, b.Item2())
                b.Item1.Text = ""
                Assert.Equal(7, b.Item2())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UseNormalBoxesSetTheFlagsAndDisableTheirPanels()
        Dim but As OBJBut = NewButton()
        Using f As FormLabelProp = Open(but)
            Dim boxes = {(f.PressCheckUseRaisedText, f.PressPanTxtRaisedText, Function() but.m_DownUseTxtUpText),
                         (f.PressCheckUseRaisedTextSettings, f.PressPanTxtRaisedSetting, Function() but.m_DownUseTxtUpSetting),
                         (f.OverCheckUseRaisedText, f.OverPanTxtRaisedText, Function() but.m_OverUseTxtUpText),
                         (f.OverCheckUseRaisedTextSettings, f.OverPanTxtRaisedSetting, Function() but.m_OverUseTxtUpSetting)}
            For Each b In boxes
                ' NewButton leaves all four flags False, so checking and then clearing each box
                ' exercises both directions and leaves it as it was.
                b.Item1.Checked = True
                Assert.True(b.Item3())
                Assert.False(b.Item2.Enabled)
                b.Item1.Checked = False
                Assert.False(b.Item3())
                Assert.True(b.Item2.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FontButtonsStoreTheChosenFontInTheirLabel()
        Dim but As OBJBut = NewButton()
        Using f As FormLabelProp = Open(but)
            For Each b In {(f.ButLabelRaisedFont, but.m_labelup), (f.ButLabelPressedFont, but.m_labeldn),
                           (f.ButLabelOverFont, but.m_labelover)}
                ' Fonts start as Nothing, so a font after the click proves the chosen one was
                ' stored.
                Assert.Null(b.Item2.font)
                ' The click opens a modal font chooser; the answer waits for an active window
                ' other than the dialog that has an accept button and clicks it.
                WhileModal(Sub() b.Item1.PerformClick(),
                           Function(active)
                               If active Is Nothing OrElse active Is f OrElse active.AcceptButton Is Nothing Then Return False
                               active.AcceptButton.PerformClick()
                               Return True
                           End Function)
                Assert.NotNull(b.Item2.font)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LanguageWithoutDashThrows()
        ' The constructor is expected to throw IndexOutOfRangeException for a language pair with
        ' no dash, before any window is shown.
        Assert.Throws(Of IndexOutOfRangeException)(Function() New FormLabelProp(NewButton(), True, "fr", 120, 40))
    End Sub

    <Fact>
    Public Sub OkAndCancelCloseWithTheirResultAndEditsStand()
        For Each answer In {DialogResult.OK, DialogResult.Cancel}
            Dim but As OBJBut = NewButton()
            Dim result As DialogResult
            ' ShowDialog blocks, so Open cannot be used; the answer below waits for the filled
            ' controls itself.
            Using f As New FormLabelProp(but, True, "en-US", 120, 40)
                WhileModal(Sub() result = f.ShowDialog(),
                           Function(active)
                               ' The edit is made only once the controls are filled, before the
                               ' dialog is closed with OK or Cancel.
                               If f.m_labelUp Is Nothing Then Return False
                               f.txtRaised.Text = "Edited"
                               If answer = DialogResult.OK Then f.ButOk.PerformClick() Else f.ButCancel.PerformClick()
                               Return True
                           End Function)
            End Using
            Assert.Equal(answer, result)
            ' The edit stands under Cancel too: closing undoes nothing already written into the
            ' button.
            Assert.Equal("Edited", but.m_labelup.text)
        Next
    End Sub

    ' Redraws the normal preview for a button of w x h in a frame of frameW x frameH and returns
    ' where the preview panel was put.
    Private Shared Function PreviewBounds(f As FormLabelProp, w As Integer, h As Integer,
                                          frameW As Integer, frameH As Integer) As Rectangle
        ' The size fields and the frame are set directly; Refresh paints synchronously, so the
        ' panel's position is settled when Bounds is read.
        f.m_objW = w
        f.m_ObjH = h
        f.PanelBackPreviewRaised.Size = New Size(frameW, frameH)
        f.PanelPreviewRaised.Refresh()
        Return f.PanelPreviewRaised.Bounds
    End Function

    <Fact>
    Public Sub PreviewIsCentredOrScaledToFitItsFrame()
        ' Each case is a best fit inside the frame: 120 x 40 fits 180 x 80 unscaled, so it is
        ' centred at ((180 - 120) / 2, (80 - 40) / 2) = (30, 20).
        Using f As FormLabelProp = Open(NewButton())
            ' 184 x 84 frame: 180 x 80 inside its border.
            Assert.Equal(New Rectangle(30, 20, 120, 40), PreviewBounds(f, 120, 40, 184, 84))
            ' 400 x 100 is scaled by min(180 / 400, 80 / 100) = 0.45 to 180 x 45, with y = (80 -
            ' 45) \ 2 = 17.
            Assert.Equal(New Rectangle(0, 17, 180, 45), PreviewBounds(f, 400, 100, 184, 84))
            ' The frame gives 100 x 60 inside; a width just 2 over scales by 100 / 102, so 40
            ' becomes 39.2, cut to 39, with y = (60 - 39) \ 2 = 10.
            Assert.Equal(New Rectangle(0, 10, 100, 39), PreviewBounds(f, 102, 40, 104, 64))
        End Using
    End Sub
End Class
