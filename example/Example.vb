' Does the host program's part: creates a button object, opens FormLabelProp on it, and prints what
' the dialog left in the button.
' Arguments: [width] [height] [language pair] [nohover], for example 120 40 en-US.
Module Example
    Sub Main(args As String())
        ' Arguments are read by position, so a language pair can be given only after a width and a
        ' height; CInt throws on a first or second argument that is not a number.
        Dim width As Integer = If(args.Length > 0, CInt(args(0)), 120)
        Dim height As Integer = If(args.Length > 1, CInt(args(1)), 40)
        Dim language As String = If(args.Length > 2, args(2), "en-US")
        ' nohover is looked for among all arguments, so it may stand anywhere, but as the third
        ' argument it is also taken as the language pair.
        Dim hover As Boolean = Not args.Contains("nohover")

        Dim button As New OBJBut
        button.m_kernel = New CLMKernel
        With button.m_labelup
            .text = "Normal" : .position = LMTextPos.enumPosition.MiddleLeft : .textstyle = 0
        End With
        With button.m_labeldn
            .text = "Pressed" : .position = LMTextPos.enumPosition.MiddleCenter : .textstyle = 2 : .dx = 1 : .dy = 1
        End With
        With button.m_labelover
            .text = "Hover" : .position = LMTextPos.enumPosition.TopLeft : .textstyle = 1 : .dx = 2 : .dy = 2
        End With

        ' hover is the dialog's overenable argument; with it False the tests expect the hover
        ' group's panel to be disabled.
        Using dialog As New FormLabelProp(button, hover, language, width, height)
            Console.WriteLine("result: " & dialog.ShowDialog().ToString())
        End Using
        ' The labels are read after the dialog is disposed because the dialog writes each edit
        ' into the button as it is made, so Cancel prints the edits as well as OK.
        PrintLabel("normal", button.m_labelup)
        PrintLabel("pressed", button.m_labeldn)
        PrintLabel("hover", button.m_labelover)
        Console.WriteLine("m_DownUseTxtUpText: " & button.m_DownUseTxtUpText)
        Console.WriteLine("m_DownUseTxtUpSetting: " & button.m_DownUseTxtUpSetting)
        Console.WriteLine("m_OverUseTxtUpText: " & button.m_OverUseTxtUpText)
        Console.WriteLine("m_OverUseTxtUpSetting: " & button.m_OverUseTxtUpSetting)
    End Sub

    ''' <summary>
    ''' A font of Nothing prints as default, matching the drawing code, which falls back to
    ''' Control.DefaultFont.
    ''' </summary>
    Private Sub PrintLabel(name As String, label As OBJBut.Label)
        Console.WriteLine(name & ": text """ & label.text & """, font " &
                          If(label.font Is Nothing, "default", label.font.ToString()) &
                          ", position " & label.position.ToString() & ", textstyle " & label.textstyle &
                          ", dx " & label.dx & ", dy " & label.dy)
    End Sub
End Module
