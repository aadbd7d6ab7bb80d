Public Class Form5
    ' Form4 sets these before ShowDialog: "yeni kayit" or "guncelleme", the lesson's INDEX, its
    ' DERS_SAAT_TABLOSU pattern and the distribution and flags it had when opened.
    Public islem_turu As String
    Public guncellenecek_id As String
    Public tablo_boyama As String
    Public gelen_dagilim As String
    Public gelen_bolunebilir As Boolean
    Public gelen_birlesebilir As Boolean

End Class
