' Teachers: Form9 lists and deletes, Form10 adds and edits.

Public Class TeachersTests


    ' Button1 of Form9 opens Form10 for a new teacher; fills and saves it.
    Private Sub YeniOgretmen(ad As String, kod As String, Optional unvan As RadioButton = Nothing)
        ' The handler is registered before Form9.Button1 is clicked, because the click opens
        ' Form10 as a dialog and the handler fills it in. The name and code vary, while the
        ' branch, a maximum of 6 hours and RadioButton3/RadioButton8 stay fixed, and the test
        ' below expects these stored as 4 and 2.
        InDialog("Form10") = Sub(f)
                                 Dim f10 = DirectCast(f, Kasif.Form10)
                                 f10.TextBox1.Text = ad
                                 f10.TextBox2.Text = "MATEMATİK"
                                 f10.TextBox3.Text = kod
                                 f10.NumericUpDown1.Value = 6
                                 f10.RadioButton3.Checked = True
                                 f10.RadioButton8.Checked = True
                                 f10.Button1.PerformClick()
                             End Sub
        Forms.Form9.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub Ogretmen_eklenir_listelenir_ve_guncellenir()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Forms.Form9.Show()
        YeniOgretmen("ZEHRA ÇELİK", "ZÇ")
        YeniOgretmen("ALİ AK", "AA")
        Dim grid = Forms.Form9.DataGridView1
        ' Label36 shows how many teachers are listed, so it is 2 after both saves.
        Assert.Equal("2", Forms.Form9.Label36.Text)
        ' Row 0 holds the second teacher added, ALİ AK, so the grid does not list teachers in the
        ' order they were saved.
        Assert.Equal("ALİ AK", grid.Rows(0).Cells(5).Value)
        Assert.Equal(2, CInt(grid.Rows(0).Cells(0).Value))       ' son_id_bul()+1
        ' The whole stored row is read as one string, so the title, duty day, hours and branch are
        ' checked together: 4|2|6|MATEMATİK.
        Assert.Equal("4|2|6|MATEMATİK", CStr(Sql(dir, "SELECT UNVAN_ID || '|' || NOBET_GUN_ID || '|' || MAX_SAAT_ADEDI || '|' || BRANSI FROM TABLO_OGRETMEN WHERE [INDEX] = 2")))

        ' Double-click fills Form10 from the row; the title and duty day come back on their buttons.
        Dim dolu As String = Nothing
        ' The prefilled code and radio states are captured before anything is changed, which
        ' proves the editor loaded the row. Only then are the name and the title (RadioButton5)
        ' altered and saved.
        InDialog("Form10") = Sub(f)
                                 Dim f10 = DirectCast(f, Kasif.Form10)
                                 dolu = f10.TextBox3.Text & f10.RadioButton3.Checked & f10.RadioButton8.Checked
                                 f10.TextBox1.Text = "ALİ AKSOY"
                                 f10.RadioButton5.Checked = True
                                 f10.Button1.PerformClick()
                             End Sub
        ' The current cell is moved to ALİ AK's row before the event is raised, so the editor
        ' opens on that teacher.
        grid.CurrentCell = grid.Rows(0).Cells(5)
        Raise(Forms.Form9, "DataGridView1_CellDoubleClick", grid, New DataGridViewCellEventArgs(5, 0))
        Assert.Equal("AATrueTrue", dolu)
        ' The count stays 2 because saving from the double-click updates the row in place instead
        ' of adding a new one.
        Assert.Equal("2", Forms.Form9.Label36.Text)
        ' Choosing RadioButton5 changes UNVAN_ID from 4 to 2 along with the new name.
        Assert.Equal("ALİ AKSOY|2", CStr(Sql(dir, "SELECT ADI || '|' || UNVAN_ID FROM TABLO_OGRETMEN WHERE [INDEX] = 2")))
        Assert.Empty(Texts)
    End Sub

    <Fact>
    Public Sub Adsiz_ogretmen_kaydedilmez_ve_vazgecilen_form_bos_acilir()
        Dim dir = FreshDatabase()
        AnswerDialogs()
        Forms.Form9.Show()
        ' The form is opened directly, with its mode set by hand to a new record.
        Forms.Form10.islem = "yeni kayit"
        Forms.Form10.Show()
        Forms.Form10.TextBox3.Text = "XX"
        Forms.Form10.Button1.PerformClick()          ' no name: a message, nothing saved
        Forms.Form10.Close()
        ' Closed without saving, the editor does not keep what was typed for the next new teacher.
        InDialog("Form10") = Sub(g)
                                 ' The first dialog types a name and closes without saving; the
                                 ' second dialog only reads the name field.
                                 DirectCast(g, Kasif.Form10).TextBox1.Text = "ZEHRA"
                                 g.Close()
                             End Sub
        Forms.Form9.Button1.PerformClick()
        Dim ikinci As String = Nothing
        InDialog("Form10") = Sub(g)
                                 ikinci = DirectCast(g, Kasif.Form10).TextBox1.Text
                                 g.Close()
                             End Sub
        Forms.Form9.Button1.PerformClick()
        ' The only message comes from the save attempt without a name, and closing the forms adds
        ' none.
        Assert.Equal({"LÜTFEN ÖĞRETMENİN ADINI VE SOYADINI YAZINIZ"}, Texts)
        Assert.Equal("", ikinci)
        Assert.Equal(0L, Sql(dir, "SELECT COUNT(*) FROM TABLO_OGRETMEN"))
    End Sub

    <Fact>
    Public Sub Silinen_ogretmen_dersleri_ve_yerlesimleriyle_gider()
        Dim dir = FreshDatabase()
        ' Yes answers the deletion confirmation.
        AnswerDialogs(DialogResult.Yes)
        Forms.Form9.Show()
        YeniOgretmen("ZEHRA ÇELİK", "ZÇ")
        YeniOgretmen("ALİ AK", "AA")
        ' Course 7 has teacher 2 in its third slot, course 8 only teacher 1; each has one placement.
        Sql(dir, "INSERT INTO TABLO_SOD ([INDEX], OGRETMEN_ID_1, OGRETMEN_ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRETMEN_ID_9, OGRETMEN_ID_10) VALUES " &
            "(7, 1, -1, 2, -1, -1, -1, -1, -1, -1, -1), (8, 1, -1, -1, -1, -1, -1, -1, -1, -1, -1)")
        Sql(dir, "INSERT INTO TABLO_ATAMA ([INDEX], SOD_ID) VALUES (1, 7), (2, 8)")
        Dim grid = Forms.Form9.DataGridView1
        grid.CurrentCell = grid.Rows(0).Cells(5)           ' ALİ AK, INDEX 2
        ' Deleting teacher 2 removes course 7, where it fills only the third slot, along with
        ' placement 1 that points to it. Course 8 and its placement stay, because their only
        ' teacher is 1.
        Forms.Form9.Button2.PerformClick()
        ' The confirmation question comes first and the success notice second.
        Assert.Equal({"ÖĞRETMENİNİZ SİSTEMDEN KALICI OLARAK SİLİNECEKTIR, SİLME İŞLEMİNİ ONAYLIYOR MUSUNUZ?", "ÖĞRETMENİNİZ BAŞARIYLA SİLİNDİ"}, Texts)
        Assert.Equal("1", Forms.Form9.Label36.Text)
        Assert.Equal("1", CStr(Sql(dir, "SELECT group_concat([INDEX]) FROM TABLO_OGRETMEN")))
        Assert.Equal("8", CStr(Sql(dir, "SELECT group_concat([INDEX]) FROM TABLO_SOD")))
        Assert.Equal("8", CStr(Sql(dir, "SELECT group_concat(SOD_ID) FROM TABLO_ATAMA")))
    End Sub
End Class
