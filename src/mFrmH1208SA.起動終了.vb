' Handles the form's start-up and shutdown. On load it styles the window, starts the shared common
' object gobjCommDB and opens the database, then hands the open connection and that object to each
' lookup helper. It then records the system date and time, copies the XML initial settings into
' globals and switches the purchase tab control to owner drawing. On close it writes the operator,
' operator level and last CSV write path back into the XML settings, ends common processing,
' closes the connection and clears every shared reference.
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so handlers with Handles clauses can bind to these boxes' events.
    ''' </summary>
    Dim WithEvents txtSI49 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI42 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI39 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI36 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI41 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI40 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI55 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI45 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI54 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI44 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI50 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI53 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI43 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI48 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI52 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI47 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI51 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI46 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI67 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI66 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI80 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI79 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI78 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI77 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI76 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI75 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI74 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSI73 As NnsTextBox.NnsTextBox
    Dim WithEvents NnsTextBox1 As NnsTextBox.NnsTextBox
    Dim WithEvents txtSANCHICD As NnsTextBox.NnsTextBox
    Dim WithEvents txtUbumonCD As NnsTextBox.NnsTextBox


    ''' <summary>
    ''' The settings are written back while gobjCommDB still exists. After the assignments below it
    ''' is Nothing.
    ''' </summary>
    Private Sub mFrmH1208SA_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        '--- CommDBを閉じる。
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        ' Format with "0" pads nothing and truncates nothing: level 3 gives "3" and 12 gives "12".
        ' Operator 42 above gives "00042".
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
        gobjCommDB.psb共通終了()

        '--- DBをCLOSE
        gobjCommDB.mcnnMate.Close()

        ' The helpers held the same connection object as gobjCommDB, so the Close above closed it
        ' for them as well.
        gobjCommDB = Nothing
        gobjTenpo = Nothing
        gobjTanto = Nothing
        gobjSiire = Nothing
        gobjZIPMF = Nothing
        gFrmMs_Get = Nothing
        gobjSname = Nothing
        gobjBumon = Nothing
    End Sub
    ''' <summary>
    ''' Both start-up checks show a message and end the program, so a failure skips the helper wiring,
    ''' the settings load and the tab owner-draw set-up below.
    ''' </summary>
    Private Sub mFrmH1208SA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '--- バージョン番号を取得。
        gstrVER = "Ver " & Me.ProductVersion
        '--- システムボックス削除
        Me.ControlBox = False
        '--- フオームキャプション削除
        Me.Text = " "
        '--- リサイズハンドルを表示しない
        Me.SizeGripStyle = Windows.Forms.SizeGripStyle.Hide
        '--- 境界線を細く関く。
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D

        ' The executable's folder is stored before pfc共通開始 runs, so the common object has its path
        ' when it starts.
        gstrAPL_PATH = Application.StartupPath

        '--- 共通処理 クラス
        gobjCommDB.mstrPATH = gstrAPL_PATH

        '------ 共通処理 開始

        '--- DB Openするのにキーが必要の場合
        '---     psb共通開始
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            ' Shown only when pfc共通開始, called with Nothing as its key argument, returns False.
            MsgBox("プログラム開始できませんでした。強制終了します。")
            End
            Exit Sub
        End If

        '--- DBOpen();
        If gobjCommDB.pfcDBOpen() = False Then
            MsgBox("データベースに接続できませんでした。強制終了します。")
            End
            Exit Sub
        End If

        ' The connection opened by pfcDBOpen is assigned to all seven helpers, so they share one
        ' connection object.
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSiire.mcnnMate = gobjCommDB.mcnnMate
        gobjZIPMF.mcnnMate = gobjCommDB.mcnnMate
        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate
        gobjSname.mcnnMate = gobjCommDB.mcnnMate
        gobjBumon.mcnnMate = gobjCommDB.mcnnMate

        ' gFrmMs_Get takes the common object through mobjCmn, while the other helpers use
        ' mobjcommDB.
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSiire.mobjcommDB = gobjCommDB
        gobjZIPMF.mobjcommDB = gobjCommDB
        gFrmMs_Get.mobjCmn = gobjCommDB
        gobjSname.mobjcommDB = gobjCommDB
        gobjBumon.mobjcommDB = gobjCommDB

        '------ 共通処理 終了

        '--- システム日付、時刻取得
        gobjCommDB.pfcGetSysdate()
        ' These fields are read only after pfcGetSysdate has been called, so they hold the values
        ' it just fetched.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        '------------------------------------------------------
        '--- 共通定数の設定をする。
        '------------------------------------------------------

        '------- 初期設定
        gintIni会社 = gobjCommDB.Xml初期設定.Xml会社
        gintIni店舗 = gobjCommDB.Xml初期設定.Xml店舗
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = gobjCommDB.Xml初期設定.Xml端末
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        ' This value and the operator level below are what the close handler formats and writes
        ' back.
        glngIni担当者 = gobjCommDB.Xml初期設定.Xml担当者
        gintIni複数起動 = gobjCommDB.Xml初期設定.Xml複数起動

        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル


        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = gobjCommDB.Xml初期設定.XmlCSV_READ_Last
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        ' The close handler writes this value back unchanged unless other code updates the global.
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG


        gintIni端末Level = gobjCommDB.Xml初期設定.Xml端末Level
        gintIni担当Level = gobjCommDB.Xml初期設定.Xml担当Level
        gintIniメンテMode = gobjCommDB.Xml初期設定.XmlメンテMode
        gblnIni実行chk = gobjCommDB.Xml初期設定.Xml実行チェック
        gintIniSuperPassWord = gobjCommDB.Xml初期設定.XmlSuperPassWord
        gintIniPrintNo = gobjCommDB.Xml初期設定.XmlPrintNo

        gintIni検索 = gobjCommDB.Xml初期設定.Xml検索


        ' OwnerDrawFixed leaves header painting to the DrawItem handler. Because Tab仕入_Draw has no
        ' Handles clause, it is attached here with AddHandler.
        Me.Tab仕入.DrawMode = TabDrawMode.OwnerDrawFixed
        AddHandler Tab仕入.DrawItem, AddressOf Tab仕入_Draw

    End Sub

    ''' <summary>
    ''' Paints one tab header per call by filling the background and then drawing the page text
    ''' centred. The selected tab gets red text on a transparent fill, and every other tab gets gray
    ''' text on white.
    ''' </summary>
    Private Sub Tab仕入_Draw(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)

        Dim tName As String
        Dim f As StringFormat
        Dim r As Rectangle
        Dim fBrush As System.Drawing.Brush
        Dim bBrush As System.Drawing.Brush
        Dim tabControl As System.Windows.Forms.TabControl


        ' The handler is only attached to Tab仕入, so the sender is that control.
        tabControl = DirectCast(sender, System.Windows.Forms.TabControl)

        ' e.Index is the position of the page whose header is being drawn.
        tName = tabControl.TabPages(e.Index).Text

        '文字列描画に必要な StringFormat の生成
        f = New StringFormat()

        '描画するエリアの生成
        r = New Rectangle(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)

        '文字は中央に描画する
        f.Alignment = System.Drawing.StringAlignment.Center
        f.LineAlignment = System.Drawing.StringAlignment.Center

        ' This is an equality test, not a flag test, so a state combining Selected with another
        ' flag such as Focus takes the Else branch.
        If e.State = System.Windows.Forms.DrawItemState.Selected Then
            fBrush = System.Drawing.Brushes.Red
            bBrush = System.Drawing.Brushes.Transparent
        Else
            fBrush = System.Drawing.Brushes.Gray
            bBrush = System.Drawing.Brushes.White
        End If

        ' Filling with Transparent leaves the existing background, so only unselected tabs are
        ' repainted white.
        e.Graphics.FillRectangle(bBrush, e.Bounds)

        e.Graphics.DrawString(tName, e.Font, fBrush, r, f)
        ' Only the StringFormat is disposed, because the brushes come from the shared Brushes
        ' class.
        f.Dispose()

    End Sub

End Class
