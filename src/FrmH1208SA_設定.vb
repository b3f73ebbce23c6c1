' Shows the settings screen for supplier master maintenance: on first display it sets up the
' header and the function-key panel, enabling F1 (end), F3 (cancel) and F12 (run), and then asks
' for a password, closing the form if the entered value does not match gintIniSuperPassWord.
' Physical F1–F12 presses are turned into key numbers and handed to CntFP, and clicks or presses
' reported back through CntFP's cntFkey_Down event are handled here, where only F1 does anything.
Option Strict Off
Option Explicit On


Public Class FrmH1208SA_設定
#Region "   Fキー定数＆変数定義"
    ''' <summary>
    ''' Key numbers used as indexes into CntFP's per-key arrays and matched against the number
    ''' cntFkey_Down passes back, so F1 is 1, F3 is 3 and F12 is 12.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12

    ''' <summary>
    ''' Holds the enabled flag of each key number 1 to 24, copied from CntFP once the keys are
    ''' configured; element 0 is not filled.
    ''' </summary>
    Dim Fkey(24) As Boolean
#End Region

#Region "   初期処理＆終了処理"

    'フォームイベント処理（Frm_Shown）
    '   【機能】フォームの初期化処理を行う
    Private Sub Frm_設定_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        'ヘッダー項目の初期化処理
        CntHP.mcntHP_Init()
        'Ｆキー項目の初期化処理
        CntFP.mcntFP_Init()

        'ヘッダー項目のコメントの定義
        CntHP.mcntHP_NAME(0) = "仕入マスター メンテナンス　設定"

        'ヘッダー項目の再表示
        CntHP.mcntHP_Disp()

        'Ｆキー項目の表示
        CntFP.mcntFPintF_FUNC(0) = True

        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black

        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        ' This copy must run after every key has been configured above, otherwise Fkey would hold
        ' the flags from before the setup.
        Dim intKey As Integer
        For intKey = 1 To 24
            Fkey(intKey) = CntFP.mcntFPintF_FUNC(intKey)
        Next intKey

        'Ｆキーの再表示
        CntFP.cntsubFP_Disp(1)

        '起動処理開始
        sub処理開始()

    End Sub    'Frm_設定_Shown

    'フォームイベント処理（Frm_設定_KeyDown）
    '   【機能】キイイベントの発生（キーを押した時）したときに発生する
    Private Sub Frm_設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Keys.F1 to Keys.F12 are consecutive codes, so subtracting Keys.F1 - 1 yields the key
        ' number, e.g. F3 gives 3 and F12 gives 12; keys from F13 up are not passed on.
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            CntFP.cntFkey_Down_Chk(e.KeyCode - (Keys.F1 - 1))
        End If
    End Sub

    Private Sub Frm_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
    End Sub

#End Region

#Region "   Ｆキーイベント処理"

    'コントロールイベント処理（CntFP_cntFkey_Down）
    '   【機能】キーの表示のクリックイベント
    '   【備考】
    '   Fキー類のクリックイベント
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        ' F1 closes the form; the F3 and F12 cases are empty, so those keys are accepted but
        ' change nothing.
        Select Case e
            Case F終了
                Call Me.Close()
            Case F中止
            Case F実行
        End Select

    End Sub


#End Region

#Region "   データ入力中処理"
    Private Sub sub処理開始()
        ' The dialog is modal, so the check below runs only after it closes; any value other than
        ' gintIniSuperPassWord, including a cancelled entry, shows a message and closes this form.
        gobjPassWord.ShowDialog()

        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。")
            Call Me.Close()
        End If

    End Sub
#End Region

End Class
