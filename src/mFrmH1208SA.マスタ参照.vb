' Drives the lookups for this supplier maintenance form, started by the Home key or by leaving
' certain input fields. Each lookup sets company and code on a shared global object, calls its
' check method and copies the returned name into a label or text box. Search dialogs get their
' conditions filled in first, and the chosen code is written back to the form afterwards. The flag
' mblnChk_Cancel is set True before a search dialog opens, so the focus-loss handlers skip their
' checks, and those handlers and subTANTO_Get reset it to False. A screen-definition XML file is
' read with Shift_JIS and converted into the item table.
Imports Microsoft.Win32
Imports System
Imports System.IO
Imports System.Text
Imports System.Xml.Serialization


'************************************************************
'機能：仕入先メンテナンス
'
'履歴：20120309　①特別処理
'************************************************************
Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

#Region "変数定義"

    '****************************************
    '　XMLからデータを取得
    '****************************************

#End Region

#Region "Ｆｋｅｙ用変数"

#End Region

#Region "Ｆ押した時の行き先設定"

#End Region

    '************************************************************
    '機能:ＨＯＭＥキーが押された時の検索
    '
    '引数:Home押された場所
    '　　 項目No()
    '
    '********************************************
    Private Sub subHome_Key_Down(ByVal intTag As Integer)

        Dim intMaster As Integer

        ' The item table entry for the control's tag gives the master number to search, and every
        ' later branch depends on it.
        intMaster = mudt項目Data(intTag).mintHome

        'ハードコントロールから検索に飛ぶときにコントロールの項目で飛び先を設定する
        If intMaster = 8 And gintIni検索 = 1 Then
            ' When master 8 is searched and gintIni検索 is 1, a separate supplier search form is
            ' created instead of reusing gFrmMs_Get.
            Dim frmWk_GETSpecial As New frmSIIRE_Out.mFrmSIIRE_OUT
            With frmWk_GETSpecial
                .mblnInCond1_Flag = True
                .mstrInCond1_Name = "仕入先:"
                .mintInMode = 0
                .mintInMaster = intMaster
                .mintInKaisya = gintIni会社

                ' Set before ShowDialog so that LostFocus handlers fired while the dialog takes
                ' focus do nothing; Tbox_LostFocus tests this flag first.
                mblnChk_Cancel = True

                .mblnIn有効 = Me.mbln有効
                .mbln有効A = Me.mbln有効
                .mbln選択 = True
                .ShowDialog()

                ' Clearing the variable does not end the With block, which captured the form
                ' reference once, so the following reads and Dispose still reach the same form.
                frmWk_GETSpecial = Nothing

                .mbln選択 = False

                If .mblnOutFlag Then
                    Me.txtCD.Text = .mlngOutCD

                    'エンター代わり
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
                ' This form was created with New here, so it is disposed; the shared gFrmMs_Get in
                ' the other branch is reused and never disposed.
                .Dispose()

            End With

        Else

            ' The global search form keeps its settings between calls, so both conditions are
            ' reset every time before the master-specific ones are applied.
            With gFrmMs_Get

                .mblnInCond1_Flag = False
                .mstrInCond1_Name = ""

                .mlngInCond1_From = 0
                .mlngInCond1_To = 0

                .mblnInCond2_Flag = False
                .mstrInCond2_Name = ""

                .mlngInCond2_From = 0
                .mlngInCond2_To = 0

                '項目テーブルの３番目にマスターナンバーあり
                .mintInMaster = intMaster
                .mintInKaisya = gintIni会社

                mblnChk_Cancel = True

                '選択時に値を表示

                If .mintInMaster = 24 Then
                    ' For postal codes, condition 1 spans 0 to 9999999, which covers every
                    ' seven-digit code.
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "郵便番号:"

                    .mlngInCond1_From = 0
                    .mlngInCond1_To = 9999999

                End If

                ' 1356 is not searched as is. It is mapped to master 13 (words), category 56,
                ' the same category SubSanchi_NM_Get checks. The Select Case below still tests
                ' intMaster, so the result is handled as 1356.
                If intMaster = 1356 Then
                    .mintInMaster = 13      '担当者にワード
                    .mintInMasterSub = 56   'ワードの区分けコード
                    .mblnInCond1_Flag = False
                    .mstrInCond1_Name = ""

                    .mlngInCond1_From = 56
                    .mlngInCond1_To = 56

                End If
                '条件1 or 2あり？
                If .mblnInCond1_Flag Then

                    ' Height grows so the condition rows fit: 500 with condition 1, 525 when
                    ' condition 2 is also set; the 1356 case clears condition 1 and keeps the
                    ' default height.
                    .Height = 500

                    '条件2があると条件1よりさらに大きく
                    If .mblnInCond2_Flag Then
                        .Height = 525
                    End If

                End If

                ' Modal: the selection results mblnOutFlag, mlngOutCD and the name fields are read
                ' only after the dialog closes.
                gFrmMs_Get.ShowDialog()

                If .mblnOutFlag Then

                    Select Case intMaster
                        Case 14  '担当者
                            ' The chosen person code is stored in header slot 8, where
                            ' subTANTO_Get reads it back.
                            CntHP.mcntHP_NAME(8) = Format(.mlngOutCD, "0")

                            ' Cleared before subTANTO_Get because that routine skips all checking
                            ' while the flag is True.
                            mblnChk_Cancel = False

                            subTANTO_Get(True)
                            subFkey_Function()
                            subTextProp()

                            txtCD.Focus()

                        Case 8  '取引先
                            Me.txtCD.Text = .mlngOutCD

                            'エンター代わり
                            SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case 24  '郵便番号

                            ' Code and both address parts come straight from the search result, so
                            ' sub住所_Get is not called for this path.
                            Me.txtSI6.Text = .mlngOutCD
                            Me.txtSI7.Text = Trim(.mstrOutNM)
                            Me.txtSI8.Text = Trim(.mstrOutNM2)


                        Case 81
                            Me.txtCYOUAICD.Text = .mlngOutCD

                            'エンター代わり
                            SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case 1356  '標準生産地

                            ' The name label is refreshed by SubSanchi_NM_Get, using category 56
                            ' as in the search above.
                            txtSANCHICD.Text = .mlngOutCD
                            SubSanchi_NM_Get()

                            'エンター代わり
                            SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case 5  '担当販売部門

                            Me.txtUbumonCD.Text = .mlngOutCD
                            SubUBumon_NM_Get()

                            'エンター代わり
                            SelectNextControl(Me.ActiveControl, True, True, True, True)

                    End Select


                Else
                    '取り消し
                    If intTag = 0 Then
                        ' subTANTO_Get calls with tag 0 after a failed check; on cancel in that
                        ' case only the function keys are refreshed.
                        subFkey_Function()
                    End If

                End If

            End With

        End If

    End Sub

    '************************************************************
    '機能:担当者Get
    '
    '
    '
    '引数:
    '
    '戻り値:
    '
    '機能説明:
    '
    '備考:
    '
    '********************************************
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)

        ' The error flag starts True and only subTANTO_OK clears it, so a skipped, failed or
        ' unregistered check leaves it on.
        mblnERR_On = True

        If Not mblnChk_Cancel Then

            Dim lngTANTO As Long
            Dim blnRtn As Boolean

            ' Header slot 8 holds the code set by the search or typed in; it is converted
            ' implicitly to Long.
            lngTANTO = CntHP.mcntHP_NAME(8)

            ' 性能向上

            With gobjTanto
                .mintKAISYA = gintIni会社
                .mlngCD = lngTANTO

                blnRtn = .fncTANTO_Check()
            End With

            If blnRtn Then
                If blnCheck Then
                    ' A stored password of 0 means none is required; otherwise the value entered
                    ' in gobjPassWord must match, e.g. stored 1234 and entered 1234 passes,
                    ' anything else shows the message.
                    If gobjTanto.mintPassWord = 0 Then
                        subTANTO_OK(lngTANTO)
                    Else
                        'グローバルクラスgobjPassWordはframe1.vb内で宣言されている
                        gobjPassWord.ShowDialog()
                        If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                            subTANTO_OK(lngTANTO)
                        Else
                            MsgBox("パスワードが違います。担当者入力できません")
                            mblnERR_On = True
                            ' A failed password reopens the person search with tag 0, and a new
                            ' choice there calls subTANTO_Get again.
                            subHome_Key_Down(0)
                        End If
                    End If
                Else
                    subTANTO_OK(lngTANTO)
                End If
            Else
                ' Slot 9 is the name display, so an unknown code shows the not-registered text
                ' there.
                CntHP.mcntHP_NAME(9) = "担当者未登録"
                mblnERR_On = True
                subHome_Key_Down(0)
            End If

        End If

        ' The header is redrawn on every path, including when the check was skipped.
        CntHP.mcntHP_Disp()

        mblnChk_Cancel = False

    End Sub

    '************************************************************
    '機能:担当者OK処理
    '
    '
    '
    '引数:
    '
    '戻り値:
    '
    '機能説明:
    '
    '備考:
    '
    '********************************************
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)

        ' Slots 8 and 9 show code and name, and the globals hold the current person and level for
        ' the rest of the program.
        CntHP.mcntHP_NAME(8) = lngTANTO
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel

        mblnERR_On = False

        ' If the code box is disabled, focus moves to the control after it instead.
        If txtCD.Enabled Then
            txtCD.Focus()
        Else
            SelectNextControl(txtCD, True, True, True, True)
        End If

        '処理は先
        sub画面項目セット処理()

    End Sub

    '************************************************************
    '機能:フォーカスアウトイベント集約
    '************************************************************
    Private Sub Tbox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtSI6.LostFocus


        Dim intVal As Integer

        ' Select Case True runs only the first true case, so a pending search cancel suppresses
        ' the postal check entirely.
        Select Case True
            Case mblnChk_Cancel      '検索ボタンからのキャンセル

            Case RTrim(txtSI6.Text).Length > 0

                ' Hyphens are removed before conversion, so "123-4567" becomes 1234567.
                intVal = CInt(Replace(Me.txtSI6.Text, "-", ""))

                ' Values below 10000 are rejected and focus returns; e.g. 1234 is refused, while
                ' 1234567 is formatted back to "123-4567".
                If intVal < 10000 Then
                    MsgBox("郵便番号は６桁以上です。", , "注意")
                    txtSI6.Focus()
                    txtSI6.SelectAll()
                Else
                    Me.txtSI6.Text = Format(intVal, "000-0000")
                    sub住所_Get()

                End If
        End Select
        ' Reset on every path so the next focus loss is checked normally.
        mblnChk_Cancel = False

    End Sub

    '************************************************************
    '機能:郵便番号から住所取得
    '戻り値:True、False
    '機能説明:
    '   
    '備考:
    '   
    '********************************************
    Private Sub sub住所_Get()

        Dim Blnret As Boolean
        Dim blnHaraiFlag As Boolean = True
        Dim strZIPCD2 As String

        ' The code is stripped of hyphens, then rewritten as the first three characters, a hyphen
        ' and the rest, e.g. "1234567" gives "123-4567".
        strZIPCD2 = txtSI6.Text.Replace("-", "")

        txtSI6.Text = strZIPCD2

        txtSI6.Text = Mid(strZIPCD2, 1, 3) + "-" + Mid(strZIPCD2, 4, 7)

        If txtSI6.Text = "" Then
            txtSI6.Text = 0
        End If

        With gobjZIPMF
            ' The postal object is sized to a single entry; the code goes into that entry and
            ' fnc郵便番号_get fills in its names.
            ReDim .mudtZIPMF(0)

            With .mudtZIPMF(0)
                .mintCD = strZIPCD2

                Blnret = gobjZIPMF.fnc郵便番号_get

                If Blnret Then
                    ' Address fields are filled only when both are empty, so text the user already
                    ' typed is kept.
                    If Trim(txtSI7.Text) = "" And Trim(txtSI8.Text) = "" Then
                        txtSI7.Text = Trim(.mstrNM1)
                        txtSI8.Text = Trim(.mstrNM2)
                    End If
                Else
                    If blnHaraiFlag Then
                        ' For an unknown code, the F郵便 function key flag is set and the function
                        ' keys are refreshed after the message.
                        MsgBox("郵便番号は未登録です。", , "エラー")

                        Fkey(F郵便) = True
                        subFkey_Function()
                    Else
                        If gobjCommDB.FncGET_MSG(124, 86) Then
                            MsgBox(gobjCommDB.mstrMsg_1 & gobjCommDB.mstrMsg_2)
                            SelectNextControl(Me.ActiveControl, False, True, True, True)
                        End If
                        txtSI7.Text = ""
                        txtSI8.Text = ""
                    End If

                End If
            End With
        End With

    End Sub

    Private Sub Txt漢字_NnsFurigana(ByVal strFurigana As String) Handles txtNM.NnsFurigana, txtSI31.NnsFurigana

        Dim struni As String
        Dim intTag As Integer


        ' The active control's tag chooses the target: 3 sends the reading to txtKANA with a
        ' 40-byte limit, 31 sends it to txtSI32.
        intTag = ActiveControl.Tag

        Select Case intTag

            Case 3  'カナ
                If strFurigana <> "" Then
                    ' Readings are appended to what is already there and then trimmed to the
                    ' limit; an empty reading clears the field.
                    Me.txtKANA.Text &= strFurigana
                    struni = Me.txtKANA.Text
                    Me.txtKANA.Text = fnc文字修正(struni, 40)
                Else
                    Me.txtKANA.Text = ""
                End If
            Case 31  '口座名義人氏名

                If strFurigana <> "" Then
                    Me.txtSI32.Text &= strFurigana
                    struni = Me.txtSI32.Text
                    ' The reading is limited to 20 bytes.
                    Me.txtSI32.Text = fnc文字修正(struni, 20)
                Else
                    Me.txtSI32.Text = ""

                End If

        End Select

    End Sub

    Private Function fnc文字修正(ByVal strWord As String, ByVal intByte As Integer) As String

        ' Text is converted to narrow characters and cut to intByte characters first, because one
        ' character may still need two Shift_JIS bytes.
        strWord = Mid(StrConv(strWord, VbStrConv.Narrow), 1, intByte)

        ' Trailing characters are dropped until the byte count fits, e.g. 20 characters that
        ' include one double-byte character (21 bytes) become 19 characters.
        Do While System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strWord) > intByte
            'byte数が調査対象バイト数以上の場合、文字を1文字削除
            strWord = Mid(strWord, 1, Len(strWord) - 1)
        Loop

        Return strWord

    End Function

    '************************************************************
    '機能:帳合先
    '戻り値:True、False
    '機能説明:
    '   
    '備考:
    '   
    '********************************************
    Private Sub txtCYOUAICD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCYOUAICD.LostFocus

        Dim intVal As Integer

        ' An empty chaining code is treated as 0.
        If Trim(Me.txtCYOUAICD.Text) = "" Then
            Me.txtCYOUAICD.Text = "0"
        End If

        intVal = Trim(Me.txtCYOUAICD.Text)

        Me.lblCYOUAINM.Text = ""

        ' Zero means the supplier itself: the code is replaced by the supplier's own code from
        ' txtCD and the label shows the self text.
        If intVal = 0 Then
            Me.txtCYOUAICD.Text = Format(Trim(Me.txtCD.Text), "0")
            Me.lblCYOUAINM.Text = " 自仕入先　"
            Exit Sub
        End If

        ' Entering the supplier's own code is also accepted without a lookup.
        If intVal = CInt(Trim(Me.txtCD.Text)) Then
            Me.lblCYOUAINM.Text = " 自仕入先　"
            Exit Sub
        End If

        '性能向上
        With gobjSiire
            .mintKAISYA = gintIni会社
            .mintCD = intVal

            ' Any other code must be registered; if not, the label stays empty and focus returns
            ' to the field.
            If .fncSIIRE帳合_Check = True Then

                Me.lblCYOUAINM.Text = .mstrSIIRE_Name

            Else
                MsgBox("この帳合先は、登録されていません。")
                Me.txtCYOUAICD.Focus()

            End If
        End With

    End Sub

    '************************************************************
    '機能:SelectedIndexChangedイベント集約
    '************************************************************
    Private Sub Tab仕入_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles Tab仕入.Selected

        Select Case Tab仕入.SelectedTab.Name
            Case "tabMain"

            Case "tabEtc"

        End Select

    End Sub

    '************************************************************
    '機能:生産地
    '戻り値:True、False
    '機能説明:
    '   
    '備考:
    '   
    '********************************************
    Private Sub txtSANCHICD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSANCHICD.LostFocus
        SubSanchi_NM_Get()
    End Sub

    '************************************************************
    '機能:名称取得
    '戻り値:True、False
    '機能説明:
    '   
    '備考:
    '   
    '********************************************
    Private Sub SubSanchi_NM_Get()

        Dim intVal As Integer

        Me.lblSANCHINM.Text = ""

        ' An empty production-area code becomes 0, which means none, and leaves the label blank.
        If Trim(Me.txtSANCHICD.Text) = "" Then
            Me.txtSANCHICD.Text = "0"
        End If

        intVal = Trim(Me.txtSANCHICD.Text)

        If intVal = 0 Then
            Me.lblSANCHINM.Text = ""
            Exit Sub
        End If

        With gobjSname
            .mintKaisya = gintIni会社
            ' Category 56 of the shared name object holds production areas, the same category the
            ' Home search uses for 1356.
            .mintMain = 56
            .mlngSub = intVal

            If .fncSname_Check Then
                Me.lblSANCHINM.Text = .mstrSname_Name
            Else
                Me.lblSANCHINM.Text = "標準生産地未登録"
            End If
        End With

    End Sub

    '************************************************************
    '機能:部門
    '戻り値:True、False
    '機能説明:
    '   
    '備考:
    '   
    '********************************************
    Private Sub txtUbumonCD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUbumonCD.LostFocus
        SubUBumon_NM_Get()
    End Sub

    '************************************************************
    '機能:名称取得
    '戻り値:True、False
    '機能説明:
    '   
    '備考:
    '   
    '********************************************
    Private Sub SubUBumon_NM_Get()

        Dim intVal As Integer

        Me.lblUbumonNM.Text = ""

        ' An empty department code becomes 0, which means none, and leaves the label blank.
        If Trim(Me.txtUbumonCD.Text) = "" Then
            Me.txtUbumonCD.Text = "0"
        End If

        intVal = Trim(Me.txtUbumonCD.Text)

        If intVal = 0 Then
            Me.lblUbumonNM.Text = ""
            Exit Sub
        End If

        With gobjBumon
            .mintKaisya = gintIni会社
            .mintCd = intVal

            ' A code not found shows the not-registered text instead of a name.
            If .fncBumon_Check Then
                Me.lblUbumonNM.Text = .mstrBumon_Name
            Else
                Me.lblUbumonNM.Text = "販売部門未登録"
            End If
        End With

    End Sub

    Private Sub subXml_画面定義_Read()

        Dim Sr As StreamReader
        Dim err As Exception

        With gobjCommDB
            ' With system type 1, the file in the system directory is preferred and the
            ' application path is used only when that file does not exist; other types always use
            ' the application path.
            If .gintSYS_TYPE = 1 Then

                mstrXml画面定義_File = .mstrSYSTEM_DIR & mstr画面定義_File
                If File.Exists(mstrXml画面定義_File) = False Then
                    mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
                End If

            Else
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
            End If

        End With

        ' The reader is opened before the Try, so only deserialization and item conversion
        ' failures reach the Catch below.
        Sr = New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)

        'XMLファイル読み込み
        Try
            mXml画面定義 = serializer.Deserialize(Sr)
            Sr.Close()

            ' The item table is built only after deserialization succeeds; on failure the reader
            ' is closed and message 90 is shown instead.
            subXml_to_項目Data()

        Catch err
            Sr.Close()

            'メッセージテーブル（90番　VERが異なっています。サポートセンターに連絡してください。）
            If gobjCommDB.FncGET_MSG(90, 90) Then
                MsgBox(gobjCommDB.mstrMsg_1)
            End If
        End Try

    End Sub

End Class
