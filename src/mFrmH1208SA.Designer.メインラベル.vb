Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'このプロシージャの修正には Windows フォーム デザイナーを使用してください。  
    'コード エディターを使って修正しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtSI28
        '
        Me.txtSI28.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI28.NnsMsg = "入力は 1-99999　です。"
        Me.txtSI28.NnsNextFocus = True
        Me.txtSI28.NnsOnlyChar = ""
        Me.txtSI28.NnsSelAll = True
        Me.txtSI28.Nnsﾏｲﾅｽ = False
        Me.txtSI28.Size = New System.Drawing.Size(53, 22)
        Me.txtSI28.TabIndex = 106
        Me.txtSI28.Tag = "28"
        Me.txtSI28.Text = "支店ｺｰﾄﾞ"
        Me.txtSI28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI28.Visible = False
        '
        'txtSI32
        '
        Me.txtSI32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI32.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI32.Location = New System.Drawing.Point(162, 330)
        Me.txtSI32.Name = "txtSI32"
        Me.txtSI32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI32.NnsDecimal = 0
        Me.txtSI32.NnsDefault = ""
        Me.txtSI32.NnsErrValue = False
        Me.txtSI32.NnsExitCheck = True
        Me.txtSI32.NnsFormat = ""
        Me.txtSI32.NnsMaxByte = 20
        Me.txtSI32.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSI32.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtSI32.NnsMsg = ""
        Me.txtSI32.NnsNextFocus = True
        Me.txtSI32.NnsOnlyChar = ""
        Me.txtSI32.NnsSelAll = True
        Me.txtSI32.Nnsﾏｲﾅｽ = False
        Me.txtSI32.Size = New System.Drawing.Size(234, 22)
        Me.txtSI32.TabIndex = 113
        Me.txtSI32.Tag = "32"
        Me.txtSI32.Text = "カナ"
        Me.txtSI32.Visible = False
        '
        'txtSI27
        '
        Me.txtSI27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI27.Location = New System.Drawing.Point(237, 255)
        Me.txtSI27.Name = "txtSI27"
        Me.txtSI27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI27.NnsDecimal = 0
        Me.txtSI27.NnsDefault = ""
        Me.txtSI27.NnsErrValue = False
        Me.txtSI27.NnsExitCheck = True
        Me.txtSI27.NnsFormat = ""
        Me.txtSI27.NnsMaxByte = 30
        Me.txtSI27.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI27.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtSI27.NnsMsg = ""
        Me.txtSI27.NnsNextFocus = True
        Me.txtSI27.NnsOnlyChar = ""
        Me.txtSI27.NnsSelAll = True
        Me.txtSI27.Nnsﾏｲﾅｽ = False
        Me.txtSI27.Size = New System.Drawing.Size(265, 22)
        Me.txtSI27.TabIndex = 107
        Me.txtSI27.Tag = "27"
        Me.txtSI27.Text = "支店"
        Me.txtSI27.Visible = False
        '
        'txtSI31
        '
        Me.txtSI31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI31.Location = New System.Drawing.Point(162, 305)
        Me.txtSI31.Name = "txtSI31"
        Me.txtSI31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI31.NnsDecimal = 0
        Me.txtSI31.NnsDefault = ""
        Me.txtSI31.NnsErrValue = False
        Me.txtSI31.NnsExitCheck = True
        Me.txtSI31.NnsFormat = ""
        Me.txtSI31.NnsMaxByte = 30
        Me.txtSI31.NnsMaxValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txtSI31.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtSI31.NnsMsg = ""
        Me.txtSI31.NnsNextFocus = True
        Me.txtSI31.NnsOnlyChar = ""
        Me.txtSI31.NnsSelAll = True
        Me.txtSI31.Nnsﾏｲﾅｽ = False
        Me.txtSI31.Size = New System.Drawing.Size(234, 22)
        Me.txtSI31.TabIndex = 112
        Me.txtSI31.Tag = "31"
        Me.txtSI31.Text = "名義人"
        Me.txtSI31.Visible = False
        '
        'txtSI26
        '
        Me.txtSI26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI26.Location = New System.Drawing.Point(162, 230)
        Me.txtSI26.Name = "txtSI26"
        Me.txtSI26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI26.NnsDecimal = 0
        Me.txtSI26.NnsDefault = ""
        Me.txtSI26.NnsErrValue = False
        Me.txtSI26.NnsExitCheck = True
        Me.txtSI26.NnsFormat = ""
        Me.txtSI26.NnsMaxByte = 5
        Me.txtSI26.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI26.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI26.NnsMsg = "入力は 1-99999　です。"
        Me.txtSI26.NnsNextFocus = True
        Me.txtSI26.NnsOnlyChar = ""
        Me.txtSI26.NnsSelAll = True
        Me.txtSI26.Nnsﾏｲﾅｽ = False
        Me.txtSI26.Size = New System.Drawing.Size(53, 22)
        Me.txtSI26.TabIndex = 103
        Me.txtSI26.Tag = "26"
        Me.txtSI26.Text = "99999"
        Me.txtSI26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI26.Visible = False
        '
        'lblSI34
        '
        Me.lblSI34.BackColor = System.Drawing.Color.Transparent
        Me.lblSI34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI34.Location = New System.Drawing.Point(10, 380)
        Me.lblSI34.Name = "lblSI34"
        Me.lblSI34.Size = New System.Drawing.Size(152, 22)
        Me.lblSI34.TabIndex = 158
        Me.lblSI34.Text = "（3万未満）："
        Me.lblSI34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI34.Visible = False
        '
        'lblSI33
        '
        Me.lblSI33.BackColor = System.Drawing.Color.Transparent
        Me.lblSI33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI33.Location = New System.Drawing.Point(10, 355)
        Me.lblSI33.Name = "lblSI33"
        Me.lblSI33.Size = New System.Drawing.Size(152, 22)
        Me.lblSI33.TabIndex = 154
        Me.lblSI33.Text = "手数料（3万以上）："
        Me.lblSI33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI33.Visible = False
        '
        'lblSI32
        '
        Me.lblSI32.BackColor = System.Drawing.Color.Transparent
        Me.lblSI32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI32.Location = New System.Drawing.Point(10, 330)
        Me.lblSI32.Name = "lblSI32"
        Me.lblSI32.Size = New System.Drawing.Size(152, 22)
        Me.lblSI32.TabIndex = 148
        Me.lblSI32.Text = "カナ："
        Me.lblSI32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI32.Visible = False
        '
        'lbl2SI24
        '
        Me.lbl2SI24.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI24.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI24.Location = New System.Drawing.Point(652, 56)
        Me.lbl2SI24.Name = "lbl2SI24"
        Me.lbl2SI24.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI24.TabIndex = 140
        Me.lbl2SI24.Text = "0.切捨　1.四捨五入　2：切上"
        Me.lbl2SI24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI24.Visible = False
        '
        'lbl2SI15
        '
        Me.lbl2SI15.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI15.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI15.Location = New System.Drawing.Point(854, 80)
        Me.lbl2SI15.Name = "lbl2SI15"
        Me.lbl2SI15.Size = New System.Drawing.Size(76, 22)
        Me.lbl2SI15.TabIndex = 143
        Me.lbl2SI15.Text = " 99：月末　"
        Me.lbl2SI15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI15.Visible = False
        '
        'lblSI31
        '
        Me.lblSI31.BackColor = System.Drawing.Color.Transparent
        Me.lblSI31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI31.Location = New System.Drawing.Point(10, 305)
        Me.lblSI31.Name = "lblSI31"
        Me.lblSI31.Size = New System.Drawing.Size(152, 22)
        Me.lblSI31.TabIndex = 139
        Me.lblSI31.Text = "名義人　氏名："
        Me.lblSI31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI31.Visible = False
        '
        'lblSI29
        '
        Me.lblSI29.BackColor = System.Drawing.Color.Transparent
        Me.lblSI29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI29.Location = New System.Drawing.Point(10, 280)
        Me.lblSI29.Name = "lblSI29"
        Me.lblSI29.Size = New System.Drawing.Size(152, 22)
        Me.lblSI29.TabIndex = 131
        Me.lblSI29.Text = "口座区分："
        Me.lblSI29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI29.Visible = False
        '
        'lblSI28
        '
        Me.lblSI28.BackColor = System.Drawing.Color.Transparent
        Me.lblSI28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI28.Location = New System.Drawing.Point(10, 255)
        Me.lblSI28.Name = "lblSI28"
        Me.lblSI28.Size = New System.Drawing.Size(152, 22)
        Me.lblSI28.TabIndex = 125
        Me.lblSI28.Text = "　　　支店："
        Me.lblSI28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI28.Visible = False
        '
        'lblSI26
        '
        Me.lblSI26.BackColor = System.Drawing.Color.Transparent
        Me.lblSI26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI26.Location = New System.Drawing.Point(10, 230)
        Me.lblSI26.Name = "lblSI26"
        Me.lblSI26.Size = New System.Drawing.Size(152, 22)
        Me.lblSI26.TabIndex = 126
        Me.lblSI26.Text = "振込先　銀行："
        Me.lblSI26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI26.Visible = False
        '
        'lblSI11
        '
        Me.lblSI11.BackColor = System.Drawing.Color.Transparent
        Me.lblSI11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI11.Location = New System.Drawing.Point(10, 205)
        Me.lblSI11.Name = "lblSI11"
        Me.lblSI11.Size = New System.Drawing.Size(152, 22)
        Me.lblSI11.TabIndex = 121
        Me.lblSI11.Text = "ﾒｰﾙ："
        Me.lblSI11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI11.Visible = False
        '
        'txtSI12
        '
        Me.txtSI12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI12.Location = New System.Drawing.Point(387, 80)
        Me.txtSI12.Name = "txtSI12"
        Me.txtSI12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI12.NnsDecimal = 0
        Me.txtSI12.NnsDefault = ""
        Me.txtSI12.NnsErrValue = False
        Me.txtSI12.NnsExitCheck = True
        Me.txtSI12.NnsFormat = ""
        Me.txtSI12.NnsMaxByte = 2
        Me.txtSI12.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI12.NnsMsg = ""
        Me.txtSI12.NnsNextFocus = True
        Me.txtSI12.NnsOnlyChar = ""
        Me.txtSI12.NnsSelAll = True
        Me.txtSI12.Nnsﾏｲﾅｽ = False
        Me.txtSI12.Size = New System.Drawing.Size(30, 22)
        Me.txtSI12.TabIndex = 95
        Me.txtSI12.Tag = "12"
        Me.txtSI12.Text = "99"
        Me.txtSI12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI12.Visible = False
        '
        'lblSI10
        '
        Me.lblSI10.BackColor = System.Drawing.Color.Transparent
        Me.lblSI10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI10.Location = New System.Drawing.Point(10, 180)
        Me.lblSI10.Name = "lblSI10"
        Me.lblSI10.Size = New System.Drawing.Size(152, 22)
        Me.lblSI10.TabIndex = 117
        Me.lblSI10.Text = "FAX番号："
        Me.lblSI10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI10.Visible = False
        '
        'txtSI11
        '
        Me.txtSI11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI11.Location = New System.Drawing.Point(162, 205)
        Me.txtSI11.MaxLength = 50
        Me.txtSI11.Name = "txtSI11"
        Me.txtSI11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI11.NnsDecimal = 0
        Me.txtSI11.NnsDefault = ""
        Me.txtSI11.NnsErrValue = False
        Me.txtSI11.NnsExitCheck = True
        Me.txtSI11.NnsFormat = ""
        Me.txtSI11.NnsMaxByte = 50
        Me.txtSI11.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtSI11.NnsMsg = ""
        Me.txtSI11.NnsNextFocus = True
        Me.txtSI11.NnsOnlyChar = ""
        Me.txtSI11.NnsSelAll = True
        Me.txtSI11.Nnsﾏｲﾅｽ = False
        Me.txtSI11.Size = New System.Drawing.Size(324, 22)
        Me.txtSI11.TabIndex = 102
        Me.txtSI11.Tag = "11"
        Me.txtSI11.Text = "ﾒｰﾙ"
        Me.txtSI11.Visible = False
        '
        'lblSI9
        '
        Me.lblSI9.BackColor = System.Drawing.Color.Transparent
        Me.lblSI9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI9.Location = New System.Drawing.Point(10, 155)
        Me.lblSI9.Name = "lblSI9"
        Me.lblSI9.Size = New System.Drawing.Size(152, 22)
        Me.lblSI9.TabIndex = 111
        Me.lblSI9.Text = "電話番号："
        Me.lblSI9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI9.Visible = False
        '
        'txtSI10
        '
        Me.txtSI10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI10.Location = New System.Drawing.Point(162, 180)
        Me.txtSI10.MaxLength = 15
        Me.txtSI10.Name = "txtSI10"
        Me.txtSI10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI10.NnsDecimal = 0
        Me.txtSI10.NnsDefault = ""
        Me.txtSI10.NnsErrValue = False
        Me.txtSI10.NnsExitCheck = True
        Me.txtSI10.NnsFormat = ""
        Me.txtSI10.NnsMaxByte = 15
        Me.txtSI10.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSI10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TEL
        Me.txtSI10.NnsMsg = ""
        Me.txtSI10.NnsNextFocus = True
        Me.txtSI10.NnsOnlyChar = ""
        Me.txtSI10.NnsSelAll = True
        Me.txtSI10.Nnsﾏｲﾅｽ = False
        Me.txtSI10.Size = New System.Drawing.Size(161, 22)
        Me.txtSI10.TabIndex = 99
        Me.txtSI10.Tag = "10"
        Me.txtSI10.Text = "ファックス"
        Me.txtSI10.Visible = False
        '
        'lblSI8
        '
        Me.lblSI8.BackColor = System.Drawing.Color.Transparent
        Me.lblSI8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI8.Location = New System.Drawing.Point(10, 130)
        Me.lblSI8.Name = "lblSI8"
        Me.lblSI8.Size = New System.Drawing.Size(152, 22)
        Me.lblSI8.TabIndex = 105
        Me.lblSI8.Text = "住所2："
        Me.lblSI8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI8.Visible = False
        '
        'txtSI9
        '
        Me.txtSI9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI9.Location = New System.Drawing.Point(162, 155)
        Me.txtSI9.Name = "txtSI9"
        Me.txtSI9.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI9.NnsDecimal = 0
        Me.txtSI9.NnsDefault = ""
        Me.txtSI9.NnsErrValue = False
        Me.txtSI9.NnsExitCheck = True
        Me.txtSI9.NnsFormat = ""
        Me.txtSI9.NnsMaxByte = 15
        Me.txtSI9.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSI9.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI9.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtSI9.NnsMsg = ""
        Me.txtSI9.NnsNextFocus = True
        Me.txtSI9.NnsOnlyChar = ""
        Me.txtSI9.NnsSelAll = True
        Me.txtSI9.Nnsﾏｲﾅｽ = False
        Me.txtSI9.Size = New System.Drawing.Size(163, 22)
        Me.txtSI9.TabIndex = 98
        Me.txtSI9.Tag = "9"
        Me.txtSI9.Text = "03-1254-1234"
        Me.txtSI9.Visible = False
        '
        'lblSI7
        '
        Me.lblSI7.BackColor = System.Drawing.Color.Transparent
        Me.lblSI7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI7.Location = New System.Drawing.Point(10, 105)
        Me.lblSI7.Name = "lblSI7"
        Me.lblSI7.Size = New System.Drawing.Size(152, 22)
        Me.lblSI7.TabIndex = 101
        Me.lblSI7.Text = "住所1："
        Me.lblSI7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI7.Visible = False
        '
        'txtSI8
        '
        Me.txtSI8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI8.Location = New System.Drawing.Point(162, 130)
        Me.txtSI8.Name = "txtSI8"
        Me.txtSI8.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI8.NnsDecimal = 0
        Me.txtSI8.NnsDefault = ""
        Me.txtSI8.NnsErrValue = False
        Me.txtSI8.NnsExitCheck = True
        Me.txtSI8.NnsFormat = ""
        Me.txtSI8.NnsMaxByte = 50
        Me.txtSI8.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI8.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI8.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtSI8.NnsMsg = ""
        Me.txtSI8.NnsNextFocus = True
        Me.txtSI8.NnsOnlyChar = ""
        Me.txtSI8.NnsSelAll = True
        Me.txtSI8.Nnsﾏｲﾅｽ = False
        Me.txtSI8.Size = New System.Drawing.Size(283, 22)
        Me.txtSI8.TabIndex = 97
        Me.txtSI8.Tag = "8"
        Me.txtSI8.Text = "住所2"
        Me.txtSI8.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(152, 22)
        Me.Label3.TabIndex = 100
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'txtSI7
        '
        Me.txtSI7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI7.Location = New System.Drawing.Point(162, 105)
        Me.txtSI7.Name = "txtSI7"
        Me.txtSI7.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI7.NnsDecimal = 0
        Me.txtSI7.NnsDefault = ""
        Me.txtSI7.NnsErrValue = False
        Me.txtSI7.NnsExitCheck = True
        Me.txtSI7.NnsFormat = ""
        Me.txtSI7.NnsMaxByte = 50
        Me.txtSI7.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtSI7.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI7.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtSI7.NnsMsg = ""
        Me.txtSI7.NnsNextFocus = True
        Me.txtSI7.NnsOnlyChar = ""
        Me.txtSI7.NnsSelAll = True
        Me.txtSI7.Nnsﾏｲﾅｽ = False
        Me.txtSI7.Size = New System.Drawing.Size(283, 22)
        Me.txtSI7.TabIndex = 96
        Me.txtSI7.Tag = "7"
        Me.txtSI7.Text = "住所1"
        Me.txtSI7.Visible = False
        '
        'lblKANA
        '
        Me.lblKANA.BackColor = System.Drawing.Color.Transparent
        Me.lblKANA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKANA.Location = New System.Drawing.Point(10, 30)
        Me.lblKANA.Name = "lblKANA"
        Me.lblKANA.Size = New System.Drawing.Size(152, 22)
        Me.lblKANA.TabIndex = 93
        Me.lblKANA.Text = "　　　　（仮名）:"
        Me.lblKANA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKANA.Visible = False
        '
        'txtSI5
        '
        Me.txtSI5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSI5.Location = New System.Drawing.Point(162, 55)
        Me.txtSI5.MaxLength = 20
        Me.txtSI5.Name = "txtSI5"
        Me.txtSI5.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI5.NnsDecimal = 0
        Me.txtSI5.NnsDefault = ""
        Me.txtSI5.NnsErrValue = False
        Me.txtSI5.NnsExitCheck = True
        Me.txtSI5.NnsFormat = ""
        Me.txtSI5.NnsMaxByte = 20
        Me.txtSI5.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSI5.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI5.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtSI5.NnsMsg = ""
        Me.txtSI5.NnsNextFocus = True
        Me.txtSI5.NnsOnlyChar = ""
        Me.txtSI5.NnsSelAll = True
        Me.txtSI5.Nnsﾏｲﾅｽ = False
        Me.txtSI5.Size = New System.Drawing.Size(256, 22)
        Me.txtSI5.TabIndex = 92
        Me.txtSI5.Tag = "5"
        Me.txtSI5.Text = "代表者"
        Me.txtSI5.Visible = False
        '
        'lbl2LEVELNO
        '
        Me.lbl2LEVELNO.BackColor = System.Drawing.Color.Transparent
        Me.lbl2LEVELNO.ForeColor = System.Drawing.Color.Gray
        Me.lbl2LEVELNO.Location = New System.Drawing.Point(162, 123)
        Me.lbl2LEVELNO.Name = "lbl2LEVELNO"
        Me.lbl2LEVELNO.Size = New System.Drawing.Size(272, 22)
        Me.lbl2LEVELNO.TabIndex = 87
        Me.lbl2LEVELNO.Text = " "
        Me.lbl2LEVELNO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2LEVELNO.Visible = False
        '
        'lblSI6
        '
        Me.lblSI6.BackColor = System.Drawing.Color.Transparent
        Me.lblSI6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI6.Location = New System.Drawing.Point(10, 80)
        Me.lblSI6.Name = "lblSI6"
        Me.lblSI6.Size = New System.Drawing.Size(152, 22)
        Me.lblSI6.TabIndex = 86
        Me.lblSI6.Text = "郵便番号："
        Me.lblSI6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI6.Visible = False
        '
        'lblSI5
        '
        Me.lblSI5.BackColor = System.Drawing.Color.Transparent
        Me.lblSI5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI5.Location = New System.Drawing.Point(10, 55)
        Me.lblSI5.Name = "lblSI5"
        Me.lblSI5.Size = New System.Drawing.Size(152, 22)
        Me.lblSI5.TabIndex = 88
        Me.lblSI5.Text = "代表者名:"
        Me.lblSI5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI5.Visible = False
        '
        'lblNM
        '
        Me.lblNM.BackColor = System.Drawing.Color.Transparent
        Me.lblNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNM.Location = New System.Drawing.Point(10, 10)
        Me.lblNM.Name = "lblNM"
        Me.lblNM.Size = New System.Drawing.Size(152, 22)
        Me.lblNM.TabIndex = 89
        Me.lblNM.Text = "仕入先名（漢字）:"
        Me.lblNM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNM.Visible = False
        '
        'txtNM
        '
        Me.txtNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNM.Location = New System.Drawing.Point(162, 5)
        Me.txtNM.MaxLength = 20
        Me.txtNM.Name = "txtNM"
        Me.txtNM.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtNM.NnsDecimal = 0
        Me.txtNM.NnsDefault = ""
        Me.txtNM.NnsErrValue = False
        Me.txtNM.NnsExitCheck = True
        Me.txtNM.NnsFormat = ""
        Me.txtNM.NnsMaxByte = 20
        Me.txtNM.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtNM.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNM.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.txtNM.NnsMsg = ""
        Me.txtNM.NnsNextFocus = True
        Me.txtNM.NnsOnlyChar = ""
        Me.txtNM.NnsSelAll = True
        Me.txtNM.Nnsﾏｲﾅｽ = False
        Me.txtNM.Size = New System.Drawing.Size(324, 22)
        Me.txtNM.TabIndex = 90
        Me.txtNM.Tag = "3"
        Me.txtNM.Text = "ＡＢＣＤＥ１２３４５"
        Me.txtNM.Visible = False
        '
        'lblSI13
        '
        Me.lblSI13.BackColor = System.Drawing.Color.Transparent
        Me.lblSI13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI13.Location = New System.Drawing.Point(448, 180)
        Me.lblSI13.Name = "lblSI13"
        Me.lblSI13.Size = New System.Drawing.Size(152, 22)
        Me.lblSI13.TabIndex = 171
        Me.lblSI13.Text = "原価率："
        Me.lblSI13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI13.Visible = False
        '
        'lblSI24
        '
        Me.lblSI24.BackColor = System.Drawing.Color.Transparent
        Me.lblSI24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI24.Location = New System.Drawing.Point(448, 55)
        Me.lblSI24.Name = "lblSI24"
        Me.lblSI24.Size = New System.Drawing.Size(152, 22)
        Me.lblSI24.TabIndex = 168
        Me.lblSI24.Text = "税計算："
        Me.lblSI24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI24.Visible = False
        '
        'lblSI14
        '
        Me.lblSI14.BackColor = System.Drawing.Color.Transparent
        Me.lblSI14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI14.Location = New System.Drawing.Point(448, 10)
        Me.lblSI14.Name = "lblSI14"
        Me.lblSI14.Size = New System.Drawing.Size(152, 22)
        Me.lblSI14.TabIndex = 167
        Me.lblSI14.Text = "総額仕入先："
        Me.lblSI14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI14.Visible = False
        '
        'lblSI23
        '
        Me.lblSI23.BackColor = System.Drawing.Color.Transparent
        Me.lblSI23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI23.Location = New System.Drawing.Point(448, 30)
        Me.lblSI23.Name = "lblSI23"
        Me.lblSI23.Size = New System.Drawing.Size(152, 22)
        Me.lblSI23.TabIndex = 165
        Me.lblSI23.Text = "消費税区分："
        Me.lblSI23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI23.Visible = False
        '
        'lblSI15
        '
        Me.lblSI15.BackColor = System.Drawing.Color.Transparent
        Me.lblSI15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI15.Location = New System.Drawing.Point(448, 80)
        Me.lblSI15.Name = "lblSI15"
        Me.lblSI15.Size = New System.Drawing.Size(152, 22)
        Me.lblSI15.TabIndex = 172
        Me.lblSI15.Text = "締日1："
        Me.lblSI15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI15.Visible = False
        '
        'lblSI21
        '
        Me.lblSI21.BackColor = System.Drawing.Color.Transparent
        Me.lblSI21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI21.Location = New System.Drawing.Point(448, 130)
        Me.lblSI21.Name = "lblSI21"
        Me.lblSI21.Size = New System.Drawing.Size(152, 22)
        Me.lblSI21.TabIndex = 164
        Me.lblSI21.Text = "支払いｻｲﾄ遅れ月："
        Me.lblSI21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI21.Visible = False
        '
        'lblSI12
        '
        Me.lblSI12.BackColor = System.Drawing.Color.Transparent
        Me.lblSI12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI12.Location = New System.Drawing.Point(250, 80)
        Me.lblSI12.Name = "lblSI12"
        Me.lblSI12.Size = New System.Drawing.Size(152, 22)
        Me.lblSI12.TabIndex = 163
        Me.lblSI12.Text = "地区区分："
        Me.lblSI12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI12.Visible = False
        '
        'lblSI22
        '
        Me.lblSI22.BackColor = System.Drawing.Color.Transparent
        Me.lblSI22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI22.Location = New System.Drawing.Point(614, 131)
        Me.lblSI22.Name = "lblSI22"
        Me.lblSI22.Size = New System.Drawing.Size(152, 22)
        Me.lblSI22.TabIndex = 162
        Me.lblSI22.Text = "日："
        Me.lblSI22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI22.Visible = False
        '
        'TabEtc
        '
        Me.TabEtc.Controls.Add(Me.txtSI35)
        Me.TabEtc.Controls.Add(Me.lbl2SI35)
        Me.TabEtc.Controls.Add(Me.lblSI35)
        Me.TabEtc.Controls.Add(Me.lbl2SI36_石丸)
        Me.TabEtc.Controls.Add(Me.txtSI65)
        Me.TabEtc.Controls.Add(Me.lblSI65)
        Me.TabEtc.Controls.Add(Me.txtSI64)
        Me.TabEtc.Controls.Add(Me.lblSI64)
        Me.TabEtc.Controls.Add(Me.lblSI56)
        Me.TabEtc.Controls.Add(Me.txtSI56)
        Me.TabEtc.Controls.Add(Me.txtSI38)
        Me.TabEtc.Controls.Add(Me.txtSI37)
        Me.TabEtc.Controls.Add(Me.lblSI38)
        Me.TabEtc.Controls.Add(Me.lblSI37)
        Me.TabEtc.Controls.Add(Me.lbl2SI40)
        Me.TabEtc.Controls.Add(Me.lbl2SI36)
        Me.TabEtc.Controls.Add(Me.lbl2SI41)
        Me.TabEtc.Controls.Add(Me.txtSI49)
        Me.TabEtc.Controls.Add(Me.txtSI42)
        Me.TabEtc.Controls.Add(Me.txtSI39)
        Me.TabEtc.Controls.Add(Me.txtSI36)
        Me.TabEtc.Controls.Add(Me.txtSI41)
        Me.TabEtc.Controls.Add(Me.txtSI40)
        Me.TabEtc.Controls.Add(Me.lblT7)
        Me.TabEtc.Controls.Add(Me.lblT6)
        Me.TabEtc.Controls.Add(Me.lblT5)
        Me.TabEtc.Controls.Add(Me.lblT4)
        Me.TabEtc.Controls.Add(Me.lblT3)
        Me.TabEtc.Controls.Add(Me.lblT2)
        Me.TabEtc.Controls.Add(Me.lblT1)
        Me.TabEtc.Controls.Add(Me.lblSI41)
        Me.TabEtc.Controls.Add(Me.txtSI55)
        Me.TabEtc.Controls.Add(Me.txtSI45)
        Me.TabEtc.Controls.Add(Me.txtSI54)
        Me.TabEtc.Controls.Add(Me.txtSI44)
        Me.TabEtc.Controls.Add(Me.txtSI50)
        Me.TabEtc.Controls.Add(Me.txtSI53)
        Me.TabEtc.Controls.Add(Me.txtSI43)
        Me.TabEtc.Controls.Add(Me.txtSI48)
        Me.TabEtc.Controls.Add(Me.txtSI52)
        Me.TabEtc.Controls.Add(Me.txtSI47)
        Me.TabEtc.Controls.Add(Me.txtSI51)
        Me.TabEtc.Controls.Add(Me.txtSI46)
        Me.TabEtc.Controls.Add(Me.lblSｻｲｸﾙ)
        Me.TabEtc.Controls.Add(Me.lblSI42)
        Me.TabEtc.Controls.Add(Me.lblSI49)
        Me.TabEtc.Controls.Add(Me.lblＮｻｲｸﾙ)
        Me.TabEtc.Controls.Add(Me.lblSI40)
        Me.TabEtc.Controls.Add(Me.lblSI36)
        Me.TabEtc.Controls.Add(Me.lblSI39)
        Me.TabEtc.Controls.Add(Me.txtSI67)
        Me.TabEtc.Controls.Add(Me.lblSI67)
        Me.TabEtc.Controls.Add(Me.txtSI66)
        Me.TabEtc.Controls.Add(Me.lbl2SI66)
        Me.TabEtc.Controls.Add(Me.lblSI66)
        Me.TabEtc.Location = New System.Drawing.Point(4, 29)
        Me.TabEtc.Name = "TabEtc"
        Me.TabEtc.Padding = New System.Windows.Forms.Padding(3)
        Me.TabEtc.Size = New System.Drawing.Size(998, 439)
        Me.TabEtc.TabIndex = 1
        Me.TabEtc.Text = "そのた"
        Me.TabEtc.UseVisualStyleBackColor = True
        '
        'txtSI35
        '
        Me.txtSI35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI35.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI35.Location = New System.Drawing.Point(575, 75)
        Me.txtSI35.MaxLength = 2
        Me.txtSI35.Name = "txtSI35"
        Me.txtSI35.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI35.NnsDecimal = 0
        Me.txtSI35.NnsDefault = ""
        Me.txtSI35.NnsErrValue = False
        Me.txtSI35.NnsExitCheck = True
        Me.txtSI35.NnsFormat = ""
        Me.txtSI35.NnsMaxByte = 1
        Me.txtSI35.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI35.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI35.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI35.NnsMsg = "入力は 0,1　です。"
        Me.txtSI35.NnsNextFocus = True
        Me.txtSI35.NnsOnlyChar = ""
        Me.txtSI35.NnsSelAll = True
        Me.txtSI35.Nnsﾏｲﾅｽ = False
        Me.txtSI35.Size = New System.Drawing.Size(22, 22)
        Me.txtSI35.TabIndex = 268
        Me.txtSI35.Tag = "35"
        Me.txtSI35.Text = "発区分"
        Me.txtSI35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI35.Visible = False
        '
        'lbl2SI35
        '
        Me.lbl2SI35.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI35.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI35.Location = New System.Drawing.Point(603, 77)
        Me.lbl2SI35.Name = "lbl2SI35"
        Me.lbl2SI35.Size = New System.Drawing.Size(76, 22)
        Me.lbl2SI35.TabIndex = 270
        Me.lbl2SI35.Text = "1.発注しない"
        Me.lbl2SI35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI35.Visible = False
        '
        'lblSI35
        '
        Me.lblSI35.BackColor = System.Drawing.Color.Transparent
        Me.lblSI35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI35.Location = New System.Drawing.Point(418, 76)
        Me.lblSI35.Name = "lblSI35"
        Me.lblSI35.Size = New System.Drawing.Size(152, 22)
        Me.lblSI35.TabIndex = 269
        Me.lblSI35.Text = "発注区分："
        Me.lblSI35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI35.Visible = False
        '
        'lbl2SI36_石丸
        '
        Me.lbl2SI36_石丸.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI36_石丸.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI36_石丸.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI36_石丸.Location = New System.Drawing.Point(606, 52)
        Me.lbl2SI36_石丸.Name = "lbl2SI36_石丸"
        Me.lbl2SI36_石丸.Size = New System.Drawing.Size(320, 24)
        Me.lbl2SI36_石丸.TabIndex = 267
        Me.lbl2SI36_石丸.Text = "3：ＣＳＶ  4：ＰＤＦ　5：ﾒｰﾙ(CSV) 6：ﾒｰﾙ(PDF)　7：ｺｸﾖ(CSV)"
        Me.lbl2SI36_石丸.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI36_石丸.Visible = False
        '
        'txtSI65
        '
        Me.txtSI65.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI65.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI65.Location = New System.Drawing.Point(240, 344)
        Me.txtSI65.Name = "txtSI65"
        Me.txtSI65.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI65.NnsDecimal = 0
        Me.txtSI65.NnsDefault = ""
        Me.txtSI65.NnsErrValue = False
        Me.txtSI65.NnsExitCheck = True
        Me.txtSI65.NnsFormat = ""
        Me.txtSI65.NnsMaxByte = 10
        Me.txtSI65.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSI65.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI65.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DATE
        Me.txtSI65.NnsMsg = "入力は 日付　です。"
        Me.txtSI65.NnsNextFocus = True
        Me.txtSI65.NnsOnlyChar = ""
        Me.txtSI65.NnsSelAll = True
        Me.txtSI65.Nnsﾏｲﾅｽ = False
        Me.txtSI65.Size = New System.Drawing.Size(88, 22)
        Me.txtSI65.TabIndex = 266
        Me.txtSI65.Tag = "38"
        Me.txtSI65.Text = "1234/56/78"
        Me.txtSI65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI65.Visible = False
        '
        'lblSI65
        '
        Me.lblSI65.BackColor = System.Drawing.Color.Transparent
        Me.lblSI65.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI65.Location = New System.Drawing.Point(88, 344)
        Me.lblSI65.Name = "lblSI65"
        Me.lblSI65.Size = New System.Drawing.Size(152, 22)
        Me.lblSI65.TabIndex = 265
        Me.lblSI65.Text = "値引期間(End)  ："
        Me.lblSI65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI65.Visible = False
        '
        'txtSI64
        '
        Me.txtSI64.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI64.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI64.Location = New System.Drawing.Point(240, 320)
        Me.txtSI64.Name = "txtSI64"
        Me.txtSI64.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ALL
        Me.txtSI64.NnsDecimal = 0
        Me.txtSI64.NnsDefault = ""
        Me.txtSI64.NnsErrValue = False
        Me.txtSI64.NnsExitCheck = True
        Me.txtSI64.NnsFormat = ""
        Me.txtSI64.NnsMaxByte = 10
        Me.txtSI64.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSI64.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI64.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DATE
        Me.txtSI64.NnsMsg = "入力は 日付　です。"
        Me.txtSI64.NnsNextFocus = True
        Me.txtSI64.NnsOnlyChar = ""
        Me.txtSI64.NnsSelAll = True
        Me.txtSI64.Nnsﾏｲﾅｽ = False
        Me.txtSI64.Size = New System.Drawing.Size(88, 22)
        Me.txtSI64.TabIndex = 264
        Me.txtSI64.Tag = "38"
        Me.txtSI64.Text = "9999/99/99"
    End Sub

End Class
