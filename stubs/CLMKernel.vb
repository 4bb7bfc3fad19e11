' Stand-in for LMHypKernelWrp10.CLMKernel, the host program's kernel, which can't be had.
' The dialog only hands it on, so it has no members.
Namespace LMHypKernelWrp10
    Public Class CLMKernel
    End Class
End Namespace
