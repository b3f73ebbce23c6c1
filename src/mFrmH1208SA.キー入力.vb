' Runs the data-entry screen of a master-maintenance form. On first display it puts each
' NnsTextBox and label into arrays by index, attaches shared Leave, GotFocus and MouseClick
' handlers, and fills the header and function-key panels. It then sets the mode, loads the screen
' definition and initialises the screen, in that order. The field handlers read the control's Tag
' as an index into mudt項目Data, whose mintTag gives the item number used to index cntTextBox.
' Shared flags such as mbln中止, mblnMsgErrFlag and mintLastControl pass state between the field
' handlers and the function-key dispatch.
Option Strict Off
Option Explicit On

Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

#Region "画面コントロール定義"
    ''' <summary>
    ''' Runs once when the form is first shown, so every control already exists when it is stored in
    ''' the arrays. The array index is the item number that the Leave handler and the output dialog
    ''' use, which is why slots 68 to 72 are left empty.
    ''' </summary>
    Private Sub Frm_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        '------------------------------------------------------------------------------------------
        '   コントロール配列 登録
        '------------------------------------------------------------------------------------------
        cntTextBox(2) = txtCD
        cntTextBox(3) = txtNM
        cntTextBox(4) = txtKANA
        cntTextBox(5) = txtSI5
        cntTextBox(6) = txtSI6
        cntTextBox(7) = txtSI7
        cntTextBox(8) = txtSI8
        cntTextBox(9) = txtSI9
        cntTextBox(10) = txtSI10
        cntTextBox(11) = txtSI11
        cntTextBox(12) = txtSI12
        cntTextBox(13) = txtSI13
        cntTextBox(14) = txtSI14
        cntTextBox(15) = txtSI15
        cntTextBox(16) = txtSI16
        cntTextBox(17) = txtSI17
        cntTextBox(18) = txtSI18
        cntTextBox(19) = txtSI19
        cntTextBox(20) = txtSI20
        cntTextBox(21) = txtSI21
        cntTextBox(22) = txtSI22
        cntTextBox(23) = txtSI23
        cntTextBox(24) = txtSI24
        cntTextBox(25) = txtSI25
        cntTextBox(26) = txtSI26
        cntTextBox(27) = txtSI27
        cntTextBox(28) = txtSI28
        cntTextBox(29) = txtSI29
        cntTextBox(30) = txtSI30
        cntTextBox(31) = txtSI31
        cntTextBox(32) = txtSI32
        cntTextBox(33) = txtSI33
        cntTextBox(34) = txtSI34
        cntTextBox(35) = txtSI35
        cntTextBox(36) = txtSI36
        cntTextBox(37) = txtSI37
        cntTextBox(38) = txtSI38
        cntTextBox(39) = txtSI39
        cntTextBox(40) = txtSI40
        cntTextBox(41) = txtSI41
        cntTextBox(42) = txtSI42
        cntTextBox(43) = txtSI43
        cntTextBox(44) = txtSI44
        cntTextBox(45) = txtSI45
        cntTextBox(46) = txtSI46
        cntTextBox(47) = txtSI47
        cntTextBox(48) = txtSI48
        cntTextBox(49) = txtSI49
        cntTextBox(50) = txtSI50
        cntTextBox(51) = txtSI51
        cntTextBox(52) = txtSI52
        cntTextBox(53) = txtSI53
        cntTextBox(54) = txtSI54
        cntTextBox(55) = txtSI55
        cntTextBox(56) = txtSI56
        cntTextBox(57) = txtCYOUAICD
        cntTextBox(58) = txtSI58
        cntTextBox(59) = txtSI59
        cntTextBox(60) = txtSI60
        cntTextBox(61) = txtSI61
        cntTextBox(62) = txtSI62
        cntTextBox(63) = txtSI63
        cntTextBox(64) = txtSI64
        cntTextBox(65) = txtSI65
        cntTextBox(66) = txtSI66
        cntTextBox(67) = txtSI67
        cntTextBox(73) = txtSI73
        cntTextBox(74) = txtSI74
        cntTextBox(75) = txtSI75
        cntTextBox(76) = txtSI76
        cntTextBox(77) = txtSI77
        cntTextBox(78) = txtSI78
        cntTextBox(79) = txtSI79
        cntTextBox(80) = txtSI80
        cntTextBox(81) = txtSANCHICD
        cntTextBox(82) = txtUbumonCD


        cntlbl(2) = lblCD
        cntlbl(3) = lblNM
        cntlbl(4) = lblKANA
        cntlbl(5) = lblSI5
        cntlbl(6) = lblSI6
        cntlbl(7) = lblSI7
        cntlbl(8) = lblSI8
        cntlbl(9) = lblSI9
        cntlbl(10) = lblSI10
        cntlbl(11) = lblSI11
        cntlbl(12) = lblSI12
        cntlbl(13) = lblSI13
        cntlbl(14) = lblSI14
        cntlbl(15) = lblSI15
        cntlbl(16) = Nothing
        cntlbl(17) = Nothing
        cntlbl(18) = Nothing
        cntlbl(19) = Nothing
        cntlbl(20) = Nothing
        cntlbl(21) = lblSI21
        cntlbl(22) = lblSI22
        cntlbl(23) = lblSI23
        cntlbl(24) = lblSI24
        cntlbl(25) = Nothing
        cntlbl(26) = lblSI26
        cntlbl(27) = Nothing
        cntlbl(28) = lblSI28
        cntlbl(29) = lblSI29
        cntlbl(30) = lblSI30
        cntlbl(31) = lblSI31
        cntlbl(32) = lblSI32
        cntlbl(33) = lblSI33
        cntlbl(34) = lblSI34
        cntlbl(35) = lblSI35
        cntlbl(36) = lblSI36
        cntlbl(37) = lblSI37
        cntlbl(38) = lblSI38
        cntlbl(39) = lblSI39
        cntlbl(40) = lblSI40
        cntlbl(41) = lblSI41
        cntlbl(42) = lblSI42
        cntlbl(43) = Nothing
        cntlbl(44) = Nothing
        cntlbl(45) = Nothing
        cntlbl(46) = Nothing
        cntlbl(47) = Nothing
        cntlbl(48) = Nothing
        cntlbl(49) = lblSI49
        cntlbl(50) = Nothing
        cntlbl(51) = Nothing
        cntlbl(52) = Nothing
        cntlbl(53) = Nothing
        cntlbl(54) = Nothing
        cntlbl(55) = Nothing
        cntlbl(56) = lblSI56
        cntlbl(57) = lblCYOUAI
        cntlbl(58) = lblSI58
        cntlbl(59) = Nothing
        cntlbl(60) = Nothing
        cntlbl(61) = Nothing
        cntlbl(62) = Nothing
        cntlbl(63) = Nothing
        cntlbl(64) = Nothing
        cntlbl(65) = Nothing
        cntlbl(66) = Nothing
        cntlbl(67) = Nothing

        cntlbl2(2) = lbl2CD
        cntlbl2(3) = Nothing
        cntlbl2(4) = Nothing
        cntlbl2(5) = Nothing
        cntlbl2(6) = Nothing
        cntlbl2(7) = Nothing
        cntlbl2(29) = lbl2SI29
        cntlbl2(14) = lbl2SI14
        cntlbl2(23) = lbl2SI23
        cntlbl2(24) = lbl2SI24
        cntlbl2(15) = lbl2SI15
        cntlbl2(35) = lbl2SI35
        cntlbl2(36) = lbl2SI36
        cntlbl2(40) = lbl2SI40
        cntlbl2(41) = lbl2SI41
        cntlbl2(66) = lbl2SI66
        cntlbl2(67) = Nothing

        cntlbl(73) = lblSI73
        cntlbl(74) = lblSI74
        cntlbl(75) = lblSI75
        cntlbl(76) = lblSI76
        cntlbl(77) = lblSI77
        cntlbl(78) = lblSI78
        cntlbl(79) = lblSI79
        cntlbl(80) = lblSI80
        cntlbl(81) = lblSANCHINM
        cntlbl(82) = lblUbumonNM

        ' Handlers are attached in two ranges that skip slots 68 to 72, because those slots were
        ' never assigned and AddHandler on an empty slot would throw.
        Dim a As Integer = 0
        For a = 2 To 67
            AddHandler cntTextBox(a).Leave, AddressOf subTextBox_Leave      'Leaveイベントの発生
            AddHandler cntTextBox(a).GotFocus, AddressOf subTextBox_GotFocus    'GotFocusイベントの発生
            AddHandler cntTextBox(a).MouseClick, AddressOf subTextBox_MouseClick    'MouseClickイベントの発生
        Next a

        ' This loop needs every slot from 73 up to mintMax_項目 to have been filled above.
        For a = 73 To mintMax_項目
            AddHandler cntTextBox(a).Leave, AddressOf subTextBox_Leave
            AddHandler cntTextBox(a).GotFocus, AddressOf subTextBox_GotFocus
            AddHandler cntTextBox(a).MouseClick, AddressOf subTextBox_MouseClick
        Next a
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '   ヘッダー初期処理
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        CntHP.mcntHP_Init()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '   ファンクションキー初期処理
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        CntFP.mcntFP_Init()

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '   ヘッダー設定
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        With CntHP


            '1行目
            .mcntHP_NAME(0) = "仕入先マスタ メンテナンス"               '処理名称設定
            ' Slots 0 to 2 form the first header row and slots 3 to 8 the second, as label and
            ' value pairs.
            .mcntHP_NAME(1) = gstrPGMID                             'プログラムID設定
            .mcntHP_NAME(2) = gstrVER                             'プログラムバージョン

            '2行目
            .mcntHP_NAME(3) = "店舗番号:"                               '店舗番号ラベル
            .mcntHP_NAME(4) = gintIni店舗                               '店舗コード
            .mcntHP_NAME(5) = "端末番号:"                               '端末番号ラベル
            .mcntHP_NAME(6) = gintIni端末                               '端末コード
            .mcntHP_NAME(7) = "担当者:"                                 '担当者ラベル
            .mcntHP_NAME(8) = glngIni担当者                             '担当者コード

            'ヘッダーパネル表示
            .mcntHP_Disp()


        End With
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '   ファンクションパネル設定
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        With CntFP

            ' Slot 0 of the enable array is set on, separately from the named keys below.
            .mcntFPintF_FUNC(0) = True

            'F1
            .mcntFPintF_FUNC(F終了) = True
            .mcntFPstrL_NAME(F終了) = "F1"
            .mcntFPstrB_NAME(F終了) = "終了"
            .mcntFPcolBColor(F終了) = Color.LightCoral
            .mcntFPcolFColor(F終了) = Color.Black

            'F3
            .mcntFPintF_FUNC(F中止) = False
            .mcntFPstrL_NAME(F中止) = "F3"
            .mcntFPstrB_NAME(F中止) = "中止"
            .mcntFPcolBColor(F中止) = Color.LightPink
            .mcntFPcolFColor(F中止) = Color.Red

            'F5
            .mcntFPintF_FUNC(Fフリー) = True
            .mcntFPstrL_NAME(Fフリー) = "F5"
            .mcntFPstrB_NAME(Fフリー) = "フリー"
            .mcntFPcolBColor(Fフリー) = gcolBフリー
            .mcntFPcolFColor(Fフリー) = gcolFフリー

            'F6
            .mcntFPintF_FUNC(F新規) = True
            .mcntFPstrL_NAME(F新規) = "F6"
            .mcntFPstrB_NAME(F新規) = "新規"
            .mcntFPcolBColor(F新規) = gcolB新規
            .mcntFPcolFColor(F新規) = gcolF新規

            'F7
            .mcntFPintF_FUNC(F変更) = True
            .mcntFPstrL_NAME(F変更) = "F7"
            .mcntFPstrB_NAME(F変更) = "変更"
            .mcntFPcolBColor(F変更) = gcolB変更
            .mcntFPcolFColor(F変更) = gcolF変更

            'F8
            .mcntFPintF_FUNC(F削除) = True
            .mcntFPstrL_NAME(F削除) = "F8"
            .mcntFPstrB_NAME(F削除) = "削除"
            .mcntFPcolBColor(F削除) = gcolB削除
            .mcntFPcolFColor(F削除) = gcolF削除

            'F9
            .mcntFPintF_FUNC(F出力) = True
            .mcntFPstrL_NAME(F出力) = "F9"
            .mcntFPstrB_NAME(F出力) = "出力"
            .mcntFPcolBColor(F出力) = gcolB印字
            .mcntFPcolFColor(F出力) = gcolF印字

            'F11
            .mcntFPintF_FUNC(F検索) = False             '検索機能
            .mcntFPstrL_NAME(F検索) = "F11"
            .mcntFPstrB_NAME(F検索) = "検索"
            .mcntFPcolBColor(F検索) = Color.LightGray
            .mcntFPcolFColor(F検索) = Color.Black

            'F12
            .mcntFPintF_FUNC(F実行) = False             '実行
            .mcntFPstrL_NAME(F実行) = "F12"
            .mcntFPstrB_NAME(F実行) = "実行"
            .mcntFPcolBColor(F実行) = Color.WhiteSmoke
            .mcntFPcolFColor(F実行) = Color.DarkGreen

            'F13
            .mcntFPintF_FUNC(F担当) = True             '担当者機能
            ' This key is labelled "F1 " and the settings key "F5 ", which are the captions shown
            ' on the alternate panel that Shift brings up in Frm_KeyDown.
            .mcntFPstrL_NAME(F担当) = "F1 "
            .mcntFPstrB_NAME(F担当) = "担当者"
            .mcntFPcolBColor(F担当) = Color.LightGray
            .mcntFPcolFColor(F担当) = Color.Black

            'F17
            .mcntFPintF_FUNC(F設定) = True             '設定
            .mcntFPstrL_NAME(F設定) = "F5 "
            .mcntFPstrB_NAME(F設定) = "設定"
            .mcntFPcolBColor(F設定) = Color.LightGray
            .mcntFPcolFColor(F設定) = Color.Black

            'F20
            .mcntFPintF_FUNC(F郵便) = False
            .mcntFPstrL_NAME(F郵便) = "F8"
            .mcntFPstrB_NAME(F郵便) = "郵便登録"
            .mcntFPcolBColor(F郵便) = gcolB削除
            .mcntFPcolFColor(F郵便) = gcolF削除

        End With

        ' Fkey is the panel's own key array from here on (an array is assigned by reference, not
        ' copied); subFkey_Function hands it back to the panel and redraws it.
        Fkey = CntFP.mcntFPintF_FUNC 'ファンクションキーの状態を保存

        ' Panel 1 is the unshifted key set; Frm_KeyDown and Frm_KeyUp switch between panels 1 and
        ' 2 while Shift is held.
        CntFP.cntsubFP_Disp(1)                       'ファンクションパネル表示
        ' カーソルは最初は重要項目へ
        mconCONTROL = txtSI55
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' ***  初期処理
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        mint処理区分 = フリー            '処理区分:照会

        'ユーザー別処理:■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
        sub処理区分画面設定()     '処理区分
        '''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Xml_画面定義ロード
        '''''''''''''''''''''''''''''''''''''''''''''''''''''
        subXml_画面定義_Read()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 画面初期化
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        sub画面初期化()
        mblnChk_Cancel = False

        ' The operator prompt is repeated while the header's operator slot is zero or negative, so
        ' the screen cannot be used without an operator code.
        subTANTO_Get(False)         '担当者
        CntHP.mcntHP_NAME(8) = glngIni担当者
        Do While CLng(CntHP.mcntHP_NAME(8)) <= 0
            subTANTO_Get(False)         '担当者
        Loop

        'その他名称取得SQL
        Dim sclsSNAME As New clsSNAME.mclsSNAME
        '-- （２）本部指定品揃コード
        sclsSNAME.mcnnMate = gobjCommDB.mcnnMate
        sclsSNAME.mobjcommDB = gobjCommDB
        ' The lookup key is company, main code 999 and sub code 271; the result's VALUE2 decides
        ' whether an extra label is shown.
        With sclsSNAME.mudtSNAME(0)
            .mintKAISYA = gintIni会社
            .mintMAIN = 999
            .mlngSUB = 271          '本部指定品揃コード
        End With
        ' VB's And evaluates both sides, so mdecVALUE2 is converted even when fncその他名_get returns
        ' False.
        If sclsSNAME.fncその他名_get = True And CInt(sclsSNAME.mudtSNAME(0).mdecVALUE2) = 1 Then
            ' The extra label is placed over lbl2SI36, 15 pixels lower, so it appears directly
            ' beneath it.
            lbl2SI36_石丸.Left = lbl2SI36.Left
            lbl2SI36_石丸.Top = lbl2SI36.Top + 15
            lbl2SI36_石丸.Visible = True
        End If

        ' The header is redrawn after the operator prompt so that it shows the operator code
        ' chosen.
        CntHP.mcntHP_Disp()

        ' 初期フォーカス セット
        txtCD.Focus()
        txtCD.Enabled = True
    End Sub
    ''' <summary>
    ''' Fkeyの状態をもとに戻す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subFkey_Function()
        ' Fkey and the panel's array are the same object, so any change made through Fkey, such as
        ' switching off the postal key, takes effect here.
        CntFP.mcntFPintF_FUNC = Fkey 'ファンクションキーの状態をもとにもどす
        CntFP.cntsubFP_Disp(1)                       'ファンクションパネル表示
    End Sub
    ''' <summary>
    ''' Shows the memo for the focused field; the sender's Tag must be a valid index into
    ''' mudt項目Data.
    ''' </summary>
    Private Sub subTextBox_GotFocus(sender As Object, e As EventArgs)
        '------------------------------------------------------------------------------------------
        '       機能:     フォーカスを得た項目のメモを表示
        '------------------------------------------------------------------------------------------

        Dim intTBTag As Integer
        With CType(sender, NnsTextBox.NnsTextBox)
            ' With Option Strict Off, the object Tag is converted implicitly to Integer here.
            intTBTag = .Tag
        End With

        lblMemo1.Text = mudt項目Data(intTBTag).mstrMemo1
    End Sub
    ''' <summary>
    ''' Raised when a panel key is pressed or released with the mouse; e is True on press and False
    ''' on release.
    ''' </summary>
    Private Sub CntFP_cntFkey_Mouse(e As Boolean, intI As Integer) Handles CntFP.cntFkey_Mouse
        Dim sctl As Control
        Dim intTBTag As Integer

        sctl = Me.ActiveControl

        ' If no control is active there is nothing to read a Tag from, so the handler returns.
        If IsNothing(sctl) Then Exit Sub
        With sctl
            intTBTag = .Tag
        End With
        ' On release, the cancel and button-held flags are cleared for the next press.
        If e = False Then
            '-- マウスUP
            mblnChk_Cancel = False
            mblnFButton_On = False
        Else
            '-- マウスdown
            Select Case intI

                ' Pressing the cancel key sets mbln中止 before the click completes, so the Leave
                ' check that runs as focus leaves the field sees the flag and skips its range
                ' check.
                Case F終了, F中止, F担当

                    If intI = F中止 Then
                        '-- 中止ボタン
                        mbln中止 = True
                    End If
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Shared Leave handler for every registered field: it fills blanks, validates, formats,
    ''' records the field, and moves to the execute key after the final field.
    ''' </summary>
    Private Sub subTextBox_Leave(sender As Object, e As System.EventArgs)

        Dim sNnsTxt As NnsTextBox.NnsTextBox
        Dim intTBTag As Integer
        Dim intTBIndex As Integer
        Dim intNo As Integer
        mconCONTROL = Me.ActiveControl
        sNnsTxt = CType(sender, NnsTextBox.NnsTextBox)
        With sNnsTxt
            intTBTag = .Tag
        End With
        ' The Tag indexes mudt項目Data, and its mintTag gives the item number, which is also the
        ' index into cntTextBox.
        intNo = mudt項目Data(intTBTag).mintTag      '項目№取得

        '入力制限
        sub入力制限(sNnsTxt, intNo)
        '入力form
        sub入力form(sNnsTxt, intNo)

        ' mintLastControl is the field that F実行 and subResetErr act on later.
        mintLastControl = intNo

        ' When the field's TabIndex equals gintLastNns, NnsNextFocus is turned off so focus goes
        ' to the execute key instead of the next field. It is turned back on afterwards for the
        ' next pass.
        intTBIndex = sNnsTxt.TabIndex
        Select Case gintLastNns
            Case intTBIndex
                cntTextBox(intNo).NnsNextFocus = False
                subFocus実行()
                cntTextBox(intNo).NnsNextFocus = True
        End Select
    End Sub
    ''' <summary>
    ''' Fills a blank field with a default, then range-checks the day-type items 15 to 20 unless a
    ''' cancel is under way.
    ''' </summary>
    Private Sub sub入力制限(NnsTxt As NnsTextBox.NnsTextBox, intNo As Integer)

        ' Items in the first list get a single space and all other items get "0", so later numeric
        ' conversions and formatting never receive an empty string.
        If Trim(NnsTxt.Text) = "" Then
            Select Case intNo
                Case 3, 4, 5, 7, 8, 9, 10, 11, 25, 27, 31, 32
                    NnsTxt.Text = " "
                Case Else
                    NnsTxt.Text = "0"
            End Select
        End If

        ' The cancel flag is consumed here: it is reset and validation is skipped for this one
        ' Leave.
        If mbln中止 = True Then mbln中止 = False : Exit Sub
        Select Case intNo
            Case 15, 16, 17, 18, 19, 20
                ' Any value below 32, or exactly 99, passes. For example "45" fails and "99"
                ' passes, and a blanked field that was filled with "0" also passes.
                If CInt(NnsTxt.Text) < 32 Or CInt(NnsTxt.Text) = 99 Then
                    mblnMsgErrFlag = False
                Else
                    MsgBox(" 入力は 1-31,と　99　です。")
                    mblnMsgErrFlag = True
                    cntTextBox(intNo).Focus()
                    ' On failure, focus returns to the field, mblnMsgErrFlag stops F実行 from
                    ' running, and NnsExitCheck is turned off on that box.
                    cntTextBox(intNo).NnsExitCheck = False
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Formats five numeric items after they are left; it works on the named text boxes rather than
    ''' the NnsTxt argument.
    ''' </summary>
    Private Sub sub入力form(NnsTxt As NnsTextBox.NnsTextBox, intNo As Integer)
        Select Case intNo
            Case 13
                If txtSI13.Text = "" Then
                    txtSI13.Text = "0"
                End If
                ' "#0.#0" always gives two decimals: 1.5 becomes "1.50" and 0 becomes "0.00".
                txtSI13.Text = Format(CDec(txtSI13.Text), "#0.#0")
            Case 26
                If txtSI26.Text = "" Then
                    txtSI26.Text = "0"
                End If
                ' Pads to five digits, so 42 becomes "00042"; item 28 below is handled the same
                ' way.
                txtSI26.Text = Format(CInt(txtSI26.Text), "00000")

            Case 28
                If txtSI28.Text = "" Then
                    txtSI28.Text = "0"
                End If
                txtSI28.Text = Format(CInt(txtSI28.Text), "00000")
            Case 30
                If txtSI30.Text = "" Then
                    txtSI30.Text = "0"
                End If
                ' Converts with CLng and pads to ten digits, because a ten-digit value can exceed
                ' the Integer range.
                txtSI30.Text = Format(CLng(txtSI30.Text), "0000000000")
            Case 38
                If txtSI38.Text = "" Then
                    txtSI38.Text = "0"
                End If
                ' Adds thousands separators and two decimals, so 1234.5 becomes "1,234.50".
                txtSI38.Text = Format(CDec(txtSI38.Text), "#,##0.#0")
        End Select
        ' Repaints the form so the reformatted text appears at once.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Moves focus to the execute key on the function panel; it is called after the final field is
    ''' left.
    ''' </summary>
    Private Sub subFocus実行()
        '処理区分フォーカス移動
        CntFP.cntsubFP_Focus(F実行)

    End Sub
    Private Sub sub画面項目セット処理()

        subTextProp()

    End Sub
    ''' <summary>
    ''' キーダウン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim intTag As Integer
        ' Shift swaps to panel 2. F1 to F24 are turned into key numbers 1 to 24 by subtracting
        ' Keys.F1 minus 1; for example F5 (116) minus 111 gives 5.
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(2)
        ElseIf e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24 Then
            '当画面で処理を追加する時はこれをコピーしたところにロジックを追加してください
            CntFP.cntFkey_Down_Chk(e.KeyCode - (Keys.F1 - 1))
        ElseIf e.KeyCode = Keys.Home Then   'Home キー
            '------------------------------------------------------------------------------------------
            intTag = Me.ActiveControl.Tag
            ' Home opens the lookup for the active field only when that field's mintHome is
            ' positive.
            If mudt項目Data(intTag).mintHome > 0 Then
                subHome_Key_Down(intTag)
            End If
        ElseIf e.KeyCode = Keys.Up Then     '↑ キー
            ' Moving up out of txtCD sets mblnChk_Cancel before focus moves back, with tab order
            ' wrapping round.
            If Me.ActiveControl.Name = "txtCD" Then
                mblnChk_Cancel = True
            End If
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        ElseIf e.KeyCode = Keys.Down Then   '↓ キー
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        ElseIf e.KeyCode = Keys.PageUp Then  'PgUP
            ' If txtCD is disabled, PageUp moves to the first tab stop after it instead.
            If txtCD.Enabled = True Then
                txtCD.Focus()
            Else
                Me.SelectNextControl(txtCD, True, True, True, True)
            End If
        ElseIf e.KeyCode = Keys.PageDown Then   'PgDown
            ' Going backwards from txtCD with wrap on moves to the last tab stop on the form.
            Me.SelectNextControl(txtCD, False, True, True, True)
        End If

    End Sub
    ''' <summary>
    ''' Releasing Shift brings back the unshifted panel.
    ''' </summary>
    Private Sub Frm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.ShiftKey Then
            CntFP.cntsubFP_Disp(1)
        End If

    End Sub
    ''' <summary>
    ''' ファンクションキークリック処理
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CntFP_cntFkey_Down(e As Integer) Handles CntFP.cntFkey_Down

        ' Dispatches a function key, identified by its panel key number, to close, cancel, mode
        ' change, output, search, execute, operator, settings or postal registration.
        If e = F終了 Then
            '終了
            subResetErr()
            Me.Close()
        ElseIf e = F中止 Then
            '中止
            mbln中止 = True
            ' Cancel sets mbln中止, clears the error state of the last field and reinitialises the
            ' screen.
            subResetErr()
            sub画面初期化()
        ElseIf e = Fフリー Then
            '照会：処理区分
            mint処理区分 = フリー
            sub処理区分画面設定()
        ElseIf e = F新規 Then
            '新規：処理区分
            mint処理区分 = 新規
            sub処理区分画面設定()
        ElseIf e = F変更 Then
            '変更：処理区分
            mint処理区分 = 変更
            sub処理区分画面設定()
        ElseIf e = F削除 Then
            '削除
            mint処理区分 = 削除
            sub処理区分画面設定()
        ElseIf e = F出力 Then
            '出力
            subOUT()
        ElseIf e = F検索 Then
            '検索；F11キーのみ
            subHome_Key_Down(2)
        ElseIf e = F実行 Then
            ' Execution runs only when no field is in error: a shared NnsTextBox error moves focus
            ' on from the active control, and a failed range check moves on from the last field
            ' left.
            If NnsTextBox.NnsTextBox.NnsErrValueSh = True Then
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            ElseIf mblnMsgErrFlag = True Then
                Me.SelectNextControl(cntTextBox(mintLastControl), True, True, True, True)
            Else
                sub実行処理()
            End If
        ElseIf e = F担当 Then
            mblnChk_Cancel = True
            ' The operator key calls subHome_Key_Down with index 0, while the search key passes 2,
            ' the item number of txtCD.
            subHome_Key_Down(0)
        ElseIf e = F設定 Then
            ' The settings form is modal and disposed of when it closes, and the panel is then
            ' redrawn.
            Dim frm設定 As New FrmH1208SA_設定
            frm設定.ShowDialog()
            frm設定.Dispose()
            frm設定 = Nothing
            CntFP.cntsubFP_Disp(1)
        ElseIf e = F郵便 Then
            ' After postal-code registration, the postal key is turned off again and the panel
            ' state is restored through subFkey_Function.
            Sub郵便番号新規()
            ' The postal-code key is turned off before subFkey_Function redraws the panel.
            Fkey(F郵便) = False              'ファンクション変更（元に戻し）
            subFkey_Function()           'ファンクション変更（元に戻し）
            CntFP.cntsubFP_Disp(1)
        End If

        e = 0

    End Sub
    ''' <summary>
    ''' Opens the list-output dialog in mode 1 for master 8 and the current company, with items 1 to
    ''' 67 and 73 to mintMax_項目 marked enabled.
    ''' </summary>
    Private Sub subOUT()


        Dim frmフリー画面出力 As New frmSIIRE_Out.mFrmSIIRE_OUT

        Dim intI As Integer
        ' ユーザーリストファイル初期処理
        With frmフリー画面出力
            .mintInMode = 1             ' モード(1:フリー画面リストの出力)
            .mintInMaster = 8           'マスター№
            .mintInKaisya = gintIni会社     '全社段組みとする場合は、引数に0を指定する
            ' mblnChk_Cancel is set before the modal dialog opens.
            mblnChk_Cancel = True
            ' The 68 to 72 gap matches the unregistered slots in Frm_Shown.
            For intI = 1 To 67        '項目
                .mblnIn有効(intI) = True
            Next
            For intI = 73 To mintMax_項目        '項目
                .mblnIn有効(intI) = True
            Next
            .mbln有効A = mbln有効       '画面の有効条件
            .mudtItemNM = mudtItemNM    '[項目名Data定義]

            ' フリー画面を表示する
            .ShowDialog()
            ' The With block keeps its own reference to the dialog, so the lines below still reach
            ' it after the variable is set to Nothing.
            frmフリー画面出力 = Nothing
            .mintInMode = 0
            .Dispose()
        End With

    End Sub

    ''' <summary>
    ''' エラー関連リセット処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subResetErr()
        ' When no field has been left yet, mintLastControl is 0 and there is no error state to
        ' clear.
        If mintLastControl = 0 Then Exit Sub
        ' Turns off NnsExitCheck on the last field left, then clears mblnERR_On if it is set.
        If cntTextBox(mintLastControl).NnsExitCheck = True Then cntTextBox(mintLastControl).NnsExitCheck = False

        If mblnERR_On = True Then mblnERR_On = False : Exit Sub
    End Sub



#End Region

End Class
