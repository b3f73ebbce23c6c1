Partial Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。    
    'Windows フォーム デザイナーを使用して変更できます。    
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'txtSI64
        '
        Me.txtSI64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI64.Visible = False
        '
        'lblSI64
        '
        Me.lblSI64.BackColor = System.Drawing.Color.Transparent
        Me.lblSI64.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI64.Location = New System.Drawing.Point(88, 320)
        Me.lblSI64.Name = "lblSI64"
        Me.lblSI64.Size = New System.Drawing.Size(152, 22)
        Me.lblSI64.TabIndex = 263
        Me.lblSI64.Text = "値引期間(Start)："
        Me.lblSI64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI64.Visible = False
        '
        'lblSI56
        '
        Me.lblSI56.BackColor = System.Drawing.Color.Transparent
        Me.lblSI56.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI56.Location = New System.Drawing.Point(8, 129)
        Me.lblSI56.Name = "lblSI56"
        Me.lblSI56.Size = New System.Drawing.Size(152, 22)
        Me.lblSI56.TabIndex = 262
        Me.lblSI56.Text = "発注伝票行数："
        Me.lblSI56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI56.Visible = False
        '
        'txtSI56
        '
        Me.txtSI56.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI56.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI56.Location = New System.Drawing.Point(168, 130)
        Me.txtSI56.MaxLength = 3
        Me.txtSI56.Name = "txtSI56"
        Me.txtSI56.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI56.NnsDecimal = 0
        Me.txtSI56.NnsDefault = ""
        Me.txtSI56.NnsErrValue = False
        Me.txtSI56.NnsExitCheck = True
        Me.txtSI56.NnsFormat = ""
        Me.txtSI56.NnsMaxByte = 3
        Me.txtSI56.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI56.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI56.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI56.NnsMsg = ""
        Me.txtSI56.NnsNextFocus = True
        Me.txtSI56.NnsOnlyChar = ""
        Me.txtSI56.NnsSelAll = True
        Me.txtSI56.Nnsﾏｲﾅｽ = False
        Me.txtSI56.Size = New System.Drawing.Size(45, 22)
        Me.txtSI56.TabIndex = 261
        Me.txtSI56.Tag = "55"
        Me.txtSI56.Text = "n7"
        Me.txtSI56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI56.Visible = False
        '
        'txtSI38
        '
        Me.txtSI38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI38.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI38.Location = New System.Drawing.Point(412, 97)
        Me.txtSI38.Name = "txtSI38"
        Me.txtSI38.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI38.NnsDecimal = 0
        Me.txtSI38.NnsDefault = ""
        Me.txtSI38.NnsErrValue = False
        Me.txtSI38.NnsExitCheck = True
        Me.txtSI38.NnsFormat = ""
        Me.txtSI38.NnsMaxByte = 6
        Me.txtSI38.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.txtSI38.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI38.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.HARF_MODE
        Me.txtSI38.NnsMsg = "入力は 0-9999.99　です。"
        Me.txtSI38.NnsNextFocus = True
        Me.txtSI38.NnsOnlyChar = ""
        Me.txtSI38.NnsSelAll = True
        Me.txtSI38.Nnsﾏｲﾅｽ = False
        Me.txtSI38.Size = New System.Drawing.Size(87, 22)
        Me.txtSI38.TabIndex = 260
        Me.txtSI38.Tag = "38"
        Me.txtSI38.Text = "9999.99"
        Me.txtSI38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI38.Visible = False
        '
        'txtSI37
        '
        Me.txtSI37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI37.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI37.Location = New System.Drawing.Point(166, 98)
        Me.txtSI37.MaxLength = 6
        Me.txtSI37.Name = "txtSI37"
        Me.txtSI37.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI37.NnsDecimal = 0
        Me.txtSI37.NnsDefault = ""
        Me.txtSI37.NnsErrValue = False
        Me.txtSI37.NnsExitCheck = True
        Me.txtSI37.NnsFormat = ""
        Me.txtSI37.NnsMaxByte = 6
        Me.txtSI37.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSI37.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI37.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI37.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI37.NnsNextFocus = True
        Me.txtSI37.NnsOnlyChar = ""
        Me.txtSI37.NnsSelAll = True
        Me.txtSI37.Nnsﾏｲﾅｽ = False
        Me.txtSI37.Size = New System.Drawing.Size(87, 22)
        Me.txtSI37.TabIndex = 259
        Me.txtSI37.Tag = "37"
        Me.txtSI37.Text = "10000"
        Me.txtSI37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI37.Visible = False
        '
        'lblSI38
        '
        Me.lblSI38.BackColor = System.Drawing.Color.Transparent
        Me.lblSI38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI38.Location = New System.Drawing.Point(260, 97)
        Me.lblSI38.Name = "lblSI38"
        Me.lblSI38.Size = New System.Drawing.Size(152, 22)
        Me.lblSI38.TabIndex = 257
        Me.lblSI38.Text = "行処理料："
        Me.lblSI38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI38.Visible = False
        '
        'lblSI37
        '
        Me.lblSI37.BackColor = System.Drawing.Color.Transparent
        Me.lblSI37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI37.Location = New System.Drawing.Point(12, 99)
        Me.lblSI37.Name = "lblSI37"
        Me.lblSI37.Size = New System.Drawing.Size(152, 22)
        Me.lblSI37.TabIndex = 258
        Me.lblSI37.Text = "EOS基本料："
        Me.lblSI37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI37.Visible = False
        '
        'lbl2SI40
        '
        Me.lbl2SI40.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI40.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI40.Location = New System.Drawing.Point(607, 131)
        Me.lbl2SI40.Name = "lbl2SI40"
        Me.lbl2SI40.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI40.TabIndex = 254
        Me.lbl2SI40.Text = "1.発注書を和暦で印字"
        Me.lbl2SI40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI40.Visible = False
        '
        'lbl2SI36
        '
        Me.lbl2SI36.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI36.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI36.Location = New System.Drawing.Point(605, 28)
        Me.lbl2SI36.Name = "lbl2SI36"
        Me.lbl2SI36.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI36.TabIndex = 228
        Me.lbl2SI36.Text = "0：伝票　1：ＪＣＡ　2：ＦＡＸ"
        Me.lbl2SI36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI36.Visible = False
        '
        'lbl2SI41
        '
        Me.lbl2SI41.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI41.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI41.Location = New System.Drawing.Point(889, 130)
        Me.lbl2SI41.Name = "lbl2SI41"
        Me.lbl2SI41.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI41.TabIndex = 255
        Me.lbl2SI41.Text = "1.自動発注"
        Me.lbl2SI41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI41.Visible = False
        '
        'txtSI49
        '
        Me.txtSI49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI49.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI49.Location = New System.Drawing.Point(576, 231)
        Me.txtSI49.Name = "txtSI49"
        Me.txtSI49.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI49.NnsDecimal = 0
        Me.txtSI49.NnsDefault = ""
        Me.txtSI49.NnsErrValue = False
        Me.txtSI49.NnsExitCheck = True
        Me.txtSI49.NnsFormat = ""
        Me.txtSI49.NnsMaxByte = 1
        Me.txtSI49.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI49.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI49.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI49.NnsMsg = "入力は 0,1　です。"
        Me.txtSI49.NnsNextFocus = True
        Me.txtSI49.NnsOnlyChar = ""
        Me.txtSI49.NnsSelAll = True
        Me.txtSI49.Nnsﾏｲﾅｽ = False
        Me.txtSI49.Size = New System.Drawing.Size(30, 22)
        Me.txtSI49.TabIndex = 234
        Me.txtSI49.Tag = "49"
        Me.txtSI49.Text = "n1"
        Me.txtSI49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI49.Visible = False
        Me.txtSI49.WordWrap = False
        '
        'txtSI42
        '
        Me.txtSI42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI42.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI42.Location = New System.Drawing.Point(576, 190)
        Me.txtSI42.MaxLength = 1
        Me.txtSI42.Name = "txtSI42"
        Me.txtSI42.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI42.NnsDecimal = 0
        Me.txtSI42.NnsDefault = ""
        Me.txtSI42.NnsErrValue = False
        Me.txtSI42.NnsExitCheck = True
        Me.txtSI42.NnsFormat = ""
        Me.txtSI42.NnsMaxByte = 1
        Me.txtSI42.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI42.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI42.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI42.NnsMsg = "入力は 0,1　です。"
        Me.txtSI42.NnsNextFocus = True
        Me.txtSI42.NnsOnlyChar = ""
        Me.txtSI42.NnsSelAll = True
        Me.txtSI42.Nnsﾏｲﾅｽ = False
        Me.txtSI42.Size = New System.Drawing.Size(30, 22)
        Me.txtSI42.TabIndex = 225
        Me.txtSI42.Tag = "42"
        Me.txtSI42.Text = "99"
        Me.txtSI42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI42.Visible = False
        '
        'txtSI39
        '
        Me.txtSI39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI39.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI39.Location = New System.Drawing.Point(848, 23)
        Me.txtSI39.MaxLength = 2
        Me.txtSI39.Name = "txtSI39"
        Me.txtSI39.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI39.NnsDecimal = 0
        Me.txtSI39.NnsDefault = ""
        Me.txtSI39.NnsErrValue = False
        Me.txtSI39.NnsExitCheck = True
        Me.txtSI39.NnsFormat = ""
        Me.txtSI39.NnsMaxByte = 2
        Me.txtSI39.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI39.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI39.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI39.NnsMsg = "入力は 1-99　です。"
        Me.txtSI39.NnsNextFocus = True
        Me.txtSI39.NnsOnlyChar = ""
        Me.txtSI39.NnsSelAll = True
        Me.txtSI39.Nnsﾏｲﾅｽ = False
        Me.txtSI39.Size = New System.Drawing.Size(30, 22)
        Me.txtSI39.TabIndex = 222
        Me.txtSI39.Tag = "39"
        Me.txtSI39.Text = "発注明細書"
        Me.txtSI39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI39.Visible = False
        '
        'txtSI36
        '
        Me.txtSI36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI36.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI36.Location = New System.Drawing.Point(574, 28)
        Me.txtSI36.Name = "txtSI36"
        Me.txtSI36.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI36.NnsDecimal = 0
        Me.txtSI36.NnsDefault = ""
        Me.txtSI36.NnsErrValue = False
        Me.txtSI36.NnsExitCheck = True
        Me.txtSI36.NnsFormat = ""
        Me.txtSI36.NnsMaxByte = 1
        Me.txtSI36.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtSI36.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI36.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI36.NnsMsg = "入力は 0,1,2,3,4,5,6　です。"
        Me.txtSI36.NnsNextFocus = True
        Me.txtSI36.NnsOnlyChar = ""
        Me.txtSI36.NnsSelAll = True
        Me.txtSI36.Nnsﾏｲﾅｽ = False
        Me.txtSI36.Size = New System.Drawing.Size(22, 22)
        Me.txtSI36.TabIndex = 221
        Me.txtSI36.Tag = "36"
        Me.txtSI36.Text = "発方法"
        Me.txtSI36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI36.Visible = False
        '
        'txtSI41
        '
        Me.txtSI41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI41.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI41.Location = New System.Drawing.Point(850, 130)
        Me.txtSI41.MaxLength = 1
        Me.txtSI41.Name = "txtSI41"
        Me.txtSI41.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI41.NnsDecimal = 0
        Me.txtSI41.NnsDefault = ""
        Me.txtSI41.NnsErrValue = False
        Me.txtSI41.NnsExitCheck = True
        Me.txtSI41.NnsFormat = ""
        Me.txtSI41.NnsMaxByte = 1
        Me.txtSI41.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI41.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI41.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI41.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI41.NnsNextFocus = True
        Me.txtSI41.NnsOnlyChar = ""
        Me.txtSI41.NnsSelAll = True
        Me.txtSI41.Nnsﾏｲﾅｽ = False
        Me.txtSI41.Size = New System.Drawing.Size(22, 22)
        Me.txtSI41.TabIndex = 224
        Me.txtSI41.Tag = "41"
        Me.txtSI41.Text = "自動"
        Me.txtSI41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI41.Visible = False
        '
        'txtSI40
        '
        Me.txtSI40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI40.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI40.Location = New System.Drawing.Point(576, 131)
        Me.txtSI40.MaxLength = 1
        Me.txtSI40.Name = "txtSI40"
        Me.txtSI40.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI40.NnsDecimal = 0
        Me.txtSI40.NnsDefault = ""
        Me.txtSI40.NnsErrValue = False
        Me.txtSI40.NnsExitCheck = True
        Me.txtSI40.NnsFormat = ""
        Me.txtSI40.NnsMaxByte = 1
        Me.txtSI40.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI40.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI40.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI40.NnsMsg = "入力は 0,1　です。"
        Me.txtSI40.NnsNextFocus = True
        Me.txtSI40.NnsOnlyChar = ""
        Me.txtSI40.NnsSelAll = True
        Me.txtSI40.Nnsﾏｲﾅｽ = False
        Me.txtSI40.Size = New System.Drawing.Size(22, 22)
        Me.txtSI40.TabIndex = 223
        Me.txtSI40.Tag = "40"
        Me.txtSI40.Text = "和"
        Me.txtSI40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI40.Visible = False
        '
        'lblT7
        '
        Me.lblT7.BackColor = System.Drawing.Color.Transparent
        Me.lblT7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT7.Location = New System.Drawing.Point(850, 162)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(45, 22)
        Me.lblT7.TabIndex = 247
        Me.lblT7.Text = "土"
        Me.lblT7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT7.Visible = False
        '
        'lblT6
        '
        Me.lblT6.BackColor = System.Drawing.Color.Transparent
        Me.lblT6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT6.Location = New System.Drawing.Point(805, 162)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(45, 22)
        Me.lblT6.TabIndex = 248
        Me.lblT6.Text = "金"
        Me.lblT6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT6.Visible = False
        '
        'lblT5
        '
        Me.lblT5.BackColor = System.Drawing.Color.Transparent
        Me.lblT5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT5.Location = New System.Drawing.Point(760, 162)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(45, 22)
        Me.lblT5.TabIndex = 253
        Me.lblT5.Text = "木"
        Me.lblT5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT5.Visible = False
        '
        'lblT4
        '
        Me.lblT4.BackColor = System.Drawing.Color.Transparent
        Me.lblT4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT4.Location = New System.Drawing.Point(715, 162)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.Size = New System.Drawing.Size(45, 22)
        Me.lblT4.TabIndex = 249
        Me.lblT4.Text = "水"
        Me.lblT4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4.Visible = False
        '
        'lblT3
        '
        Me.lblT3.BackColor = System.Drawing.Color.Transparent
        Me.lblT3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT3.Location = New System.Drawing.Point(670, 162)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(45, 22)
        Me.lblT3.TabIndex = 250
        Me.lblT3.Text = "火"
        Me.lblT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT3.Visible = False
        '
        'lblT2
        '
        Me.lblT2.BackColor = System.Drawing.Color.Transparent
        Me.lblT2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT2.Location = New System.Drawing.Point(625, 162)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(45, 22)
        Me.lblT2.TabIndex = 251
        Me.lblT2.Text = "月"
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT2.Visible = False
        '
        'lblT1
        '
        Me.lblT1.BackColor = System.Drawing.Color.Transparent
        Me.lblT1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT1.ForeColor = System.Drawing.Color.Red
        Me.lblT1.Location = New System.Drawing.Point(580, 162)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(45, 22)
        Me.lblT1.TabIndex = 252
        Me.lblT1.Text = "日"
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT1.Visible = False
        '
        'lblSI41
        '
        Me.lblSI41.BackColor = System.Drawing.Color.Transparent
        Me.lblSI41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI41.Location = New System.Drawing.Point(698, 131)
        Me.lblSI41.Name = "lblSI41"
        Me.lblSI41.Size = New System.Drawing.Size(152, 22)
        Me.lblSI41.TabIndex = 246
        Me.lblSI41.Text = "自動発注:"
        Me.lblSI41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI41.Visible = False
        '
        'txtSI55
        '
        Me.txtSI55.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI55.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI55.Location = New System.Drawing.Point(851, 231)
        Me.txtSI55.MaxLength = 1
        Me.txtSI55.Name = "txtSI55"
        Me.txtSI55.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI55.NnsDecimal = 0
        Me.txtSI55.NnsDefault = ""
        Me.txtSI55.NnsErrValue = False
        Me.txtSI55.NnsExitCheck = True
        Me.txtSI55.NnsFormat = ""
        Me.txtSI55.NnsMaxByte = 1
        Me.txtSI55.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI55.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI55.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI55.NnsMsg = "入力は 0,1　です。"
        Me.txtSI55.NnsNextFocus = True
        Me.txtSI55.NnsOnlyChar = ""
        Me.txtSI55.NnsSelAll = True
        Me.txtSI55.Nnsﾏｲﾅｽ = False
        Me.txtSI55.Size = New System.Drawing.Size(30, 22)
        Me.txtSI55.TabIndex = 240
        Me.txtSI55.Tag = "55"
        Me.txtSI55.Text = "n7"
        Me.txtSI55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI55.Visible = False
        Me.txtSI55.WordWrap = False
        '
        'txtSI45
        '
        Me.txtSI45.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI45.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI45.Location = New System.Drawing.Point(715, 190)
        Me.txtSI45.MaxLength = 1
        Me.txtSI45.Name = "txtSI45"
        Me.txtSI45.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI45.NnsDecimal = 0
        Me.txtSI45.NnsDefault = ""
        Me.txtSI45.NnsErrValue = False
        Me.txtSI45.NnsExitCheck = True
        Me.txtSI45.NnsFormat = ""
        Me.txtSI45.NnsMaxByte = 1
        Me.txtSI45.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI45.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI45.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI45.NnsMsg = "入力は 0,1　です。"
        Me.txtSI45.NnsNextFocus = True
        Me.txtSI45.NnsOnlyChar = ""
        Me.txtSI45.NnsSelAll = True
        Me.txtSI45.Nnsﾏｲﾅｽ = False
        Me.txtSI45.Size = New System.Drawing.Size(30, 22)
        Me.txtSI45.TabIndex = 230
        Me.txtSI45.Tag = "45"
        Me.txtSI45.Text = "s4"
        Me.txtSI45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI45.Visible = False
        '
        'txtSI54
        '
        Me.txtSI54.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI54.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI54.Location = New System.Drawing.Point(806, 231)
        Me.txtSI54.MaxLength = 1
        Me.txtSI54.Name = "txtSI54"
        Me.txtSI54.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI54.NnsDecimal = 0
        Me.txtSI54.NnsDefault = ""
        Me.txtSI54.NnsErrValue = False
        Me.txtSI54.NnsExitCheck = True
        Me.txtSI54.NnsFormat = ""
        Me.txtSI54.NnsMaxByte = 1
        Me.txtSI54.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI54.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI54.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI54.NnsMsg = "入力は 0,1　です。"
        Me.txtSI54.NnsNextFocus = True
        Me.txtSI54.NnsOnlyChar = ""
        Me.txtSI54.NnsSelAll = True
        Me.txtSI54.Nnsﾏｲﾅｽ = False
        Me.txtSI54.Size = New System.Drawing.Size(30, 22)
        Me.txtSI54.TabIndex = 239
        Me.txtSI54.Tag = "54"
        Me.txtSI54.Text = "n6"
        Me.txtSI54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI54.Visible = False
        Me.txtSI54.WordWrap = False
        '
        'txtSI44
        '
        Me.txtSI44.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI44.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI44.Location = New System.Drawing.Point(670, 190)
        Me.txtSI44.MaxLength = 1
        Me.txtSI44.Name = "txtSI44"
        Me.txtSI44.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI44.NnsDecimal = 0
        Me.txtSI44.NnsDefault = ""
        Me.txtSI44.NnsErrValue = False
        Me.txtSI44.NnsExitCheck = True
        Me.txtSI44.NnsFormat = ""
        Me.txtSI44.NnsMaxByte = 1
        Me.txtSI44.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI44.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI44.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI44.NnsMsg = "入力は 0,1　です。"
        Me.txtSI44.NnsNextFocus = True
        Me.txtSI44.NnsOnlyChar = ""
        Me.txtSI44.NnsSelAll = True
        Me.txtSI44.Nnsﾏｲﾅｽ = False
        Me.txtSI44.Size = New System.Drawing.Size(30, 22)
        Me.txtSI44.TabIndex = 229
        Me.txtSI44.Tag = "44"
        Me.txtSI44.Text = "s3"
        Me.txtSI44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI44.Visible = False
        '
        'txtSI50
        '
        Me.txtSI50.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI50.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI50.Location = New System.Drawing.Point(626, 231)
        Me.txtSI50.MaxLength = 1
        Me.txtSI50.Name = "txtSI50"
        Me.txtSI50.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI50.NnsDecimal = 0
        Me.txtSI50.NnsDefault = ""
        Me.txtSI50.NnsErrValue = False
        Me.txtSI50.NnsExitCheck = True
        Me.txtSI50.NnsFormat = ""
        Me.txtSI50.NnsMaxByte = 1
        Me.txtSI50.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI50.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI50.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI50.NnsMsg = "入力は 0,1　です。"
        Me.txtSI50.NnsNextFocus = True
        Me.txtSI50.NnsOnlyChar = ""
        Me.txtSI50.NnsSelAll = True
        Me.txtSI50.Nnsﾏｲﾅｽ = False
        Me.txtSI50.Size = New System.Drawing.Size(30, 22)
        Me.txtSI50.TabIndex = 235
        Me.txtSI50.Tag = "50"
        Me.txtSI50.Text = "n2"
        Me.txtSI50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI50.Visible = False
        Me.txtSI50.WordWrap = False
        '
        'txtSI53
        '
        Me.txtSI53.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI53.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI53.Location = New System.Drawing.Point(761, 231)
        Me.txtSI53.MaxLength = 1
        Me.txtSI53.Name = "txtSI53"
        Me.txtSI53.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI53.NnsDecimal = 0
        Me.txtSI53.NnsDefault = ""
        Me.txtSI53.NnsErrValue = False
        Me.txtSI53.NnsExitCheck = True
        Me.txtSI53.NnsFormat = ""
        Me.txtSI53.NnsMaxByte = 1
        Me.txtSI53.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI53.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI53.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI53.NnsMsg = "入力は 0,1　です。"
        Me.txtSI53.NnsNextFocus = True
        Me.txtSI53.NnsOnlyChar = ""
        Me.txtSI53.NnsSelAll = True
        Me.txtSI53.Nnsﾏｲﾅｽ = False
        Me.txtSI53.Size = New System.Drawing.Size(30, 22)
        Me.txtSI53.TabIndex = 238
        Me.txtSI53.Tag = "53"
        Me.txtSI53.Text = "n5"
        Me.txtSI53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI53.Visible = False
        Me.txtSI53.WordWrap = False
        '
        'txtSI43
        '
        Me.txtSI43.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI43.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI43.Location = New System.Drawing.Point(625, 190)
        Me.txtSI43.MaxLength = 1
        Me.txtSI43.Name = "txtSI43"
        Me.txtSI43.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI43.NnsDecimal = 0
        Me.txtSI43.NnsDefault = ""
        Me.txtSI43.NnsErrValue = False
        Me.txtSI43.NnsExitCheck = True
        Me.txtSI43.NnsFormat = ""
        Me.txtSI43.NnsMaxByte = 1
        Me.txtSI43.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI43.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI43.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI43.NnsMsg = "入力は 0,1　です。"
        Me.txtSI43.NnsNextFocus = True
        Me.txtSI43.NnsOnlyChar = ""
        Me.txtSI43.NnsSelAll = True
        Me.txtSI43.Nnsﾏｲﾅｽ = False
        Me.txtSI43.Size = New System.Drawing.Size(30, 22)
        Me.txtSI43.TabIndex = 227
        Me.txtSI43.Tag = "43"
        Me.txtSI43.Text = "s2"
        Me.txtSI43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI43.Visible = False
        '
        'txtSI48
        '
        Me.txtSI48.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI48.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI48.Location = New System.Drawing.Point(850, 190)
        Me.txtSI48.MaxLength = 1
        Me.txtSI48.Name = "txtSI48"
        Me.txtSI48.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI48.NnsDecimal = 0
        Me.txtSI48.NnsDefault = ""
        Me.txtSI48.NnsErrValue = False
        Me.txtSI48.NnsExitCheck = True
        Me.txtSI48.NnsFormat = ""
        Me.txtSI48.NnsMaxByte = 1
        Me.txtSI48.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI48.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI48.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI48.NnsMsg = "入力は 0,1　です。"
        Me.txtSI48.NnsNextFocus = True
        Me.txtSI48.NnsOnlyChar = ""
        Me.txtSI48.NnsSelAll = True
        Me.txtSI48.Nnsﾏｲﾅｽ = False
        Me.txtSI48.Size = New System.Drawing.Size(30, 22)
        Me.txtSI48.TabIndex = 233
        Me.txtSI48.Tag = "48"
        Me.txtSI48.Text = "s7"
        Me.txtSI48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI48.Visible = False
        '
        'txtSI52
        '
        Me.txtSI52.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI52.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI52.Location = New System.Drawing.Point(716, 231)
        Me.txtSI52.MaxLength = 1
        Me.txtSI52.Name = "txtSI52"
        Me.txtSI52.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI52.NnsDecimal = 0
        Me.txtSI52.NnsDefault = ""
        Me.txtSI52.NnsErrValue = False
        Me.txtSI52.NnsExitCheck = True
        Me.txtSI52.NnsFormat = ""
        Me.txtSI52.NnsMaxByte = 1
        Me.txtSI52.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI52.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI52.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI52.NnsMsg = "入力は 0,1　です。"
        Me.txtSI52.NnsNextFocus = True
        Me.txtSI52.NnsOnlyChar = ""
        Me.txtSI52.NnsSelAll = True
        Me.txtSI52.Nnsﾏｲﾅｽ = False
        Me.txtSI52.Size = New System.Drawing.Size(30, 22)
        Me.txtSI52.TabIndex = 237
        Me.txtSI52.Tag = "52"
        Me.txtSI52.Text = "n4"
        Me.txtSI52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI52.Visible = False
        Me.txtSI52.WordWrap = False
        '
        'txtSI47
        '
        Me.txtSI47.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI47.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI47.Location = New System.Drawing.Point(805, 190)
        Me.txtSI47.MaxLength = 1
        Me.txtSI47.Name = "txtSI47"
        Me.txtSI47.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI47.NnsDecimal = 0
        Me.txtSI47.NnsDefault = ""
        Me.txtSI47.NnsErrValue = False
        Me.txtSI47.NnsExitCheck = True
        Me.txtSI47.NnsFormat = ""
        Me.txtSI47.NnsMaxByte = 1
        Me.txtSI47.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI47.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI47.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI47.NnsMsg = "入力は 0,1　です。"
        Me.txtSI47.NnsNextFocus = True
        Me.txtSI47.NnsOnlyChar = ""
        Me.txtSI47.NnsSelAll = True
        Me.txtSI47.Nnsﾏｲﾅｽ = False
        Me.txtSI47.Size = New System.Drawing.Size(30, 22)
        Me.txtSI47.TabIndex = 232
        Me.txtSI47.Tag = "47"
        Me.txtSI47.Text = "s6"
        Me.txtSI47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI47.Visible = False
        '
        'txtSI51
        '
        Me.txtSI51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI51.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI51.Location = New System.Drawing.Point(671, 231)
        Me.txtSI51.MaxLength = 1
        Me.txtSI51.Name = "txtSI51"
        Me.txtSI51.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI51.NnsDecimal = 0
        Me.txtSI51.NnsDefault = ""
        Me.txtSI51.NnsErrValue = False
        Me.txtSI51.NnsExitCheck = True
        Me.txtSI51.NnsFormat = ""
        Me.txtSI51.NnsMaxByte = 1
        Me.txtSI51.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI51.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI51.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI51.NnsMsg = "入力は 0,1　です。"
        Me.txtSI51.NnsNextFocus = True
        Me.txtSI51.NnsOnlyChar = ""
        Me.txtSI51.NnsSelAll = True
        Me.txtSI51.Nnsﾏｲﾅｽ = False
        Me.txtSI51.Size = New System.Drawing.Size(30, 22)
        Me.txtSI51.TabIndex = 236
        Me.txtSI51.Tag = "51"
        Me.txtSI51.Text = "n3"
        Me.txtSI51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI51.Visible = False
        Me.txtSI51.WordWrap = False
        '
        'txtSI46
        '
        Me.txtSI46.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI46.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI46.Location = New System.Drawing.Point(760, 190)
        Me.txtSI46.MaxLength = 1
        Me.txtSI46.Name = "txtSI46"
        Me.txtSI46.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NORMAL_MODE
        Me.txtSI46.NnsDecimal = 0
        Me.txtSI46.NnsDefault = ""
        Me.txtSI46.NnsErrValue = False
        Me.txtSI46.NnsExitCheck = True
        Me.txtSI46.NnsFormat = ""
        Me.txtSI46.NnsMaxByte = 1
        Me.txtSI46.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSI46.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI46.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FULL_MODE
        Me.txtSI46.NnsMsg = "入力は 0,1　です。"
        Me.txtSI46.NnsNextFocus = True
        Me.txtSI46.NnsOnlyChar = ""
        Me.txtSI46.NnsSelAll = True
        Me.txtSI46.Nnsﾏｲﾅｽ = False
        Me.txtSI46.Size = New System.Drawing.Size(30, 22)
        Me.txtSI46.TabIndex = 231
        Me.txtSI46.Tag = "46"
        Me.txtSI46.Text = "s5"
        Me.txtSI46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI46.Visible = False
        '
        'lblSｻｲｸﾙ
        '
        Me.lblSｻｲｸﾙ.BackColor = System.Drawing.Color.Transparent
        Me.lblSｻｲｸﾙ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSｻｲｸﾙ.ForeColor = System.Drawing.Color.Gray
        Me.lblSｻｲｸﾙ.Location = New System.Drawing.Point(572, 214)
        Me.lblSｻｲｸﾙ.Name = "lblSｻｲｸﾙ"
        Me.lblSｻｲｸﾙ.Size = New System.Drawing.Size(164, 16)
        Me.lblSｻｲｸﾙ.TabIndex = 226
        Me.lblSｻｲｸﾙ.Text = " 0.発注しない日　1.発注する日"
    End Sub

End Class
