''' <summary>
''' 画面から開く検索・登録・パスワード・設定・出力の画面と、名称の表示。
''' </summary>
<Collection("UI")>
Public Class DialogJobTest

    ''' <summary>
    ''' Opens the form, presses F6 and enters the given code, the same steps the register test uses
    ''' before filling a new supplier.
    ''' </summary>
    Private Shared Function NewSupplier(ByVal strCode As String) As mFrmH1208SA
        Dim f = Ui.Open()
        Ui.Key(f, Keys.F6)
        Ui.Enter(f, "txtCD", strCode)
        Return f
    End Function

    <Fact>
    Public Sub Home_On_The_Postal_Code_Fills_The_Address_And_A_Cancel_Leaves_It()
        ' Each test in this class uses its own code so their records do not meet.
        Dim f = NewSupplier("310")
        Ui.Ctl(f, "txtSI6").Focus()
        ' A cancelled search leaves the address boxes empty; a picked postal code then fills the
        ' code box and both address parts.
        Ui.Answer(Ui.Cancel)
        Ui.Key(f, Keys.Home)
        Assert.Equal("", Ui.Ctl(f, "txtSI7").Text)
        Ui.Answer(Ui.Pick("1000001"))
        Ui.Key(f, Keys.Home)
        Assert.Equal("1000001", Ui.Ctl(f, "txtSI6").Text)
        Assert.Equal("東京都千代田区", Ui.Ctl(f, "txtSI7").Text)
        Assert.Equal("千代田", Ui.Ctl(f, "txtSI8").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Name_Lookups_Show_Names_And_Their_Unregistered_Words()
        Dim f = NewSupplier("311")
        ' Codes with no entry show the table's not-registered wording in the name label rather
        ' than a blank.
        Ui.Enter(f, "txtSANCHICD", "9")
        Assert.Equal("標準生産地未登録", Ui.Ctl(f, "lblSANCHINM").Text)
        Ui.Enter(f, "txtUbumonCD", "99")
        Assert.Equal("販売部門未登録", Ui.Ctl(f, "lblUbumonNM").Text)
        Ui.Ctl(f, "txtSANCHICD").Focus()
        Ui.Answer(Ui.Pick("3"))
        Ui.Key(f, Keys.Home)
        Assert.Equal("岩手県", Ui.Ctl(f, "lblSANCHINM").Text)
        Ui.Ctl(f, "txtUbumonCD").Focus()
        Ui.Answer(Ui.Pick("30"))
        Ui.Key(f, Keys.Home)
        Assert.Equal("精肉部門", Ui.Ctl(f, "lblUbumonNM").Text)
        ' For txtCYOUAICD a pick fills both the code box and its name label.
        Ui.Ctl(f, "txtCYOUAICD").Focus()
        Ui.Answer(Ui.Pick("200"))
        Ui.Key(f, Keys.Home)
        Assert.Equal("200", Ui.Ctl(f, "txtCYOUAICD").Text)
        Assert.Equal("有限会社 青森青果", Ui.Ctl(f, "lblCYOUAINM").Text)
        ' The box is cleared before 999 is entered; an unknown code here is reported by message,
        ' not in the label.
        Ui.Ctl(f, "txtCYOUAICD").Text = ""
        Ui.Enter(f, "txtCYOUAICD", "999")
        Assert.Equal("この帳合先は、登録されていません。", Ui.Seen.Last())
        f.Close()
    End Sub

    <Fact>
    Public Sub Staff_With_A_Password_Gets_In_Only_With_It()
        Dim f = Ui.Open()
        Dim hp As Object = Ui.Ctl(f, "CntHP")
        ' Answers are given in order: pick staff 2, type a wrong password, confirm, then cancel;
        ' the staff number must stay at 1.
        Ui.Answer(Ui.Pick("2"), Ui.Type(0, "1111"), Ui.Ok, Ui.Cancel)
        Ui.ShiftKey(f, Keys.F1)
        Assert.Contains("パスワードが違います。担当者入力できません", Ui.Seen)
        Assert.Equal(1L, glngIni担当者)
        ' With the right password the staff becomes 2 and header entry 9, the name slot compared
        ' in the startup test, changes with it.
        Ui.Answer(Ui.Pick("2"), Ui.Type(0, "1234"))
        Ui.ShiftKey(f, Keys.F1)
        Assert.Equal(2L, glngIni担当者)
        Assert.Equal("佐藤 花子", hp.mcntHP_NAME(9))
        f.Close()
    End Sub

    <Fact>
    Public Sub Settings_Screen_Stays_Open_Only_With_The_Supervisor_Password()
        Dim f = Ui.Open()
        ' A wrong password ends the settings flow with a message; with the right one the settings
        ' form opens, is checked by its name, and is closed from the handler with F1.
        Ui.Answer(Ui.Type(0, "1"), Ui.Ok)
        Ui.ShiftKey(f, Keys.F5)
        Assert.Equal("パスワードが違います。処理を終了します。", Ui.Seen.Last())
        Dim strOpen As String = Nothing
        Ui.Answer(Ui.Type(0, "9999"), Sub(d)
                                          strOpen = d.Name
                                          Ui.Key(d, Keys.F1)
                                      End Sub)
        Ui.ShiftKey(f, Keys.F5)
        Assert.Equal("FrmH1208SA_設定", strOpen)
        f.Close()
    End Sub

    <Fact>
    Public Sub An_Unknown_Postal_Code_Is_Registered_With_F20_And_Then_Found()
        ' An unknown postal code is first reported as unregistered; Shift+F8 then opens a dialog
        ' whose second and third text boxes take the two address parts, and Return saves them.
        Dim f = NewSupplier("312")
        Ui.Enter(f, "txtSI6", "1234567")
        Assert.Equal("郵便番号は未登録です。", Ui.Seen.Last())
        Ui.Answer(Sub(d)
                      d.Controls.OfType(Of TextBox)().ElementAt(1).Text = "大阪府大阪市"
                      d.Controls.OfType(Of TextBox)().ElementAt(2).Text = "北区"
                      Ui.Press(d, Keys.Return)
                  End Sub)
        Ui.ShiftKey(f, Keys.F8)
        Assert.Equal("大阪府大阪市", Ui.Ctl(f, "txtSI7").Text)
        ' The new row is read straight from the database, and entering the same code again now
        ' finds it and fills the address.
        Assert.Equal("北区", Ui.DbValue("SELECT nm2 FROM m_zip WHERE zip_cd = 1234567"))
        Ui.Ctl(f, "txtSI7").Text = ""
        Ui.Ctl(f, "txtSI8").Text = ""
        Ui.Enter(f, "txtSI6", "1234567")
        Assert.Equal("大阪府大阪市", Ui.Ctl(f, "txtSI7").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub F9_Writes_The_Supplier_List_And_Remembers_The_Path()
        ' F9 asks for a path in its second text box and writes a Shift_JIS list: here three lines,
        ' a header and two suppliers from the test data.
        Dim strPath As String = IO.Path.Combine(IO.Path.GetTempPath(), "h1208sa_list.csv")
        Dim f = Ui.Open()
        Ui.Answer(Ui.Type(1, strPath), Ui.Ok)
        Ui.Key(f, Keys.F9)
        Dim strLines() As String = IO.File.ReadAllLines(strPath, System.Text.Encoding.GetEncoding("Shift_JIS"))
        Assert.Equal(3, strLines.Length)
        Assert.StartsWith("仕入先コード,仕入先名,カナ名,", strLines(0))
        Assert.StartsWith("100,株式会社 山田商店,ｶﾌﾞｼｷｶﾞｲｼｬ ﾔﾏﾀﾞｼｮｳﾃﾝ,山田 一郎,060-0001,", strLines(1))
        ' The last line must have as many comma fields as the header, so empty trailing fields are
        ' still written.
        Assert.Equal(strLines(0).Split(","c).Length, strLines(2).Split(","c).Length)
        Assert.Equal(strPath, gstrIniCSV_WRITE_PATHLast)
        f.Close()
    End Sub

    <Fact>
    Public Sub F11_With_Search_Mode_1_Picks_A_Supplier_By_Name()
        Dim f = Ui.Open()
        ' Setting gintIni検索 to 1 before F11 selects the name search; the handler types part of a
        ' name, presses Return, expects one match and picks code 200.
        gintIni検索 = 1
        Ui.Answer(Sub(d)
                      d.Controls.OfType(Of TextBox)().First().Text = "青森"
                      Ui.Press(d, Keys.Return)
                      Assert.Equal(1, d.Controls.OfType(Of ListView)().First().Items.Count)
                      Ui.Pick("200")(d)
                  End Sub)
        Ui.Key(f, Keys.F11)
        Assert.Equal("200", Ui.Ctl(f, "txtCD").Text)
        Assert.Equal("有限会社 青森青果", Ui.Ctl(f, "txtNM").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Typing_Kana_Into_The_Name_Fills_Its_Kana()
        ' Kana typed into txtNM or txtSI31 arrives one key at a time and fills the paired kana box
        ' with half-width katakana.
        Dim f = NewSupplier("313")
        For Each strBox As String In {"txtNM", "txtSI31"}
            Dim c As Control = Ui.Ctl(f, strBox)
            c.Focus()
            For Each ch As Char In "かぶしき"
                Ui.Raise(c, "OnKeyPress", New KeyPressEventArgs(ch))
            Next
        Next
        Assert.Equal("ｶﾌﾞｼｷ", Ui.Ctl(f, "txtKANA").Text)
        Assert.Equal("ｶﾌﾞｼｷ", Ui.Ctl(f, "txtSI32").Text)
        f.Close()
    End Sub

End Class
