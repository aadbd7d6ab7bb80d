Public Class Form10
    ' Form9 sets these before ShowDialog: "yeni kayit" or "guncelleme", and the teacher's INDEX.
    Public islem As String
    Public guncellenecek_id As String

End Class
