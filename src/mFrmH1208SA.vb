' Declares the designer half of a Windows Forms window. It releases its component container on
' disposal, holds the label, tab and panel fields that the designer assigns, and keeps the
' form-level state that the rest of the class works with. That state is made up of item-indexed
' arrays that all share the bound ModH1208SA_Main.mintMax_項目, integer constants for processing
' modes and function keys, and an XmlSerializer paired with an XmlData instance for a
' screen-definition file. The constructor runs InitializeComponent before anything else, because
' the control fields have no initializers and stay Nothing until it assigns them.
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed resources are released only when disposing is True, meaning an explicit Dispose
        ' call rather than finalization. If the form never created a components container, the
        ' field stays Nothing and this check skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both branches and after the container, so the base Form always gets its own
        ' chance to clean up for the given disposing flag.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in this class can bind to the panel's events;
    ''' the same holds for every control field below.
    ''' </summary>
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lblCD As System.Windows.Forms.Label
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
    Friend WithEvents lbl2CD As System.Windows.Forms.Label
    Friend WithEvents Tab仕入 As System.Windows.Forms.TabControl
    Friend WithEvents TabMain As System.Windows.Forms.TabPage
    Friend WithEvents lblCYOUAINM As System.Windows.Forms.Label
    Friend WithEvents lblCYOUAI As System.Windows.Forms.Label
    Friend WithEvents lbl2SI58 As System.Windows.Forms.Label
    Friend WithEvents lblSI58 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI14 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI23 As System.Windows.Forms.Label
    Friend WithEvents lblSI34 As System.Windows.Forms.Label
    Friend WithEvents lblSI33 As System.Windows.Forms.Label
    Friend WithEvents lblSI32 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI29 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI24 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI15 As System.Windows.Forms.Label
    Friend WithEvents lblSI31 As System.Windows.Forms.Label
    Friend WithEvents lblSI30 As System.Windows.Forms.Label
    Friend WithEvents lblSI29 As System.Windows.Forms.Label
    Friend WithEvents lblSI28 As System.Windows.Forms.Label
    Friend WithEvents lblSI26 As System.Windows.Forms.Label
    Friend WithEvents lblSI11 As System.Windows.Forms.Label
    Friend WithEvents lblSI10 As System.Windows.Forms.Label
    Friend WithEvents lblSI9 As System.Windows.Forms.Label
    Friend WithEvents lblSI8 As System.Windows.Forms.Label
    Friend WithEvents lblSI7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblKANA As System.Windows.Forms.Label
    Friend WithEvents lbl2LEVELNO As System.Windows.Forms.Label
    Friend WithEvents lblSI6 As System.Windows.Forms.Label
    Friend WithEvents lblSI5 As System.Windows.Forms.Label
    Friend WithEvents lblNM As System.Windows.Forms.Label
    Friend WithEvents lblSI13 As System.Windows.Forms.Label
    Friend WithEvents lblSI24 As System.Windows.Forms.Label
    Friend WithEvents lblSI14 As System.Windows.Forms.Label
    Friend WithEvents lblSI23 As System.Windows.Forms.Label
    Friend WithEvents lblSI15 As System.Windows.Forms.Label
    Friend WithEvents lblSI21 As System.Windows.Forms.Label
    Friend WithEvents lblSI12 As System.Windows.Forms.Label
    Friend WithEvents lblSI22 As System.Windows.Forms.Label
    Friend WithEvents TabEtc As System.Windows.Forms.TabPage
    Friend WithEvents lbl2SI35 As System.Windows.Forms.Label
    Friend WithEvents lblSI35 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI36_石丸 As System.Windows.Forms.Label
    Friend WithEvents lblSI65 As System.Windows.Forms.Label
    Friend WithEvents lblSI64 As System.Windows.Forms.Label
    Friend WithEvents lblSI56 As System.Windows.Forms.Label
    Friend WithEvents lblSI38 As System.Windows.Forms.Label
    Friend WithEvents lblSI37 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI40 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI36 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI41 As System.Windows.Forms.Label
    Friend WithEvents lblT7 As System.Windows.Forms.Label
    Friend WithEvents lblT6 As System.Windows.Forms.Label
    Friend WithEvents lblT5 As System.Windows.Forms.Label
    Friend WithEvents lblT4 As System.Windows.Forms.Label
    Friend WithEvents lblT3 As System.Windows.Forms.Label
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents lblSI41 As System.Windows.Forms.Label
    Friend WithEvents lblSｻｲｸﾙ As System.Windows.Forms.Label
    Friend WithEvents lblSI42 As System.Windows.Forms.Label
    Friend WithEvents lblSI49 As System.Windows.Forms.Label
    Friend WithEvents lblＮｻｲｸﾙ As System.Windows.Forms.Label
    Friend WithEvents lblSI40 As System.Windows.Forms.Label
    Friend WithEvents lblSI36 As System.Windows.Forms.Label
    Friend WithEvents lblSI39 As System.Windows.Forms.Label
    Friend WithEvents lblSI67 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI66 As System.Windows.Forms.Label
    Friend WithEvents lblSI66 As System.Windows.Forms.Label
    Friend WithEvents lblSI80 As System.Windows.Forms.Label
    Friend WithEvents lblSI79 As System.Windows.Forms.Label
    Friend WithEvents lblSI78 As System.Windows.Forms.Label
    Friend WithEvents lblSI77 As System.Windows.Forms.Label
    Friend WithEvents lblSI76 As System.Windows.Forms.Label
    Friend WithEvents lblSI75 As System.Windows.Forms.Label
    Friend WithEvents lblSI74 As System.Windows.Forms.Label
    Friend WithEvents lblSI73 As System.Windows.Forms.Label
    Friend WithEvents lblSANCHINM As System.Windows.Forms.Label
    Friend WithEvents lblSANCHI As System.Windows.Forms.Label
    Friend WithEvents lblUbumonNM As System.Windows.Forms.Label
    Friend WithEvents lblUbumon As System.Windows.Forms.Label

