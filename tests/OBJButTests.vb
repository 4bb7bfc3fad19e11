Imports LMUtilRes10

''' <summary>
''' These tests draw into bitmaps and compare pixels, so they need no window and test rendered
''' output rather than exact coordinates.
''' </summary>
Public Class OBJButTests

    Private Const W As Integer = 120
    Private Const H As Integer = 40

    ' Draws one state (0 normal, 1 pressed, 2 hover) of the button into a bitmap, pixels as ARGB.
    Friend Shared Function Pixels(but As OBJBut, state As Integer) As Integer(,)
        ' The array is indexed (x, y), width first, as DiffBox reads it.
        Dim result(W - 1, H - 1) As Integer
        Using bmp As New Bitmap(W, H), g As Graphics = Graphics.FromImage(bmp)
            Select Case state
                Case 0 : but.DrawNotPress(g, 0, 0, W, H, True)
                Case 1 : but.DrawPress(g, 0, 0, W, H, True)
                Case 2 : but.DrawOver(g, 0, 0, W, H, True)
            End Select
            For x As Integer = 0 To W - 1
                For y As Integer = 0 To H - 1
                    result(x, y) = bmp.GetPixel(x, y).ToArgb()
                Next
            Next
        End Using
        Return result
    End Function

    Private Shared Function Same(a As Integer(,), b As Integer(,)) As Boolean
        ' Cast flattens both arrays in the same order, so equal sequences mean equal pixels
        ' position by position.
        Return a.Cast(Of Integer).SequenceEqual(b.Cast(Of Integer))
    End Function

    ' The box around the pixels where a and b differ: left, top, right, bottom.
    Private Shared Function DiffBox(a As Integer(,), b As Integer(,)) As Rectangle
        ' Starting left and top past the far edge and right and bottom at -1 lets the first
        ' differing pixel set all four; with no difference the rectangle comes out with negative
        ' size.
        Dim l As Integer = W, t As Integer = H, r As Integer = -1, bt As Integer = -1
        For x As Integer = 0 To W - 1
            For y As Integer = 0 To H - 1
                If a(x, y) <> b(x, y) Then
                    l = Math.Min(l, x) : t = Math.Min(t, y) : r = Math.Max(r, x) : bt = Math.Max(bt, y)
                End If
            Next
        Next
        Return Rectangle.FromLTRB(l, t, r, bt)
    End Function

    ''' <summary>
    ''' Only texts are set, so every label is at TopLeft with textstyle 0, zero offsets, the default
    ''' font and all flags False.
    ''' </summary>
    Private Shared Function NewButton() As OBJBut
        Dim but As New OBJBut
        but.m_labelup.text = "Up"
        but.m_labeldn.text = "Down"
        but.m_labelover.text = "Over"
        Return but
    End Function

    <Fact>
    Public Sub UseNormalTextDrawsTheNormalText()
        Dim but As OBJBut = NewButton()
        Dim ownPressed = Pixels(but, 1), ownOver = Pixels(but, 2)
        but.m_DownUseTxtUpText = True
        but.m_OverUseTxtUpText = True
        Dim pressed = Pixels(but, 1), over = Pixels(but, 2)
        Assert.False(Same(ownPressed, pressed))
        Assert.False(Same(ownOver, over))

        ' Clearing the flags and giving both labels the text Up must reproduce the flagged pixels,
        ' showing that the flag swaps only the text while style and offsets still come from the
        ' state's own label.
        but.m_DownUseTxtUpText = False
        but.m_OverUseTxtUpText = False
        but.m_labeldn.text = "Up"
        but.m_labelover.text = "Up"
        Assert.True(Same(pressed, Pixels(but, 1)))
        Assert.True(Same(over, Pixels(but, 2)))
    End Sub

    <Fact>
    Public Sub UseNormalSettingsTakesTheNormalPosition()
        Dim but As OBJBut = NewButton()
        ' Both labels now carry Up, so position is the only difference. BottomRight is 8, and 8
        ' Mod 3 and 8 \ 3 are both 2, placing the text at the far corner; TopLeft, 0, puts it at
        ' the origin.
        but.m_labeldn.text = "Up"
        but.m_labelup.position = LMTextPos.enumPosition.BottomRight
        but.m_labeldn.position = LMTextPos.enumPosition.TopLeft
        Dim own = Pixels(but, 1)
        but.m_DownUseTxtUpSetting = True
        Dim pressed = Pixels(but, 1)
        Assert.False(Same(own, pressed))

        but.m_DownUseTxtUpSetting = False
        but.m_labeldn.position = LMTextPos.enumPosition.BottomRight
        Assert.True(Same(pressed, Pixels(but, 1)))
    End Sub

    <Fact>
    Public Sub OffsetsMoveTheTextAndComeFromThePressedLabel()
        Dim but As OBJBut = NewButton()
        ' MiddleCenter is 4, and 4 Mod 3 and 4 \ 3 are both 1, giving half the slack on each side.
        ' The position comes from the normal label, but DrawPress always takes the offsets from
        ' the pressed label.
        but.m_labelup.position = LMTextPos.enumPosition.MiddleCenter
        but.m_DownUseTxtUpSetting = True
        ' Empty text draws only the pushed face, so DiffBox against it bounds just the text's
        ' pixels.
        but.m_labeldn.text = ""
        Dim face = Pixels(but, 1)
        but.m_labeldn.text = "Down"
        Dim still = DiffBox(face, Pixels(but, 1))
        but.m_labeldn.dx = 5
        but.m_labeldn.dy = -3
        ' Shifted by 5 right and 3 up from the centre, the text stays inside the bitmap, so its
        ' box must move by the same amounts and keep its size.
        Dim moved = DiffBox(face, Pixels(but, 1))
        Assert.Equal(New Point(still.X + 5, still.Y - 3), moved.Location)
        Assert.Equal(still.Size, moved.Size)
    End Sub

    <Fact>
    Public Sub EachStyleDrawsDifferently()
        Dim but As OBJBut = NewButton()
        ' Engraved and embossed draw the same two copies at the same places with the light and
        ' dark brushes swapped; none draws one copy. The three assertions cover every pair.
        but.m_labelup.textstyle = 0
        Dim engraved = Pixels(but, 0)
        but.m_labelup.textstyle = 1
        Dim plain = Pixels(but, 0)
        but.m_labelup.textstyle = 2
        Dim embossed = Pixels(but, 0)
        Assert.False(Same(engraved, plain))
        Assert.False(Same(embossed, plain))
        Assert.False(Same(engraved, embossed))
    End Sub
End Class
