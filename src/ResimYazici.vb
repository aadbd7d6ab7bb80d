Imports System.Drawing.Printing

''' <summary>
''' Yazıcıya sayfayı bir resim olarak gönderen denetim: Mono'nun yazıcı yüzeyi yazıyla çizgiyi farklı ölçeklerde
''' (punto ve inçin yüzde biri) çizdiğinden sayfa, önizlemedeki gibi inçe 100 birimlik (iki katıyla 200 dpi) bir
''' resme çizilir ve resim basılır. Önizleme kendi denetimiyle çizmeye devam eder.
''' </summary>
Friend Class ResimYazici
    Inherits PrintController

    Private ReadOnly Asil As New StandardPrintController()
    Private Resim As Bitmap
    Private Cizim, Yazici As Graphics

    Public Overrides Sub OnStartPrint(document As PrintDocument, e As PrintEventArgs)
        Asil.OnStartPrint(document, e)
    End Sub

    Public Overrides Function OnStartPage(document As PrintDocument, e As PrintPageEventArgs) As Graphics
        Yazici = Asil.OnStartPage(document, e)
        Resim = New Bitmap(e.PageBounds.Width * 2, e.PageBounds.Height * 2)
        Resim.SetResolution(100, 100)
        Cizim = Graphics.FromImage(Resim)
        Cizim.Clear(Color.White)
        Cizim.PageUnit = GraphicsUnit.Pixel
        Cizim.ScaleTransform(2, 2)
        Return Cizim
    End Function

    Public Overrides Sub OnEndPage(document As PrintDocument, e As PrintPageEventArgs)
        Cizim.Dispose()
        Yazici.DrawImage(Resim, 0, 0, e.PageBounds.Width, e.PageBounds.Height)
        Resim.Dispose()
        Asil.OnEndPage(document, e)
    End Sub

    Public Overrides Sub OnEndPrint(document As PrintDocument, e As PrintEventArgs)
        Asil.OnEndPrint(document, e)
    End Sub
End Class
