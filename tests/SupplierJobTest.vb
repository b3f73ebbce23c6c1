''' <summary>
''' 仕入先の照会・新規・変更・削除：画面にキーと値を入れ、F12 の確認に「はい」と答える。
''' </summary>
<Collection("UI")>
Public Class SupplierJobTest

    ' 項目のボックス名と値（表示の書式のまま入れ、登録後に同じ表示で戻ることを見る）
    Private Shared ReadOnly mstrValues(,) As String = {
        {"txtNM", "テスト商事"}, {"txtKANA", "ﾃｽﾄｼｮｳｼﾞ"}, {"txtSI5", "代表 太郎"}, {"txtSI6", "100-0001"},
        {"txtSI7", "東京都千代田区"}, {"txtSI8", "千代田"}, {"txtSI9", "03-1111-2222"}, {"txtSI10", "03-1111-3333"},
        {"txtSI11", "test@example.jp"}, {"txtSI12", "05"}, {"txtSI13", "12.50"}, {"txtSI14", "1"},
        {"txtSI15", "10"}, {"txtSI16", "15"}, {"txtSI17", "20"}, {"txtSI18", "25"}, {"txtSI19", "31"}, {"txtSI20", "99"},
        {"txtSI21", "01"}, {"txtSI22", "10"}, {"txtSI23", "1"}, {"txtSI24", "2"}, {"txtSI25", "みずほ銀行"},
        {"txtSI26", "00123"}, {"txtSI27", "本店"}, {"txtSI28", "00456"}, {"txtSI29", "1"}, {"txtSI30", "0001234567"},
        {"txtSI31", "テスト タロウ"}, {"txtSI32", "ﾃｽﾄ ﾀﾛｳ"}, {"txtSI33", "440"}, {"txtSI34", "330"}, {"txtSI35", "1"},
        {"txtSI36", "2"}, {"txtSI37", "900"}, {"txtSI38", "12.50"}, {"txtSI39", "03"}, {"txtSI40", "1"}, {"txtSI41", "1"},
        {"txtSI42", "1"}, {"txtSI43", "0"}, {"txtSI44", "1"}, {"txtSI45", "0"}, {"txtSI46", "1"}, {"txtSI47", "0"}, {"txtSI48", "1"},
        {"txtSI49", "0"}, {"txtSI50", "1"}, {"txtSI51", "0"}, {"txtSI52", "1"}, {"txtSI53", "0"}, {"txtSI54", "1"}, {"txtSI55", "0"},
        {"txtSI56", "008"}, {"txtCYOUAICD", "100"}, {"txtSI58", "5"}, {"txtSI59", "6"}, {"txtSI60", "7"}, {"txtSI61", "8"},
        {"txtSI62", "9"}, {"txtSI63", "10"}, {"txtSI64", "2026/01/01"}, {"txtSI65", "2026/12/31"}, {"txtSI66", "1"},
        {"txtSI67", "2"}, {"txtSI73", "123456789012"}, {"txtSI74", "3"}, {"txtSI75", "10"}, {"txtSI76", "20"}, {"txtSI77", "4"},
        {"txtSI78", "2.50"}, {"txtSI79", "5"}, {"txtSI80", "6"}, {"txtSANCHICD", "2"}, {"txtUbumonCD", "20"}}

    ''' <summary>
    ''' Walks one code through register, lookup, change and delete on a single form, checking the
    ''' database after each confirmed F12.
    ''' </summary>
    <Fact>
    Public Sub Register_Show_Change_Delete()
        ' 標準生産地の既定値を 2 にした画面定義で開く（販売部門は 0 のまま）
        Dim f = Ui.Open(Function(strDef) strDef.Replace(",1356,0,", ",1356,2,"))
        Ui.Key(f, Keys.F6)
        Ui.Enter(f, "txtCD", "300")
        ' Before any value is typed, the defaults for a new code are checked: the origin box shows
        ' the 2 patched into the definition and the sales box keeps 0.
        Assert.Equal("6", Ui.Ctl(f, "txtSI56").Text)  ' 新規の既定値（画面定義）
        Assert.Equal("2", Ui.Ctl(f, "txtSANCHICD").Text)
        Assert.Equal("0", Ui.Ctl(f, "txtUbumonCD").Text)
        ' Every field is overwritten with text in display format, so the round trip below can
        ' compare text with text.
        For i As Integer = 0 To mstrValues.GetUpperBound(0)
            Ui.Ctl(f, mstrValues(i, 0)).Text = mstrValues(i, 1)
        Next
        ' The Ok answer is set before F12 because the confirmation prompt opens during that key
        ' press.
        Ui.Answer(Ui.Ok)
        Ui.Key(f, Keys.F12)
        Assert.Equal("新規登録します。よろしいですか？", Ui.Seen.Last())
        ' tanto holds the signed-in staff number, 1, stored with the new record.
        Assert.Equal(1L, Ui.DbValue("SELECT tanto FROM m_siire WHERE kaisya = 1 AND cd = 300"))

        ' Entering the code again loads the record; each box must show exactly the text typed
        ' before, and the three code fields must show their looked-up names.
        Ui.Enter(f, "txtCD", "300")
        For i As Integer = 0 To mstrValues.GetUpperBound(0)
            Assert.Equal(mstrValues(i, 1), Ui.Ctl(f, mstrValues(i, 0)).Text)
        Next
        Assert.Equal("株式会社 山田商店", Ui.Ctl(f, "lblCYOUAINM").Text)
        Assert.Equal("青森県", Ui.Ctl(f, "lblSANCHINM").Text)
        Assert.Equal("鮮魚部門", Ui.Ctl(f, "lblUbumonNM").Text)

        ' 照会で見つかると変更になる
        Ui.Ctl(f, "txtNM").Text = "テスト商事 本社"
        Ui.Answer(Ui.Ok)
        Ui.Key(f, Keys.F12)
        ' Only the renamed field is checked in the table after the change.
        Assert.Equal("テスト商事 本社", Ui.DbValue("SELECT nm FROM m_siire WHERE kaisya = 1 AND cd = 300"))

        ' F8 with the same code loads the record again; it shows the changed name before the
        ' confirmed F12 removes the row.
        Ui.Key(f, Keys.F8)
        Ui.Enter(f, "txtCD", "300")
        Assert.Equal("テスト商事 本社", Ui.Ctl(f, "txtNM").Text)
        Ui.Answer(Ui.Ok)
        Ui.Key(f, Keys.F12)
        Assert.Equal(0L, Ui.DbValue("SELECT count(*) FROM m_siire WHERE cd = 300"))

        ' Pressing F7 and entering the deleted code reports it as unregistered, both by message
        ' and in lbl2CD.
        Ui.Key(f, Keys.F7)
        Ui.Enter(f, "txtCD", "300")
        Assert.Equal("仕入先は未登録です。", Ui.Seen.Last())
        Assert.Equal("300 は未登録です。", Ui.Ctl(f, "lbl2CD").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Answering_No_To_The_Confirmation_Writes_Nothing()
        ' Answering No leaves the run before any lookup or write, so no row for 301 exists
        ' afterwards.
        Dim f = Ui.Open()
        Ui.Key(f, Keys.F6)
        Ui.Enter(f, "txtCD", "301")
        Ui.Ctl(f, "txtNM").Text = "書かない仕入先"
        Ui.Answer(Ui.No)
        Ui.Key(f, Keys.F12)
        Assert.Equal(0L, Ui.DbValue("SELECT count(*) FROM m_siire WHERE cd = 301"))
        f.Close()
    End Sub

    <Fact>
    Public Sub A_Registered_Code_Is_Refused_In_New_Mode()
        ' Code 100 is already in the test data, so new mode refuses it as soon as the code is
        ' entered, before any F12.
        Dim f = Ui.Open()
        Ui.Key(f, Keys.F6)
        Ui.Enter(f, "txtCD", "100")
        Assert.Equal("すでに仕入先登録済みです。", Ui.Seen.Last())
        Assert.Equal("100 は登録済みです。", Ui.Ctl(f, "lbl2CD").Text)
        f.Close()
    End Sub

End Class
