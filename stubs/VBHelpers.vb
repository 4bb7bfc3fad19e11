' Stand-in for LMWebCreatorKernelRes10.VBHelpers, the host program's helpers, which can't be had.
Namespace LMWebCreatorKernelRes10
    Public Module VBHelpers
        ' The host's font chooser, stood in by a FontDialog owned by the window of hwnd and opened on
        ' the label's font; on OK the chosen font goes into the label's font. The label is any object
        ' with a font field (late bound: this assembly cannot see the caller's types).
        Public Sub ChooseFontStr(kernel As LMHypKernelWrp10.CLMKernel, hwnd As IntPtr, lang As String, slang As String, label As Object)
            Using dlg As New FontDialog()
                If label.font IsNot Nothing Then dlg.Font = label.font
                If dlg.ShowDialog(Control.FromHandle(hwnd)) = DialogResult.OK Then label.font = dlg.Font
            End Using
        End Sub
    End Module
End Namespace
