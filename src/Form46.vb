Public Class Form46
    ' Form16 sets this before ShowDialog ("ksf-" and the school index); Form47 reads it.
    Public okul_index_ksf As String

End Class
