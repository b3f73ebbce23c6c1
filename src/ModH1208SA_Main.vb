Option Strict Off
Option Explicit On

'************************************************************
'機能：仕入先マスタ メンテナンス 共通モジュール（起動・グローバル）
'************************************************************
Public Module ModH1208SA_Main

#Region "項目定義"
    ''' <summary>
    ''' Upper bound for the per-item arrays. gudtItmNM here and mbln有効 in the supplier class are
    ''' both declared with it, so each has 83 slots indexed 0 to 82, and the row constants below can
    ''' be used directly as indexes.
    ''' </summary>
    Public Const mintMax_項目 As Integer = 82

    ''' <summary>
    ''' Row numbers start at 2, so slots 0 and 1 of the item arrays have no named row. Each constant
    ''' is the index of one input item in those arrays.
    ''' </summary>
    Public Const cnst_Row_仕入先ｺｰﾄﾞ As Integer = 2
    Public Const cnst_Row_仕入先名 As Integer = 3
    Public Const cnst_Row_カナ名 As Integer = 4
    Public Const cnst_Row_代表者名 As Integer = 5
    Public Const cnst_Row_郵便番号 As Integer = 6
    Public Const cnst_Row_住所１ As Integer = 7
    Public Const cnst_Row_住所2 As Integer = 8
    Public Const cnst_Row_電話番号 As Integer = 9
    Public Const cnst_Row_FAX番号 As Integer = 10
    Public Const cnst_Row_メールアドレス As Integer = 11
    Public Const cnst_Row_地区コード As Integer = 12
    Public Const cnst_Row_原価率 As Integer = 13
    Public Const cnst_Row_総額仕入先 As Integer = 14
    Public Const cnst_Row_締日1 As Integer = 15
    Public Const cnst_Row_締日2 As Integer = 16
    Public Const cnst_Row_締日3 As Integer = 17
    Public Const cnst_Row_締日4 As Integer = 18
    Public Const cnst_Row_締日5 As Integer = 19
    Public Const cnst_Row_締日6 As Integer = 20
    Public Const cnst_Row_支払サイト遅れ月 As Integer = 21
    Public Const cnst_Row_支払サイト払い日 As Integer = 22
    Public Const cnst_Row_消費税区分 As Integer = 23
    Public Const cnst_Row_消費税計算 As Integer = 24
    Public Const cnst_Row_振込先銀行 As Integer = 25
    Public Const cnst_Row_振込先銀行コード As Integer = 26
    Public Const cnst_Row_振込先支店 As Integer = 27
    Public Const cnst_Row_振込先支店コード As Integer = 28
    Public Const cnst_Row_口座区分 As Integer = 29
    Public Const cnst_Row_口座番号 As Integer = 30
    Public Const cnst_Row_口座名義人氏名 As Integer = 31
    Public Const cnst_Row_口座名義人氏名ｶﾅ As Integer = 32
    Public Const cnst_Row_手数料3万以上 As Integer = 33
    Public Const cnst_Row_手数料3万未満 As Integer = 34
    Public Const cnst_Row_発注区分 As Integer = 35
    Public Const cnst_Row_発注方法 As Integer = 36
    Public Const cnst_Row_ＥＯＳ基本料 As Integer = 37
    Public Const cnst_Row_ＥＯＳ行処理料 As Integer = 38
    Public Const cnst_Row_発注明細書 As Integer = 39
    Public Const cnst_Row_和暦区分 As Integer = 40
    Public Const cnst_Row_自動発注 As Integer = 41
    Public Const cnst_Row_発注サイクル1 As Integer = 42
    Public Const cnst_Row_発注サイクル2 As Integer = 43
    Public Const cnst_Row_発注サイクル3 As Integer = 44
    Public Const cnst_Row_発注サイクル4 As Integer = 45
    Public Const cnst_Row_発注サイクル5 As Integer = 46
    Public Const cnst_Row_発注サイクル6 As Integer = 47
    Public Const cnst_Row_発注サイクル7 As Integer = 48
    Public Const cnst_Row_納品サイクル1 As Integer = 49
    Public Const cnst_Row_納品サイクル2 As Integer = 50
    Public Const cnst_Row_納品サイクル3 As Integer = 51
    Public Const cnst_Row_納品サイクル4 As Integer = 52
    Public Const cnst_Row_納品サイクル5 As Integer = 53
    Public Const cnst_Row_納品サイクル6 As Integer = 54
    Public Const cnst_Row_納品サイクル7 As Integer = 55
    Public Const cnst_Row_発注伝票行数 As Integer = 56
    Public Const cnst_Row_帳合先 As Integer = 57
    Public Const cnst_Row_支払予定1 As Integer = 58
    Public Const cnst_Row_支払予定2 As Integer = 59
    Public Const cnst_Row_支払予定3 As Integer = 60
    Public Const cnst_Row_支払予定4 As Integer = 61
    Public Const cnst_Row_支払予定5 As Integer = 62
    Public Const cnst_Row_支払予定6 As Integer = 63
    Public Const cnst_Row_値引期間_S As Integer = 64
    Public Const cnst_Row_値引期間_E As Integer = 65
    ''' <summary>
    ''' These two carry their row number in the name. After 67 the numbering jumps to 73, so 68 to
    ''' 72 have no constant in this module.
    ''' </summary>
    Public Const cnst_Row_為替端数66 As Integer = 66
    Public Const cnst_Row_為替少数67 As Integer = 67
    Public Const cnst_Row_組合員73 As Integer = 73
    Public Const cnst_Row_生産者74 As Integer = 74
    Public Const cnst_Row_農協S75 As Integer = 75
    Public Const cnst_Row_農協E76 As Integer = 76
    Public Const cnst_Row_営農形態77 As Integer = 77
    Public Const cnst_Row_手数料率78 As Integer = 78
    Public Const cnst_Row_部会費79 As Integer = 79
    Public Const cnst_Row_ラベル８０ As Integer = 80
    Public Const cnst_Row_標準生産地 As Integer = 81
    ''' <summary>
    ''' The last row equals mintMax_項目, which keeps every constant inside the arrays' bounds. A new
    ''' row above 82 would need that bound raised as well.
    ''' </summary>
    Public Const cnst_Row_販売部門 As Integer = 82

    ''' <summary>
    ''' Holds one display name per item row, indexed by the row constants.
    ''' </summary>
    Public gudtItmNM(mintMax_項目) As String
    Public gintLastNns As Integer
