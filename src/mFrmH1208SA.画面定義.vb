' Loads the screen's field layout from comma-separated definition strings into the mudt項目Data
' table, and handles leaving the supplier code box on this supplier maintenance form.
' subXml_to_項目Data splits each definition string held by mXml画面定義 and passes it with a fixed slot
' number to sub各項目定義変換処理, which copies the fourteen parts into that slot. When focus leaves txtCD,
' the typed code and gintIni会社 are loaded into a one-element gobjSiire.mudtSIIRE array and looked
' up with fnc仕入先_get. A found code goes to sub判定_Get, a missing one to sub判定_Noget. The shared
' flags mblnChk_Cancel and mblnERR_On carry cancel and error state between these handlers and the
' rest of the form.
Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills mudt項目Data slots by fixed number, so the order of calls does not matter but each slot
    ''' number must match its definition string.
    ''' </summary>
    Private Sub subXml_to_項目Data()
        ' Slot 0 gets only its mintHome value here; none of the calls below writes to slot 0.
        mudt項目Data(0).mintHome = 14

        Dim strData() As String
        '--------------------------------------------
        '店舗
        '--------------------------------------------
        strData = Split(mXml画面定義.Xml店舗, ",")
        ' Slots 1 to 56 are filled unconditionally, so each of these strings must split into at
        ' least 14 parts or sub各項目定義変換処理 throws IndexOutOfRangeException.
        sub各項目定義変換処理(strData, 1)

        '--------------------------------------------
        '仕入先ＣＤ
        '--------------------------------------------
        strData = Split(mXml画面定義.XmlCD, ",")
        sub各項目定義変換処理(strData, 2)

        '--------------------------------------------
        '仕入先名
        '--------------------------------------------
        strData = Split(mXml画面定義.XmlNM, ",")
        sub各項目定義変換処理(strData, 3)

        '--------------------------------------------
        '仕入先名カナ
        '--------------------------------------------
        strData = Split(mXml画面定義.XmlKANA, ",")
        sub各項目定義変換処理(strData, 4)

        strData = Split(mXml画面定義.Xml仕入5, ",")
        sub各項目定義変換処理(strData, 5)

        strData = Split(mXml画面定義.Xml仕入6, ",")
        sub各項目定義変換処理(strData, 6)

        strData = Split(mXml画面定義.Xml仕入7, ",")
        sub各項目定義変換処理(strData, 7)

        strData = Split(mXml画面定義.Xml仕入8, ",")
        sub各項目定義変換処理(strData, 8)

        strData = Split(mXml画面定義.Xml仕入9, ",")
        sub各項目定義変換処理(strData, 9)

        strData = Split(mXml画面定義.Xml仕入10, ",")
        sub各項目定義変換処理(strData, 10)

        strData = Split(mXml画面定義.Xml仕入11, ",")
        sub各項目定義変換処理(strData, 11)

        strData = Split(mXml画面定義.Xml仕入12, ",")
        sub各項目定義変換処理(strData, 12)

        strData = Split(mXml画面定義.Xml仕入13, ",")
        sub各項目定義変換処理(strData, 13)

        strData = Split(mXml画面定義.Xml仕入14, ",")
        sub各項目定義変換処理(strData, 14)

        strData = Split(mXml画面定義.Xml仕入15, ",")
        sub各項目定義変換処理(strData, 15)

        strData = Split(mXml画面定義.Xml仕入16, ",")
        sub各項目定義変換処理(strData, 16)

        strData = Split(mXml画面定義.Xml仕入17, ",")
        sub各項目定義変換処理(strData, 17)

        strData = Split(mXml画面定義.Xml仕入18, ",")
        sub各項目定義変換処理(strData, 18)

        strData = Split(mXml画面定義.Xml仕入19, ",")
        sub各項目定義変換処理(strData, 19)

        strData = Split(mXml画面定義.Xml仕入20, ",")
        sub各項目定義変換処理(strData, 20)

        strData = Split(mXml画面定義.Xml仕入21, ",")
        sub各項目定義変換処理(strData, 21)

        strData = Split(mXml画面定義.Xml仕入22, ",")
        sub各項目定義変換処理(strData, 22)

        strData = Split(mXml画面定義.Xml仕入23, ",")
        sub各項目定義変換処理(strData, 23)

        strData = Split(mXml画面定義.Xml仕入24, ",")
        sub各項目定義変換処理(strData, 24)

        strData = Split(mXml画面定義.Xml仕入25, ",")
        sub各項目定義変換処理(strData, 25)

        strData = Split(mXml画面定義.Xml仕入26, ",")
        sub各項目定義変換処理(strData, 26)

        strData = Split(mXml画面定義.Xml仕入27, ",")
        sub各項目定義変換処理(strData, 27)

        strData = Split(mXml画面定義.Xml仕入28, ",")
        sub各項目定義変換処理(strData, 28)

        strData = Split(mXml画面定義.Xml仕入29, ",")
        sub各項目定義変換処理(strData, 29)

        strData = Split(mXml画面定義.Xml仕入30, ",")
        sub各項目定義変換処理(strData, 30)

        strData = Split(mXml画面定義.Xml仕入31, ",")
        sub各項目定義変換処理(strData, 31)

        strData = Split(mXml画面定義.Xml仕入32, ",")
        sub各項目定義変換処理(strData, 32)

        strData = Split(mXml画面定義.Xml仕入33, ",")
        sub各項目定義変換処理(strData, 33)

        strData = Split(mXml画面定義.Xml仕入34, ",")
        sub各項目定義変換処理(strData, 34)

        strData = Split(mXml画面定義.Xml仕入35, ",")
        sub各項目定義変換処理(strData, 35)

        strData = Split(mXml画面定義.Xml仕入36, ",")
        sub各項目定義変換処理(strData, 36)

        strData = Split(mXml画面定義.Xml仕入37, ",")
        sub各項目定義変換処理(strData, 37)

        strData = Split(mXml画面定義.Xml仕入38, ",")
        sub各項目定義変換処理(strData, 38)

        strData = Split(mXml画面定義.Xml仕入39, ",")
        sub各項目定義変換処理(strData, 39)

        strData = Split(mXml画面定義.Xml仕入40, ",")
        sub各項目定義変換処理(strData, 40)

        strData = Split(mXml画面定義.Xml仕入41, ",")
        sub各項目定義変換処理(strData, 41)

        strData = Split(mXml画面定義.Xml仕入42, ",")
        sub各項目定義変換処理(strData, 42)

        strData = Split(mXml画面定義.Xml仕入43, ",")
        sub各項目定義変換処理(strData, 43)

        strData = Split(mXml画面定義.Xml仕入44, ",")
        sub各項目定義変換処理(strData, 44)

        strData = Split(mXml画面定義.Xml仕入45, ",")
        sub各項目定義変換処理(strData, 45)

        strData = Split(mXml画面定義.Xml仕入46, ",")
        sub各項目定義変換処理(strData, 46)

        strData = Split(mXml画面定義.Xml仕入47, ",")
        sub各項目定義変換処理(strData, 47)

        strData = Split(mXml画面定義.Xml仕入48, ",")
        sub各項目定義変換処理(strData, 48)

        strData = Split(mXml画面定義.Xml仕入49, ",")
        sub各項目定義変換処理(strData, 49)

        strData = Split(mXml画面定義.Xml仕入50, ",")
        sub各項目定義変換処理(strData, 50)

        strData = Split(mXml画面定義.Xml仕入51, ",")
        sub各項目定義変換処理(strData, 51)

        strData = Split(mXml画面定義.Xml仕入52, ",")
        sub各項目定義変換処理(strData, 52)

        strData = Split(mXml画面定義.Xml仕入53, ",")
        sub各項目定義変換処理(strData, 53)

        strData = Split(mXml画面定義.Xml仕入54, ",")
        sub各項目定義変換処理(strData, 54)

        strData = Split(mXml画面定義.Xml仕入55, ",")
        sub各項目定義変換処理(strData, 55)

        strData = Split(mXml画面定義.Xml仕入56, ",")
        sub各項目定義変換処理(strData, 56)

        '--------------------------------------------
        '帳合先
        '--------------------------------------------
        If mXml画面定義.Xml帳合先 <> Nothing Then
            ' Slots 57 onward are optional. In VB a string compared with Nothing is treated as
            ' empty, so both a missing and an empty definition skip the slot and leave it with
            ' whatever it held before.
            strData = Split(mXml画面定義.Xml帳合先, ",")
            sub各項目定義変換処理(strData, 57)
        End If

        '--------------------------------------------
        '支払日５８
        '--------------------------------------------
        If mXml画面定義.Xml支払58 <> Nothing Then
            strData = Split(mXml画面定義.Xml支払58, ",")
            sub各項目定義変換処理(strData, 58)
        End If

        '--------------------------------------------
        '支払日５９
        '--------------------------------------------
        If mXml画面定義.Xml支払59 <> Nothing Then
            strData = Split(mXml画面定義.Xml支払59, ",")
            sub各項目定義変換処理(strData, 59)
        End If

        '--------------------------------------------
        '支払日６０
        '--------------------------------------------
        If mXml画面定義.Xml支払60 <> Nothing Then
            strData = Split(mXml画面定義.Xml支払60, ",")
            sub各項目定義変換処理(strData, 60)
        End If

        '--------------------------------------------
        '支払日６１
        '--------------------------------------------
        If mXml画面定義.Xml支払61 <> Nothing Then
            strData = Split(mXml画面定義.Xml支払61, ",")
            sub各項目定義変換処理(strData, 61)
        End If

        '--------------------------------------------
        '支払日６２
        '--------------------------------------------
        If mXml画面定義.Xml支払62 <> Nothing Then
            strData = Split(mXml画面定義.Xml支払62, ",")
            sub各項目定義変換処理(strData, 62)
        End If

        '--------------------------------------------
        '支払日６３
        '--------------------------------------------
        If mXml画面定義.Xml支払63 <> Nothing Then
            strData = Split(mXml画面定義.Xml支払63, ",")
            sub各項目定義変換処理(strData, 63)
        End If

        '--------------------------------------------
        '値引期間
        '--------------------------------------------
        If mXml画面定義.Xml値引期間64 <> Nothing Then
            strData = Split(mXml画面定義.Xml値引期間64, ",")
            sub各項目定義変換処理(strData, 64)
        End If

        '--------------------------------------------
        '値引期間
        '--------------------------------------------
        If mXml画面定義.Xml値引期間65 <> Nothing Then
            strData = Split(mXml画面定義.Xml値引期間65, ",")
            sub各項目定義変換処理(strData, 65)
        End If

        '--------------------------------------------
        '為替端数
        '--------------------------------------------
        If mXml画面定義.Xml為替端数66 <> Nothing Then
            strData = Split(mXml画面定義.Xml為替端数66, ",")
            sub各項目定義変換処理(strData, 66)
        End If

        '--------------------------------------------
        '為替少数
        '--------------------------------------------
        If mXml画面定義.Xml為替少数67 <> Nothing Then
            strData = Split(mXml画面定義.Xml為替少数67, ",")
            sub各項目定義変換処理(strData, 67)
        End If

        '--------------------------------------------
        '組合員区分
        '--------------------------------------------
        If mXml画面定義.Xml組合員73 <> Nothing Then
            ' Slots 68 to 72 are not set by this method; numbering jumps from 67 to 73.
            strData = Split(mXml画面定義.Xml組合員73, ",")
            sub各項目定義変換処理(strData, 73)
        End If

        '--------------------------------------------
        '生産者区分
        '--------------------------------------------
        If mXml画面定義.Xml生産者74 <> Nothing Then
            strData = Split(mXml画面定義.Xml生産者74, ",")
            sub各項目定義変換処理(strData, 74)
        End If

        '--------------------------------------------
        '農協期間（自）
        '--------------------------------------------
        If mXml画面定義.Xml農協S75 <> Nothing Then
            strData = Split(mXml画面定義.Xml農協S75, ",")
            sub各項目定義変換処理(strData, 75)
        End If

        '--------------------------------------------
        '農協期間（至）
        '--------------------------------------------
        If mXml画面定義.Xml農協E76 <> Nothing Then
            strData = Split(mXml画面定義.Xml農協E76, ",")
            sub各項目定義変換処理(strData, 76)
        End If

        '--------------------------------------------
        '営農形態
        '--------------------------------------------
        If mXml画面定義.Xml営農形態77 <> Nothing Then
            strData = Split(mXml画面定義.Xml営農形態77, ",")
            sub各項目定義変換処理(strData, 77)
        End If

        '--------------------------------------------
        '手数料
        '--------------------------------------------
        If mXml画面定義.Xml手数料78 <> Nothing Then
            strData = Split(mXml画面定義.Xml手数料78, ",")
            sub各項目定義変換処理(strData, 78)
        End If

        '--------------------------------------------
        '部会費
        '--------------------------------------------
        If mXml画面定義.Xml部会費79 <> Nothing Then
            strData = Split(mXml画面定義.Xml部会費79, ",")
            sub各項目定義変換処理(strData, 79)
        End If

        '--------------------------------------------
        'ラベル発行
        '--------------------------------------------
        If mXml画面定義.Xmlラベル80 <> Nothing Then
            strData = Split(mXml画面定義.Xmlラベル80, ",")
            sub各項目定義変換処理(strData, 80)
        End If

        '--------------------------------------------
        '生産地記載
        '--------------------------------------------
        If mXml画面定義.Xml生産地81 <> Nothing Then
            strData = Split(mXml画面定義.Xml生産地81, ",")
            sub各項目定義変換処理(strData, 81)
        End If

        '--------------------------------------------
        '販売商品の部門
        '--------------------------------------------
        If mXml画面定義.Xml販売部門82 <> Nothing Then
            strData = Split(mXml画面定義.Xml販売部門82, ",")
            sub各項目定義変換処理(strData, 82)
        End If

    End Sub

    '==================
    'ＸＭＬデータより
    '==================
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)

        ' Maps one split definition onto slot intI by position: part 0 is the name, parts 1 to 10
        ' are integers, and parts 11 to 13 are kept as text. Parts past index 13 are ignored.
        With mudt項目Data(intI)
            .mstrName = strData(0)
            ' CInt throws InvalidCastException on text that is not numeric, such as " " or "abc".
            ' It rounds decimals half to even, so "2.5" becomes 2 and "3.5" becomes 4.
            .mintLevel = CInt(strData(1))
            .mintTag = CInt(strData(2))
            .mintLine = CInt(strData(3))
            .mintPos1 = CInt(strData(4))
            .mintPos2 = CInt(strData(5))
            .mintPos3 = CInt(strData(6))
            .mintPos4 = CInt(strData(7))
            .mintIndex = CInt(strData(8))
            .mintTabStop = CInt(strData(9))
            ' This value overwrites the mintHome set directly for slot 0 only when intI is 0,
            ' which this form never passes.
            .mintHome = CInt(strData(10))
            .mstrNewSet = strData(11)
            .mstrMemo1 = strData(12)
            .mstrMemo2 = strData(13)
        End With

    End Sub

    '
    'Keyboard
    '
    '
    'フォーム共通変数
    '
    '
    'Interface 制御
    '
    Private Sub txt仕入先_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCD.LostFocus
        ' Records the control that is active at the moment txtCD loses focus, before any of the
        ' refocusing below.
        mconCONTROL = Me.ActiveControl

        ' When a cancel is in progress or the control already reports an error, no check is done;
        ' the cancel flag is still reset at the end.
        If mblnChk_Cancel Or txtCD.NnsErrValue Then
        ElseIf txtCD.Text = Nothing Then
            ' An empty code (Nothing or "") sends focus back to txtCD and raises the error flag,
            ' so the user cannot leave the box blank.
            txtCD.Focus()
            mblnERR_On = True
        Else
            Dim blnFound As Boolean
            Dim intSIIRE As Integer

            ' CInt throws if the text is not numeric. For example, "00123" becomes 123.
            intSIIRE = CInt(txtCD.Text)

            ' Resizes the shared lookup array to a single element, discarding previous entries, so
            ' fnc仕入先_get sees only this company and code pair.
            ReDim gobjSiire.mudtSIIRE(0)

            With gobjSiire.mudtSIIRE(0)
                .mintKAISYA = gintIni会社
                .mintCD = intSIIRE
            End With
            ' The return value decides the branch: True means the supplier exists for gintIni会社
            ' and the code.
            blnFound = gobjSiire.fnc仕入先_get()
            If blnFound Then
                '(存在)
                sub判定_Get(intSIIRE)
            Else
                ' A code that is not found is handed to sub判定_Noget with the same numeric value.
                sub判定_Noget(intSIIRE)
            End If
        End If

        ' Reset on every path, so a cancel suppresses the check for only one LostFocus.
        mblnChk_Cancel = False

    End Sub

    ''' <summary>
    ''' Handles a supplier code that already exists. It either rejects the code or loads the record
    ''' and switches the screen into editing.
    ''' </summary>
    Private Sub sub判定_Get(ByVal intSIIRE As Integer)

        ' Only the フリー, 変更 and 削除 modes may open an existing supplier. Any other mode rejects the
        ' code as a duplicate, clears the box and keeps focus there.
        If Not (mint処理区分 = フリー Or mint処理区分 = 変更 Or mint処理区分 = 削除) Then

            lbl2CD.Text = intSIIRE & " は登録済みです。"
            MsgBox("すでに仕入先登録済みです。", MsgBoxStyle.OkOnly, "注意")
            mblnERR_On = True
            txtCD.Text = ""
            txtCD.Focus()

            Exit Sub
        End If

        ' The tab pages are enabled before the record is shown so that sub仕入先内容表示 can fill their
        ' controls.
        Tab仕入.Enabled = True

        '仕入先内容を画面に表示します
        sub仕入先内容表示()
        lbl2CD.Text = ""
        ' Opening a record in フリー mode turns it into 変更. 変更 and 削除 are kept as they are.
        If mint処理区分 = フリー Then
            mint処理区分 = 変更
        End If
        ' Called after the mode change so the screen settings follow the final mode.
        sub処理区分画面設定()
        'Function表示
        Fkey(F中止) = True
        ' Once a record is open, only 中止, 変更, 削除 and 実行 are offered. The keys below are switched
        ' off so that no other action, such as a new entry or a search, can start while a record
        ' is open.
        Fkey(F変更) = True
        Fkey(F削除) = True
        Fkey(F実行) = True

        Fkey(F終了) = False
        Fkey(Fフリー) = False
        Fkey(F新規) = False
        Fkey(F出力) = False
        Fkey(F検索) = False
        Fkey(F担当) = False
        Fkey(F設定) = False

        ' The Fkey flags take effect only through this call, so it must run after all of them are
        ' set.
        subFkey_Function()

        ' Clears any error left by an earlier rejected code so later handlers do not treat the
        ' form as in error.
        mblnERR_On = False

        txtNM.Focus()
        ' Focus is moved to txtNM first, so txtCD is no longer the focused control when it is
        ' disabled. This locks the key for as long as the record is open.
        txtCD.Enabled = False

        ' Clears the message text before calling cntsubFP_Disp with 5.
        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)

        ' Keeps the accepted code in the form field mintSIIRE, so later steps can refer to the
        ' open supplier without reading the disabled box.
        mintSIIRE = intSIIRE
        txtNM.Focus()
        ' Selects the name text so that typing replaces it rather than adding to it.
        txtNM.SelectAll()

    End Sub
End Class
