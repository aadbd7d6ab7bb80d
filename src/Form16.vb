Partial Public Class Form16
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim Sayfa_Adresi As String = "http://panel.example/kontrol_panel.php"
    Dim Program_Adi As String = "Kasif Ders Programi OkulY"
    Public programadi As String = "Kaşif Okul 2023"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only on an explicit Dispose call; from the finalizer, other managed objects may
            ' already be finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if releasing the components throws, so the base form still disposes.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