#End Region

#Region "共通オブジェクト"
    ''' <summary>
    ''' The shared objects below stay Nothing until sub共通オブジェクト作成 runs. They are then read by every
    ''' form that refers to them.
    ''' </summary>
    Public gobjCommDB As cls共通処理.mcls共通処理
    Public gobjSiire As clsSIIRE.mclsSIIRE
    Public gobjTanto As clsTANTO.mclsTANTO
    Public gobjZIPMF As clsZIPMF.mclsZIPMF
    Public gobjSname As clsSNAME.mclsSNAME
    Public gobjBumon As clsBUMON.mclsBUMON
    Public gobjTenpo As clsTENPO.mclsTENPO
    Public gFrmMs_Get As frmMASTER_GET.frmMASTER_GET
    Public gobjFrm郵便 As H1060MT.frmH1060MT
    ''' <summary>
    ''' The settings form calls ShowDialog on this instance and then reads its mintPassWord field.
    ''' The same instance and its last entered value are therefore reused on each showing.
    ''' </summary>
    Public gobjPassWord As frmPassWord
#End Region

#Region "プログラム情報・初期設定"
    ''' <summary>
    ''' Only the program id has a starting value. The other fields in this region start at their
    ''' type defaults until something assigns them.
    ''' </summary>
    Public gstrPGMID As String = "H1208SA"
    Public gstrVER As String
    Public gstrAPL_PATH As String
    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer

    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    Public glngIni担当者 As Long
    Public gintIni複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    ''' <summary>
    ''' Compared with the number entered in the password dialog when the settings form is shown; a
    ''' mismatch closes that form.
    ''' </summary>
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
#End Region

#Region "処理区分 色・名称"
    ''' <summary>
    ''' Colour pairs for each processing mode. The B colour is the background and the F colour the
    ''' text colour, in the same order as the 照会, 新規, 変更, 削除 and 印字 names below.
    ''' </summary>
    Public gcolBフリー As Color = Color.LightGray
    Public gcolFフリー As Color = Color.Black
    Public gcolB新規 As Color = Color.LightBlue
    Public gcolF新規 As Color = Color.Blue
    Public gcolB変更 As Color = Color.LightGreen
    Public gcolF変更 As Color = Color.DarkGreen
    Public gcolB削除 As Color = Color.LightPink
    Public gcolF削除 As Color = Color.Red
    Public gcolB印字 As Color = Color.LightYellow
    Public gcolF印字 As Color = Color.Brown

    Public gstrフリー処理 As String = "照会"
    Public gstr新規処理 As String = "新規"
    Public gstr変更処理 As String = "変更"
    Public gstr削除処理 As String = "削除"
    Public gstr印字処理 As String = "印字"
#End Region

    '************************************************************
    '機能:起動  共通オブジェクトを作成し、メイン画面を実行する
    '************************************************************
    Public Sub Main()
        ' Visual styles and the text-rendering default must be set before any control is created.
        ' That is why they come before the shared objects, one of which is the password form.
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        ' Runs before Application.Run so that the main form, and the forms it opens, find the
        ' shared objects already created.
        sub共通オブジェクト作成()
        ' Application.Run returns when this main form closes, which ends the program.
        Application.Run(New mFrmH1208SA)
    End Sub

    ''' <summary>
    ''' Each call replaces all ten shared objects with new instances, dropping any state held by the
    ''' previous ones.
    ''' </summary>
    Public Sub sub共通オブジェクト作成()
        gobjCommDB = New cls共通処理.mcls共通処理
        gobjSiire = New clsSIIRE.mclsSIIRE
        gobjTanto = New clsTANTO.mclsTANTO
        gobjZIPMF = New clsZIPMF.mclsZIPMF
        gobjSname = New clsSNAME.mclsSNAME
        gobjBumon = New clsBUMON.mclsBUMON
        gobjTenpo = New clsTENPO.mclsTENPO
        gFrmMs_Get = New frmMASTER_GET.frmMASTER_GET
        gobjFrm郵便 = New H1060MT.frmH1060MT
        ' A form shown with ShowDialog is hidden rather than disposed when it closes. This single
        ' instance can therefore be shown again by every settings screen.
        gobjPassWord = New frmPassWord
    End Sub

End Module
