Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblCD = New System.Windows.Forms.Label()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.lbl処理区分 = New System.Windows.Forms.Label()
        Me.txtCD = New NnsTextBox.NnsTextBox()
        Me.lbl2CD = New System.Windows.Forms.Label()
        Me.Tab仕入 = New System.Windows.Forms.TabControl()
        Me.TabMain = New System.Windows.Forms.TabPage()
        Me.lblUbumonNM = New System.Windows.Forms.Label()
        Me.lblUbumon = New System.Windows.Forms.Label()
        Me.txtUbumonCD = New NnsTextBox.NnsTextBox()
        Me.lblSANCHINM = New System.Windows.Forms.Label()
        Me.lblSANCHI = New System.Windows.Forms.Label()
        Me.txtSANCHICD = New NnsTextBox.NnsTextBox()
        Me.txtSI80 = New NnsTextBox.NnsTextBox()
        Me.lblSI80 = New System.Windows.Forms.Label()
        Me.txtSI79 = New NnsTextBox.NnsTextBox()
        Me.lblSI79 = New System.Windows.Forms.Label()
        Me.txtSI78 = New NnsTextBox.NnsTextBox()
        Me.lblSI78 = New System.Windows.Forms.Label()
        Me.txtSI77 = New NnsTextBox.NnsTextBox()
        Me.lblSI77 = New System.Windows.Forms.Label()
        Me.txtSI76 = New NnsTextBox.NnsTextBox()
        Me.lblSI76 = New System.Windows.Forms.Label()
        Me.txtSI75 = New NnsTextBox.NnsTextBox()
        Me.lblSI75 = New System.Windows.Forms.Label()
        Me.txtSI74 = New NnsTextBox.NnsTextBox()
        Me.lblSI74 = New System.Windows.Forms.Label()
        Me.txtSI73 = New NnsTextBox.NnsTextBox()
        Me.lblSI73 = New System.Windows.Forms.Label()
        Me.lbl2SI29 = New System.Windows.Forms.Label()
        Me.lblSI30 = New System.Windows.Forms.Label()
        Me.lblCYOUAINM = New System.Windows.Forms.Label()
        Me.lblCYOUAI = New System.Windows.Forms.Label()
        Me.txtCYOUAICD = New NnsTextBox.NnsTextBox()
        Me.txtSI63 = New NnsTextBox.NnsTextBox()
        Me.txtSI62 = New NnsTextBox.NnsTextBox()
        Me.txtSI61 = New NnsTextBox.NnsTextBox()
        Me.txtSI60 = New NnsTextBox.NnsTextBox()
        Me.txtSI59 = New NnsTextBox.NnsTextBox()
        Me.txtSI58 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI58 = New System.Windows.Forms.Label()
        Me.lblSI58 = New System.Windows.Forms.Label()
        Me.txtSI30 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI14 = New System.Windows.Forms.Label()
        Me.txtSI6 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI23 = New System.Windows.Forms.Label()
        Me.txtSI20 = New NnsTextBox.NnsTextBox()
        Me.txtSI19 = New NnsTextBox.NnsTextBox()
        Me.txtSI18 = New NnsTextBox.NnsTextBox()
        Me.txtSI17 = New NnsTextBox.NnsTextBox()
        Me.txtSI16 = New NnsTextBox.NnsTextBox()
        Me.txtSI21 = New NnsTextBox.NnsTextBox()
        Me.txtSI13 = New NnsTextBox.NnsTextBox()
        Me.txtSI15 = New NnsTextBox.NnsTextBox()
        Me.txtSI24 = New NnsTextBox.NnsTextBox()
        Me.txtSI23 = New NnsTextBox.NnsTextBox()
        Me.txtSI14 = New NnsTextBox.NnsTextBox()
        Me.txtSI22 = New NnsTextBox.NnsTextBox()
        Me.txtKANA = New NnsTextBox.NnsTextBox()
        Me.txtSI34 = New NnsTextBox.NnsTextBox()
        Me.txtSI30_11 = New NnsTextBox.NnsTextBox()
        Me.txtSI29 = New NnsTextBox.NnsTextBox()
        Me.txtSI33 = New NnsTextBox.NnsTextBox()
        Me.txtSI25 = New NnsTextBox.NnsTextBox()
        Me.txtSI28 = New NnsTextBox.NnsTextBox()
        Me.txtSI32 = New NnsTextBox.NnsTextBox()
        Me.txtSI27 = New NnsTextBox.NnsTextBox()
        Me.txtSI31 = New NnsTextBox.NnsTextBox()
        Me.txtSI26 = New NnsTextBox.NnsTextBox()
        Me.lblSI34 = New System.Windows.Forms.Label()
        Me.lblSI33 = New System.Windows.Forms.Label()
        Me.lblSI32 = New System.Windows.Forms.Label()
        Me.lbl2SI24 = New System.Windows.Forms.Label()
        Me.lbl2SI15 = New System.Windows.Forms.Label()
        Me.lblSI31 = New System.Windows.Forms.Label()
        Me.lblSI29 = New System.Windows.Forms.Label()
        Me.lblSI28 = New System.Windows.Forms.Label()
        Me.lblSI26 = New System.Windows.Forms.Label()
        Me.lblSI11 = New System.Windows.Forms.Label()
        Me.txtSI12 = New NnsTextBox.NnsTextBox()
        Me.lblSI10 = New System.Windows.Forms.Label()
        Me.txtSI11 = New NnsTextBox.NnsTextBox()
        Me.lblSI9 = New System.Windows.Forms.Label()
        Me.txtSI10 = New NnsTextBox.NnsTextBox()
        Me.lblSI8 = New System.Windows.Forms.Label()
        Me.txtSI9 = New NnsTextBox.NnsTextBox()
        Me.lblSI7 = New System.Windows.Forms.Label()
        Me.txtSI8 = New NnsTextBox.NnsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSI7 = New NnsTextBox.NnsTextBox()
        Me.lblKANA = New System.Windows.Forms.Label()
        Me.txtSI5 = New NnsTextBox.NnsTextBox()
        Me.lbl2LEVELNO = New System.Windows.Forms.Label()
        Me.lblSI6 = New System.Windows.Forms.Label()
        Me.lblSI5 = New System.Windows.Forms.Label()
        Me.lblNM = New System.Windows.Forms.Label()
        Me.txtNM = New NnsTextBox.NnsTextBox()
        Me.lblSI13 = New System.Windows.Forms.Label()
        Me.lblSI24 = New System.Windows.Forms.Label()
        Me.lblSI14 = New System.Windows.Forms.Label()
        Me.lblSI23 = New System.Windows.Forms.Label()
        Me.lblSI15 = New System.Windows.Forms.Label()
        Me.lblSI21 = New System.Windows.Forms.Label()
        Me.lblSI12 = New System.Windows.Forms.Label()
        Me.lblSI22 = New System.Windows.Forms.Label()
        Me.TabEtc = New System.Windows.Forms.TabPage()
        Me.txtSI35 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI35 = New System.Windows.Forms.Label()
        Me.lblSI35 = New System.Windows.Forms.Label()
        Me.lbl2SI36_石丸 = New System.Windows.Forms.Label()
        Me.txtSI65 = New NnsTextBox.NnsTextBox()
        Me.lblSI65 = New System.Windows.Forms.Label()
        Me.txtSI64 = New NnsTextBox.NnsTextBox()
        Me.lblSI64 = New System.Windows.Forms.Label()
        Me.lblSI56 = New System.Windows.Forms.Label()
        Me.txtSI56 = New NnsTextBox.NnsTextBox()
        Me.txtSI38 = New NnsTextBox.NnsTextBox()
        Me.txtSI37 = New NnsTextBox.NnsTextBox()
        Me.lblSI38 = New System.Windows.Forms.Label()
        Me.lblSI37 = New System.Windows.Forms.Label()
        Me.lbl2SI40 = New System.Windows.Forms.Label()
        Me.lbl2SI36 = New System.Windows.Forms.Label()
        Me.lbl2SI41 = New System.Windows.Forms.Label()
        Me.txtSI49 = New NnsTextBox.NnsTextBox()
        Me.txtSI42 = New NnsTextBox.NnsTextBox()
        Me.txtSI39 = New NnsTextBox.NnsTextBox()
        Me.txtSI36 = New NnsTextBox.NnsTextBox()
        Me.txtSI41 = New NnsTextBox.NnsTextBox()
        Me.txtSI40 = New NnsTextBox.NnsTextBox()
        Me.lblT7 = New System.Windows.Forms.Label()
        Me.lblT6 = New System.Windows.Forms.Label()
        Me.lblT5 = New System.Windows.Forms.Label()
        Me.lblT4 = New System.Windows.Forms.Label()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblSI41 = New System.Windows.Forms.Label()
        Me.txtSI55 = New NnsTextBox.NnsTextBox()
        Me.txtSI45 = New NnsTextBox.NnsTextBox()
        Me.txtSI54 = New NnsTextBox.NnsTextBox()
        Me.txtSI44 = New NnsTextBox.NnsTextBox()
        Me.txtSI50 = New NnsTextBox.NnsTextBox()
        Me.txtSI53 = New NnsTextBox.NnsTextBox()
        Me.txtSI43 = New NnsTextBox.NnsTextBox()
        Me.txtSI48 = New NnsTextBox.NnsTextBox()
        Me.txtSI52 = New NnsTextBox.NnsTextBox()
        Me.txtSI47 = New NnsTextBox.NnsTextBox()
        Me.txtSI51 = New NnsTextBox.NnsTextBox()
        Me.txtSI46 = New NnsTextBox.NnsTextBox()
        Me.lblSｻｲｸﾙ = New System.Windows.Forms.Label()
        Me.lblSI42 = New System.Windows.Forms.Label()
        Me.lblSI49 = New System.Windows.Forms.Label()
        Me.lblＮｻｲｸﾙ = New System.Windows.Forms.Label()
        Me.lblSI40 = New System.Windows.Forms.Label()
        Me.lblSI36 = New System.Windows.Forms.Label()
        Me.lblSI39 = New System.Windows.Forms.Label()
        Me.txtSI67 = New NnsTextBox.NnsTextBox()
        Me.lblSI67 = New System.Windows.Forms.Label()
        Me.txtSI66 = New NnsTextBox.NnsTextBox()
        Me.lbl2SI66 = New System.Windows.Forms.Label()
        Me.lblSI66 = New System.Windows.Forms.Label()
        Me.NnsTextBox1 = New NnsTextBox.NnsTextBox()
        Me.Tab仕入.SuspendLayout()
        Me.TabMain.SuspendLayout()
        Me.TabEtc.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCD
        '
        Me.lblCD.BackColor = System.Drawing.Color.Transparent
        Me.lblCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCD.Location = New System.Drawing.Point(10, 100)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Size = New System.Drawing.Size(152, 22)
        Me.lblCD.TabIndex = 0
        Me.lblCD.Text = "仕入先*:"
        Me.lblCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(0, 594)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(1008, 24)
        Me.lblMemo1.TabIndex = 0
        Me.lblMemo1.Text = "コードを入力してください　１－999999"
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntHP
        '
        Me.CntHP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.LightGreen
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(0, 64)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(256, 32)
        Me.lbl処理区分.TabIndex = 0
        '
        'txtCD
        '
        Me.txtCD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD.HideSelection = False
        Me.txtCD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCD.Location = New System.Drawing.Point(162, 100)
        Me.txtCD.MaxLength = 6
        Me.txtCD.Name = "txtCD"
        Me.txtCD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtCD.NnsDecimal = 0
        Me.txtCD.NnsDefault = ""
        Me.txtCD.NnsErrValue = False
        Me.txtCD.NnsExitCheck = True
        Me.txtCD.NnsFormat = ""
        Me.txtCD.NnsMaxByte = 6
        Me.txtCD.NnsMaxValue = CType(999999, Decimal)
        Me.txtCD.NnsMinValue = CType(1, Decimal)
        Me.txtCD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtCD.NnsMsg = "入力は 1-999999 です。"
        Me.txtCD.NnsNextFocus = True
        Me.txtCD.NnsOnlyChar = ""
        Me.txtCD.NnsSelAll = True
        Me.txtCD.Nnsﾏｲﾅｽ = False
        Me.txtCD.Size = New System.Drawing.Size(60, 22)
        Me.txtCD.TabIndex = 1
        Me.txtCD.Tag = "2"
        Me.txtCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl2CD
        '
        Me.lbl2CD.BackColor = System.Drawing.Color.Transparent
        Me.lbl2CD.ForeColor = System.Drawing.Color.Gray
        Me.lbl2CD.Location = New System.Drawing.Point(230, 100)
        Me.lbl2CD.Name = "lbl2CD"
        Me.lbl2CD.Size = New System.Drawing.Size(220, 22)
        Me.lbl2CD.TabIndex = 0
        Me.lbl2CD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tab仕入
        '
        Me.Tab仕入.Controls.Add(Me.TabMain)
        Me.Tab仕入.Controls.Add(Me.TabEtc)
        Me.Tab仕入.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab仕入.ItemSize = New System.Drawing.Size(500, 25)
        Me.Tab仕入.Location = New System.Drawing.Point(0, 122)
        Me.Tab仕入.Name = "Tab仕入"
        Me.Tab仕入.SelectedIndex = 0
        Me.Tab仕入.Size = New System.Drawing.Size(1006, 472)
        Me.Tab仕入.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab仕入.TabIndex = 86
        '
        'TabMain
        '
        Me.TabMain.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabMain.Controls.Add(Me.lblUbumonNM)
        Me.TabMain.Controls.Add(Me.lblUbumon)
        Me.TabMain.Controls.Add(Me.txtUbumonCD)
        Me.TabMain.Controls.Add(Me.lblSANCHINM)
        Me.TabMain.Controls.Add(Me.lblSANCHI)
        Me.TabMain.Controls.Add(Me.txtSANCHICD)
        Me.TabMain.Controls.Add(Me.txtSI80)
        Me.TabMain.Controls.Add(Me.lblSI80)
        Me.TabMain.Controls.Add(Me.txtSI79)
        Me.TabMain.Controls.Add(Me.lblSI79)
        Me.TabMain.Controls.Add(Me.txtSI78)
        Me.TabMain.Controls.Add(Me.lblSI78)
        Me.TabMain.Controls.Add(Me.txtSI77)
        Me.TabMain.Controls.Add(Me.lblSI77)
        Me.TabMain.Controls.Add(Me.txtSI76)
        Me.TabMain.Controls.Add(Me.lblSI76)
        Me.TabMain.Controls.Add(Me.txtSI75)
        Me.TabMain.Controls.Add(Me.lblSI75)
        Me.TabMain.Controls.Add(Me.txtSI74)
        Me.TabMain.Controls.Add(Me.lblSI74)
        Me.TabMain.Controls.Add(Me.txtSI73)
        Me.TabMain.Controls.Add(Me.lblSI73)
        Me.TabMain.Controls.Add(Me.lbl2SI29)
        Me.TabMain.Controls.Add(Me.lblSI30)
        Me.TabMain.Controls.Add(Me.lblCYOUAINM)
        Me.TabMain.Controls.Add(Me.lblCYOUAI)
        Me.TabMain.Controls.Add(Me.txtCYOUAICD)
        Me.TabMain.Controls.Add(Me.txtSI63)
        Me.TabMain.Controls.Add(Me.txtSI62)
        Me.TabMain.Controls.Add(Me.txtSI61)
        Me.TabMain.Controls.Add(Me.txtSI60)
        Me.TabMain.Controls.Add(Me.txtSI59)
        Me.TabMain.Controls.Add(Me.txtSI58)
        Me.TabMain.Controls.Add(Me.lbl2SI58)
        Me.TabMain.Controls.Add(Me.lblSI58)
        Me.TabMain.Controls.Add(Me.txtSI30)
        Me.TabMain.Controls.Add(Me.lbl2SI14)
        Me.TabMain.Controls.Add(Me.txtSI6)
        Me.TabMain.Controls.Add(Me.lbl2SI23)
        Me.TabMain.Controls.Add(Me.txtSI20)
        Me.TabMain.Controls.Add(Me.txtSI19)
        Me.TabMain.Controls.Add(Me.txtSI18)
        Me.TabMain.Controls.Add(Me.txtSI17)
        Me.TabMain.Controls.Add(Me.txtSI16)
        Me.TabMain.Controls.Add(Me.txtSI21)
        Me.TabMain.Controls.Add(Me.txtSI13)
        Me.TabMain.Controls.Add(Me.txtSI15)
        Me.TabMain.Controls.Add(Me.txtSI24)
        Me.TabMain.Controls.Add(Me.txtSI23)
        Me.TabMain.Controls.Add(Me.txtSI14)
        Me.TabMain.Controls.Add(Me.txtSI22)
        Me.TabMain.Controls.Add(Me.txtKANA)
        Me.TabMain.Controls.Add(Me.txtSI34)
        Me.TabMain.Controls.Add(Me.txtSI30_11)
        Me.TabMain.Controls.Add(Me.txtSI29)
        Me.TabMain.Controls.Add(Me.txtSI33)
        Me.TabMain.Controls.Add(Me.txtSI25)
        Me.TabMain.Controls.Add(Me.txtSI28)
        Me.TabMain.Controls.Add(Me.txtSI32)
        Me.TabMain.Controls.Add(Me.txtSI27)
        Me.TabMain.Controls.Add(Me.txtSI31)
        Me.TabMain.Controls.Add(Me.txtSI26)
        Me.TabMain.Controls.Add(Me.lblSI34)
        Me.TabMain.Controls.Add(Me.lblSI33)
        Me.TabMain.Controls.Add(Me.lblSI32)
        Me.TabMain.Controls.Add(Me.lbl2SI24)
        Me.TabMain.Controls.Add(Me.lbl2SI15)
        Me.TabMain.Controls.Add(Me.lblSI31)
        Me.TabMain.Controls.Add(Me.lblSI29)
        Me.TabMain.Controls.Add(Me.lblSI28)
        Me.TabMain.Controls.Add(Me.lblSI26)
        Me.TabMain.Controls.Add(Me.lblSI11)
        Me.TabMain.Controls.Add(Me.txtSI12)
        Me.TabMain.Controls.Add(Me.lblSI10)
        Me.TabMain.Controls.Add(Me.txtSI11)
        Me.TabMain.Controls.Add(Me.lblSI9)
        Me.TabMain.Controls.Add(Me.txtSI10)
        Me.TabMain.Controls.Add(Me.lblSI8)
        Me.TabMain.Controls.Add(Me.txtSI9)
        Me.TabMain.Controls.Add(Me.lblSI7)
        Me.TabMain.Controls.Add(Me.txtSI8)
        Me.TabMain.Controls.Add(Me.Label3)
        Me.TabMain.Controls.Add(Me.txtSI7)
        Me.TabMain.Controls.Add(Me.lblKANA)
        Me.TabMain.Controls.Add(Me.txtSI5)
        Me.TabMain.Controls.Add(Me.lbl2LEVELNO)
        Me.TabMain.Controls.Add(Me.lblSI6)
        Me.TabMain.Controls.Add(Me.lblSI5)
        Me.TabMain.Controls.Add(Me.lblNM)
        Me.TabMain.Controls.Add(Me.txtNM)
        Me.TabMain.Controls.Add(Me.lblSI13)
        Me.TabMain.Controls.Add(Me.lblSI24)
        Me.TabMain.Controls.Add(Me.lblSI14)
        Me.TabMain.Controls.Add(Me.lblSI23)
        Me.TabMain.Controls.Add(Me.lblSI15)
        Me.TabMain.Controls.Add(Me.lblSI21)
        Me.TabMain.Controls.Add(Me.lblSI12)
        Me.TabMain.Controls.Add(Me.lblSI22)
        Me.TabMain.Location = New System.Drawing.Point(4, 29)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMain.Size = New System.Drawing.Size(998, 439)
        Me.TabMain.TabIndex = 0
        Me.TabMain.Text = "メイン"
        '
        'lblUbumonNM
        '
        Me.lblUbumonNM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblUbumonNM.ForeColor = System.Drawing.Color.Gray
        Me.lblUbumonNM.Location = New System.Drawing.Point(224, 407)
        Me.lblUbumonNM.Name = "lblUbumonNM"
        Me.lblUbumonNM.Size = New System.Drawing.Size(220, 22)
        Me.lblUbumonNM.TabIndex = 230
        Me.lblUbumonNM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUbumonNM.Visible = False
        '
        'lblUbumon
        '
        Me.lblUbumon.BackColor = System.Drawing.Color.Transparent
        Me.lblUbumon.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUbumon.Location = New System.Drawing.Point(4, 406)
        Me.lblUbumon.Name = "lblUbumon"
        Me.lblUbumon.Size = New System.Drawing.Size(152, 22)
        Me.lblUbumon.TabIndex = 229
        Me.lblUbumon.Text = "販売部門*："
        Me.lblUbumon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblUbumon.Visible = False
        '
        'txtUbumonCD
        '
        Me.txtUbumonCD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtUbumonCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUbumonCD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtUbumonCD.Location = New System.Drawing.Point(162, 406)
        Me.txtUbumonCD.MaxLength = 4
        Me.txtUbumonCD.Name = "txtUbumonCD"
        Me.txtUbumonCD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtUbumonCD.NnsDecimal = 0
        Me.txtUbumonCD.NnsDefault = ""
        Me.txtUbumonCD.NnsErrValue = False
        Me.txtUbumonCD.NnsExitCheck = True
        Me.txtUbumonCD.NnsFormat = ""
        Me.txtUbumonCD.NnsMaxByte = 4
        Me.txtUbumonCD.NnsMaxValue = CType(9999, Decimal)
        Me.txtUbumonCD.NnsMinValue = CType(0, Decimal)
        Me.txtUbumonCD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtUbumonCD.NnsMsg = "入力は 0-9999 です。"
        Me.txtUbumonCD.NnsNextFocus = True
        Me.txtUbumonCD.NnsOnlyChar = ""
        Me.txtUbumonCD.NnsSelAll = True
        Me.txtUbumonCD.Nnsﾏｲﾅｽ = False
        Me.txtUbumonCD.Size = New System.Drawing.Size(60, 22)
        Me.txtUbumonCD.TabIndex = 231
        Me.txtUbumonCD.Tag = "2"
        Me.txtUbumonCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUbumonCD.Visible = False
        '
        'lblSANCHINM
        '
        Me.lblSANCHINM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSANCHINM.ForeColor = System.Drawing.Color.Gray
        Me.lblSANCHINM.Location = New System.Drawing.Point(668, 406)
        Me.lblSANCHINM.Name = "lblSANCHINM"
        Me.lblSANCHINM.Size = New System.Drawing.Size(220, 22)
        Me.lblSANCHINM.TabIndex = 227
        Me.lblSANCHINM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSANCHINM.Visible = False
        '
        'lblSANCHI
        '
        Me.lblSANCHI.BackColor = System.Drawing.Color.Transparent
        Me.lblSANCHI.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSANCHI.Location = New System.Drawing.Point(448, 405)
        Me.lblSANCHI.Name = "lblSANCHI"
        Me.lblSANCHI.Size = New System.Drawing.Size(152, 22)
        Me.lblSANCHI.TabIndex = 226
        Me.lblSANCHI.Text = "標準生産地*："
        Me.lblSANCHI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSANCHI.Visible = False
        '
        'txtSANCHICD
        '
        Me.txtSANCHICD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtSANCHICD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSANCHICD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSANCHICD.Location = New System.Drawing.Point(606, 405)
        Me.txtSANCHICD.MaxLength = 4
        Me.txtSANCHICD.Name = "txtSANCHICD"
        Me.txtSANCHICD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSANCHICD.NnsDecimal = 0
        Me.txtSANCHICD.NnsDefault = ""
        Me.txtSANCHICD.NnsErrValue = False
        Me.txtSANCHICD.NnsExitCheck = True
        Me.txtSANCHICD.NnsFormat = ""
        Me.txtSANCHICD.NnsMaxByte = 4
        Me.txtSANCHICD.NnsMaxValue = CType(9999, Decimal)
        Me.txtSANCHICD.NnsMinValue = CType(0, Decimal)
        Me.txtSANCHICD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSANCHICD.NnsMsg = "入力は 0-9999 です。"
        Me.txtSANCHICD.NnsNextFocus = True
        Me.txtSANCHICD.NnsOnlyChar = ""
        Me.txtSANCHICD.NnsSelAll = True
        Me.txtSANCHICD.Nnsﾏｲﾅｽ = False
        Me.txtSANCHICD.Size = New System.Drawing.Size(60, 22)
        Me.txtSANCHICD.TabIndex = 228
        Me.txtSANCHICD.Tag = "2"
        Me.txtSANCHICD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSANCHICD.Visible = False
        '
        'txtSI80
        '
        Me.txtSI80.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI80.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI80.Location = New System.Drawing.Point(606, 380)
        Me.txtSI80.MaxLength = 2
        Me.txtSI80.Name = "txtSI80"
        Me.txtSI80.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSI80.NnsDecimal = 0
        Me.txtSI80.NnsDefault = ""
        Me.txtSI80.NnsErrValue = False
        Me.txtSI80.NnsExitCheck = True
        Me.txtSI80.NnsFormat = ""
        Me.txtSI80.NnsMaxByte = 2
        Me.txtSI80.NnsMaxValue = CType(99, Decimal)
        Me.txtSI80.NnsMinValue = CType(0, Decimal)
        Me.txtSI80.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSI80.NnsMsg = "入力は 0-99"
        Me.txtSI80.NnsNextFocus = True
        Me.txtSI80.NnsOnlyChar = ""
        Me.txtSI80.NnsSelAll = True
        Me.txtSI80.Nnsﾏｲﾅｽ = False
        Me.txtSI80.Size = New System.Drawing.Size(30, 22)
        Me.txtSI80.TabIndex = 224
        Me.txtSI80.Tag = "21"
        Me.txtSI80.Text = " "
        Me.txtSI80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI80.Visible = False
        '
        'lblSI80
        '
        Me.lblSI80.BackColor = System.Drawing.Color.Transparent
        Me.lblSI80.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI80.Location = New System.Drawing.Point(448, 380)
        Me.lblSI80.Name = "lblSI80"
        Me.lblSI80.Size = New System.Drawing.Size(152, 22)
        Me.lblSI80.TabIndex = 225
        Me.lblSI80.Text = "ラベルコード："
        Me.lblSI80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI80.Visible = False
        '
        'txtSI79
        '
        Me.txtSI79.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI79.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI79.Location = New System.Drawing.Point(606, 355)
        Me.txtSI79.MaxLength = 2
        Me.txtSI79.Name = "txtSI79"
        Me.txtSI79.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSI79.NnsDecimal = 0
        Me.txtSI79.NnsDefault = ""
        Me.txtSI79.NnsErrValue = False
        Me.txtSI79.NnsExitCheck = True
        Me.txtSI79.NnsFormat = ""
        Me.txtSI79.NnsMaxByte = 2
        Me.txtSI79.NnsMaxValue = CType(99, Decimal)
        Me.txtSI79.NnsMinValue = CType(0, Decimal)
        Me.txtSI79.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSI79.NnsMsg = "入力は 0-99"
        Me.txtSI79.NnsNextFocus = True
        Me.txtSI79.NnsOnlyChar = ""
        Me.txtSI79.NnsSelAll = True
        Me.txtSI79.Nnsﾏｲﾅｽ = False
        Me.txtSI79.Size = New System.Drawing.Size(30, 22)
        Me.txtSI79.TabIndex = 222
        Me.txtSI79.Tag = "21"
        Me.txtSI79.Text = " "
        Me.txtSI79.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI79.Visible = False
        '
        'lblSI79
        '
        Me.lblSI79.BackColor = System.Drawing.Color.Transparent
        Me.lblSI79.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI79.Location = New System.Drawing.Point(448, 355)
        Me.lblSI79.Name = "lblSI79"
        Me.lblSI79.Size = New System.Drawing.Size(152, 22)
        Me.lblSI79.TabIndex = 223
        Me.lblSI79.Text = "部会費："
        Me.lblSI79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI79.Visible = False
        '
        'txtSI78
        '
        Me.txtSI78.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI78.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI78.Location = New System.Drawing.Point(606, 330)
        Me.txtSI78.MaxLength = 5
        Me.txtSI78.Name = "txtSI78"
        Me.txtSI78.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSI78.NnsDecimal = 2
        Me.txtSI78.NnsDefault = ""
        Me.txtSI78.NnsErrValue = False
        Me.txtSI78.NnsExitCheck = True
        Me.txtSI78.NnsFormat = ""
        Me.txtSI78.NnsMaxByte = 5
        Me.txtSI78.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtSI78.NnsMinValue = CType(0, Decimal)
        Me.txtSI78.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSI78.NnsMsg = "入力は 0-99.99"
        Me.txtSI78.NnsNextFocus = True
        Me.txtSI78.NnsOnlyChar = ""
        Me.txtSI78.NnsSelAll = True
        Me.txtSI78.Nnsﾏｲﾅｽ = False
        Me.txtSI78.Size = New System.Drawing.Size(52, 22)
        Me.txtSI78.TabIndex = 220
        Me.txtSI78.Tag = "21"
        Me.txtSI78.Text = " 99.99"
        Me.txtSI78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI78.Visible = False
        '
        'lblSI78
        '
        Me.lblSI78.BackColor = System.Drawing.Color.Transparent
        Me.lblSI78.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI78.Location = New System.Drawing.Point(448, 330)
        Me.lblSI78.Name = "lblSI78"
        Me.lblSI78.Size = New System.Drawing.Size(152, 22)
        Me.lblSI78.TabIndex = 221
        Me.lblSI78.Text = "手数料率："
        Me.lblSI78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI78.Visible = False
        '
        'txtSI77
        '
        Me.txtSI77.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI77.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI77.Location = New System.Drawing.Point(606, 305)
        Me.txtSI77.MaxLength = 1
        Me.txtSI77.Name = "txtSI77"
        Me.txtSI77.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSI77.NnsDecimal = 0
        Me.txtSI77.NnsDefault = ""
        Me.txtSI77.NnsErrValue = False
        Me.txtSI77.NnsExitCheck = True
        Me.txtSI77.NnsFormat = ""
        Me.txtSI77.NnsMaxByte = 1
        Me.txtSI77.NnsMaxValue = CType(9, Decimal)
        Me.txtSI77.NnsMinValue = CType(0, Decimal)
        Me.txtSI77.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSI77.NnsMsg = "入力は 0-9"
        Me.txtSI77.NnsNextFocus = True
        Me.txtSI77.NnsOnlyChar = ""
        Me.txtSI77.NnsSelAll = True
        Me.txtSI77.Nnsﾏｲﾅｽ = False
        Me.txtSI77.Size = New System.Drawing.Size(30, 22)
        Me.txtSI77.TabIndex = 218
        Me.txtSI77.Tag = "21"
        Me.txtSI77.Text = " "
        Me.txtSI77.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI77.Visible = False
        '
        'lblSI77
        '
        Me.lblSI77.BackColor = System.Drawing.Color.Transparent
        Me.lblSI77.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI77.Location = New System.Drawing.Point(448, 305)
        Me.lblSI77.Name = "lblSI77"
        Me.lblSI77.Size = New System.Drawing.Size(152, 22)
        Me.lblSI77.TabIndex = 219
        Me.lblSI77.Text = "営農形態："
        Me.lblSI77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI77.Visible = False
        '
        'txtSI76
        '
        Me.txtSI76.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI76.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI76.Location = New System.Drawing.Point(606, 280)
        Me.txtSI76.MaxLength = 2
        Me.txtSI76.Name = "txtSI76"
        Me.txtSI76.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSI76.NnsDecimal = 0
        Me.txtSI76.NnsDefault = ""
        Me.txtSI76.NnsErrValue = False
        Me.txtSI76.NnsExitCheck = True
        Me.txtSI76.NnsFormat = ""
        Me.txtSI76.NnsMaxByte = 2
        Me.txtSI76.NnsMaxValue = CType(99, Decimal)
        Me.txtSI76.NnsMinValue = CType(0, Decimal)
        Me.txtSI76.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSI76.NnsMsg = "入力は 0-99"
        Me.txtSI76.NnsNextFocus = True
        Me.txtSI76.NnsOnlyChar = ""
        Me.txtSI76.NnsSelAll = True
        Me.txtSI76.Nnsﾏｲﾅｽ = False
        Me.txtSI76.Size = New System.Drawing.Size(30, 22)
        Me.txtSI76.TabIndex = 216
        Me.txtSI76.Tag = "21"
        Me.txtSI76.Text = " "
        Me.txtSI76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI76.Visible = False
        '
        'lblSI76
        '
        Me.lblSI76.BackColor = System.Drawing.Color.Transparent
        Me.lblSI76.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI76.Location = New System.Drawing.Point(448, 280)
        Me.lblSI76.Name = "lblSI76"
        Me.lblSI76.Size = New System.Drawing.Size(152, 22)
        Me.lblSI76.TabIndex = 217
        Me.lblSI76.Text = "農協ｺｰﾄﾞ(End)："
        Me.lblSI76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI76.Visible = False
        '
        'txtSI75
        '
        Me.txtSI75.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI75.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI75.Location = New System.Drawing.Point(606, 255)
        Me.txtSI75.MaxLength = 2
        Me.txtSI75.Name = "txtSI75"
        Me.txtSI75.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSI75.NnsDecimal = 0
        Me.txtSI75.NnsDefault = ""
        Me.txtSI75.NnsErrValue = False
        Me.txtSI75.NnsExitCheck = True
        Me.txtSI75.NnsFormat = ""
        Me.txtSI75.NnsMaxByte = 2
        Me.txtSI75.NnsMaxValue = CType(99, Decimal)
        Me.txtSI75.NnsMinValue = CType(0, Decimal)
        Me.txtSI75.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSI75.NnsMsg = "入力は 0-99"
        Me.txtSI75.NnsNextFocus = True
        Me.txtSI75.NnsOnlyChar = ""
        Me.txtSI75.NnsSelAll = True
        Me.txtSI75.Nnsﾏｲﾅｽ = False
        Me.txtSI75.Size = New System.Drawing.Size(30, 22)
        Me.txtSI75.TabIndex = 214
        Me.txtSI75.Tag = "21"
        Me.txtSI75.Text = " "
        Me.txtSI75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI75.Visible = False
        '
        'lblSI75
        '
        Me.lblSI75.BackColor = System.Drawing.Color.Transparent
        Me.lblSI75.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI75.Location = New System.Drawing.Point(448, 255)
        Me.lblSI75.Name = "lblSI75"
        Me.lblSI75.Size = New System.Drawing.Size(152, 22)
        Me.lblSI75.TabIndex = 215
        Me.lblSI75.Text = "農協ｺｰﾄﾞ(Start) ："
        Me.lblSI75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI75.Visible = False
        '
        'txtSI74
        '
        Me.txtSI74.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI74.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI74.Location = New System.Drawing.Point(606, 230)
        Me.txtSI74.MaxLength = 2
        Me.txtSI74.Name = "txtSI74"
        Me.txtSI74.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSI74.NnsDecimal = 0
        Me.txtSI74.NnsDefault = ""
        Me.txtSI74.NnsErrValue = False
        Me.txtSI74.NnsExitCheck = True
        Me.txtSI74.NnsFormat = ""
        Me.txtSI74.NnsMaxByte = 2
        Me.txtSI74.NnsMaxValue = CType(99, Decimal)
        Me.txtSI74.NnsMinValue = CType(0, Decimal)
        Me.txtSI74.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSI74.NnsMsg = "入力は 0-99"
        Me.txtSI74.NnsNextFocus = True
        Me.txtSI74.NnsOnlyChar = ""
        Me.txtSI74.NnsSelAll = True
        Me.txtSI74.Nnsﾏｲﾅｽ = False
        Me.txtSI74.Size = New System.Drawing.Size(30, 22)
        Me.txtSI74.TabIndex = 212
        Me.txtSI74.Tag = "21"
        Me.txtSI74.Text = " "
        Me.txtSI74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI74.Visible = False
        '
        'lblSI74
        '
        Me.lblSI74.BackColor = System.Drawing.Color.Transparent
        Me.lblSI74.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI74.Location = New System.Drawing.Point(448, 230)
        Me.lblSI74.Name = "lblSI74"
        Me.lblSI74.Size = New System.Drawing.Size(152, 22)
        Me.lblSI74.TabIndex = 213
        Me.lblSI74.Text = "生産者区分："
        Me.lblSI74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI74.Visible = False
        '
        'txtSI73
        '
        Me.txtSI73.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI73.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI73.Location = New System.Drawing.Point(606, 205)
        Me.txtSI73.MaxLength = 13
        Me.txtSI73.Name = "txtSI73"
        Me.txtSI73.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtSI73.NnsDecimal = 0
        Me.txtSI73.NnsDefault = ""
        Me.txtSI73.NnsErrValue = False
        Me.txtSI73.NnsExitCheck = True
        Me.txtSI73.NnsFormat = ""
        Me.txtSI73.NnsMaxByte = 13
        Me.txtSI73.NnsMaxValue = CType(9999999999999, Decimal)
        Me.txtSI73.NnsMinValue = CType(0, Decimal)
        Me.txtSI73.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtSI73.NnsMsg = "入力は 0-9999999999999"
        Me.txtSI73.NnsNextFocus = True
        Me.txtSI73.NnsOnlyChar = ""
        Me.txtSI73.NnsSelAll = True
        Me.txtSI73.Nnsﾏｲﾅｽ = False
        Me.txtSI73.Size = New System.Drawing.Size(120, 22)
        Me.txtSI73.TabIndex = 210
        Me.txtSI73.Tag = "21"
        Me.txtSI73.Text = "1234567890123"
        Me.txtSI73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI73.Visible = False
        '
        'lblSI73
        '
        Me.lblSI73.BackColor = System.Drawing.Color.Transparent
        Me.lblSI73.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI73.Location = New System.Drawing.Point(448, 205)
        Me.lblSI73.Name = "lblSI73"
        Me.lblSI73.Size = New System.Drawing.Size(152, 22)
        Me.lblSI73.TabIndex = 211
        Me.lblSI73.Text = "組合員ｺｰﾄﾞ："
        Me.lblSI73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI73.Visible = False
        '
        'lbl2SI29
        '
        Me.lbl2SI29.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI29.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI29.Location = New System.Drawing.Point(162, 283)
        Me.lbl2SI29.Name = "lbl2SI29"
        Me.lbl2SI29.Size = New System.Drawing.Size(91, 19)
        Me.lbl2SI29.TabIndex = 144
        Me.lbl2SI29.Text = " 0.普通　1.当座"
        Me.lbl2SI29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI29.Visible = False
        '
        'lblSI30
        '
        Me.lblSI30.BackColor = System.Drawing.Color.Transparent
        Me.lblSI30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI30.Location = New System.Drawing.Point(252, 280)
        Me.lblSI30.Name = "lblSI30"
        Me.lblSI30.Size = New System.Drawing.Size(152, 22)
        Me.lblSI30.TabIndex = 135
        Me.lblSI30.Text = "口座番号："
        Me.lblSI30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI30.Visible = False
        '
        'lblCYOUAINM
        '
        Me.lblCYOUAINM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCYOUAINM.ForeColor = System.Drawing.Color.Gray
        Me.lblCYOUAINM.Location = New System.Drawing.Point(668, 156)
        Me.lblCYOUAINM.Name = "lblCYOUAINM"
        Me.lblCYOUAINM.Size = New System.Drawing.Size(220, 22)
        Me.lblCYOUAINM.TabIndex = 208
        Me.lblCYOUAINM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCYOUAINM.Visible = False
        '
        'lblCYOUAI
        '
        Me.lblCYOUAI.BackColor = System.Drawing.Color.Transparent
        Me.lblCYOUAI.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCYOUAI.Location = New System.Drawing.Point(448, 155)
        Me.lblCYOUAI.Name = "lblCYOUAI"
        Me.lblCYOUAI.Size = New System.Drawing.Size(152, 22)
        Me.lblCYOUAI.TabIndex = 207
        Me.lblCYOUAI.Text = "帳合先*："
        Me.lblCYOUAI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCYOUAI.Visible = False
        '
        'txtCYOUAICD
        '
        Me.txtCYOUAICD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCYOUAICD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCYOUAICD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCYOUAICD.Location = New System.Drawing.Point(606, 155)
        Me.txtCYOUAICD.MaxLength = 6
        Me.txtCYOUAICD.Name = "txtCYOUAICD"
        Me.txtCYOUAICD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全て
        Me.txtCYOUAICD.NnsDecimal = 0
        Me.txtCYOUAICD.NnsDefault = ""
        Me.txtCYOUAICD.NnsErrValue = False
        Me.txtCYOUAICD.NnsExitCheck = True
        Me.txtCYOUAICD.NnsFormat = ""
        Me.txtCYOUAICD.NnsMaxByte = 6
        Me.txtCYOUAICD.NnsMaxValue = CType(999999, Decimal)
        Me.txtCYOUAICD.NnsMinValue = CType(0, Decimal)
        Me.txtCYOUAICD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角
        Me.txtCYOUAICD.NnsMsg = "入力は 0-999999 です。"
        Me.txtCYOUAICD.NnsNextFocus = True
        Me.txtCYOUAICD.NnsOnlyChar = ""
        Me.txtCYOUAICD.NnsSelAll = True
        Me.txtCYOUAICD.Nnsﾏｲﾅｽ = False
        Me.txtCYOUAICD.Size = New System.Drawing.Size(60, 22)
        Me.txtCYOUAICD.TabIndex = 209
        Me.txtCYOUAICD.Tag = "2"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
