Imports System.Drawing.Printing

''' <summary>"Her Ogretmene CIFT Nüsha": her öğretmene bir sayfa, Form20.3 gibi aynı yazıdan iki nüsha alt alta.</summary>
Public Class Form22

    Protected Overrides Sub Sayfa(e As PrintPageEventArgs)
        Yazi(e.Graphics, e.MarginBounds, e.MarginBounds.Top, SiraTut)
        Yazi(e.Graphics, e.MarginBounds, e.MarginBounds.Top + e.MarginBounds.Height / 2, SiraTut)
        SiraTut = SiraTut + 1
        SonrakiSayfa(e, SiraTut < Form20.DataGridView1.Rows.Count)
    End Sub

End Class