#Region "クラス変数"
    '------------------------------------------------------------------------
    '処理区分
    '------------------------------------------------------------------------
    Private mint処理区分 As Integer

    ''' <summary>
    ''' Mode values are not contiguous, because 3 is unused. Code should compare mint処理区分 against
    ''' these names rather than assume a continuous range.
    ''' </summary>
    Const フリー As Integer = 0
    Const 新規 As Integer = 1
    Const 変更 As Integer = 2
    Const 出力 As Integer = 4
    Const 印字 As Integer = 5
    Const 設定 As Integer = 6

    ''' <summary>
    ''' In VB the number in an array declaration is the inclusive upper index. If mintMax_項目 were
    ''' 10, this array and every other array declared with that bound would hold 11 elements,
    ''' indices 0 through 10.
    ''' </summary>
    Dim mudt項目Data(ModH1208SA_Main.mintMax_項目) As 項目
    Public mbln有効(ModH1208SA_Main.mintMax_項目) As Boolean
    Public mbln中止 As Boolean = False

#End Region

#Region "クラス定数／印刷クラスファイル"


#Region "INIファイル（H3040SW_Print_INI.xml）に記載されている項目属性項目"

#End Region
#End Region

#Region "XML（H1208SA_仕入先ﾏｽﾀﾒﾝﾃ.xml）"
    ''' <summary>
    ''' The leading backslash lets this be appended straight to a folder path that has no trailing
    ''' separator, giving a complete file path.
    ''' </summary>
    Dim mstr画面定義_File As String = "\INI\H1208SA_仕入先ﾏｽﾀﾒﾝﾃ.xml"              '画面定義ﾌﾟﾛｸﾞﾗﾑ ｲﾝｽﾄｰﾙ時の相対パス
    Dim mstrXml画面定義_File As String

    ''' <summary>
    ''' Created once per form instance, so every XML write reuses the same Encoding object instead
    ''' of looking it up again.
    ''' </summary>
    Private Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")      'XML書込み用 文字コード

    Public mXml画面定義 As New XmlData
    ''' <summary>
    ''' Built for the same XmlData type as mXml画面定義, so it can read that object from XML or write it
    ''' back, and the one serializer is reused for every call.
    ''' </summary>
    Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(XmlData))

#End Region

#Region "Fkey"
    ''' <summary>
    ''' These arrays share the bound of mudt項目Data, mbln有効 and mudtItemNM, so one item index can
    ''' walk all of them in step without going out of range.
    ''' </summary>
    Private cntTextBox(ModH1208SA_Main.mintMax_項目) As NnsTextBox.NnsTextBox
    Private cntlbl(ModH1208SA_Main.mintMax_項目) As Label
    Private cntlbl2(ModH1208SA_Main.mintMax_項目) As Label

    '受け渡し・入荷、出荷 処理
    Dim Fkey(24) As Boolean
    Dim mblnChk_Cancel As Boolean
    Dim mblnERR_On As Boolean
    Dim mblnFButton_On As Boolean
    ''' <summary>
    ''' Both are created with the form, so they are never Nothing even before any real control or
    ''' label is assigned to them.
    ''' </summary>
    Dim mconCONTROL As Control = New Control
    Dim mlbl処理区分 As Label = New Label
    Dim mintSIIRE As Integer

#End Region

#Region "メッセージウィンドウを表示する場合の処理制御 True:メッセージを表示しない"
    '2010/10/13 追加---ST
    Private mblnMsgErrFlag As Boolean
    '2010/10/13 追加---ED
#End Region


    '' *** 以下固有処理
    Const F終了 As Integer = 1
    ''' <summary>
    ''' All of these key numbers lie between 1 and 20, inside the 0 to 24 index range of the Fkey
    ''' array. F郵便 is Public, so code outside the class can also refer to it.
    ''' </summary>
    Const F中止 As Integer = 3
    Const Fフリー As Integer = 5
    Const F新規 As Integer = 6
    Const F変更 As Integer = 7
    Const F削除 As Integer = 8
    Const F出力 As Integer = 9
    Public Const F郵便 As Integer = 20

    Dim mintLastControl As Integer
    Public mudtItemNM(ModH1208SA_Main.mintMax_項目) As String

    ''' <summary>
    ''' InitializeComponent must come first here. Any setup added after it can rely on the control
    ''' fields being assigned, but setup placed before it would still see them as Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
