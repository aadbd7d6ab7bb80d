''' <summary>Form24'ün "Tablo Detayını Ekle" seçilmeden açtığı çıktı: Form25'in sayfası, ders/HS/öğretmen tablosu olmadan.</summary>
Public Class Form36

    Protected Overrides Function DetayEkle() As Boolean
        Return False
    End Function

End Class
