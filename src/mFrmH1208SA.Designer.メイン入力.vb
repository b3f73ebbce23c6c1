Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    'この手順は、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.txtCYOUAICD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCYOUAICD.Visible = False
        '
        'txtSI63
        '
        Me.txtSI63.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI63.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI63.Location = New System.Drawing.Point(816, 106)
        Me.txtSI63.Name = "txtSI63"
        Me.txtSI63.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI63.NnsDecimal = 0
        Me.txtSI63.NnsDefault = ""
        Me.txtSI63.NnsErrValue = False
        Me.txtSI63.NnsExitCheck = True
        Me.txtSI63.NnsFormat = ""
        Me.txtSI63.NnsMaxByte = 3
        Me.txtSI63.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI63.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI63.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI63.NnsMsg = ""
        Me.txtSI63.NnsNextFocus = True
        Me.txtSI63.NnsOnlyChar = ""
        Me.txtSI63.NnsSelAll = True
        Me.txtSI63.Nnsﾏｲﾅｽ = False
        Me.txtSI63.Size = New System.Drawing.Size(36, 22)
        Me.txtSI63.TabIndex = 204
        Me.txtSI63.Tag = "63"
        Me.txtSI63.Text = "999"
        Me.txtSI63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI63.Visible = False
        '
        'txtSI62
        '
        Me.txtSI62.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI62.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI62.Location = New System.Drawing.Point(774, 106)
        Me.txtSI62.Name = "txtSI62"
        Me.txtSI62.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI62.NnsDecimal = 0
        Me.txtSI62.NnsDefault = ""
        Me.txtSI62.NnsErrValue = False
        Me.txtSI62.NnsExitCheck = True
        Me.txtSI62.NnsFormat = ""
        Me.txtSI62.NnsMaxByte = 3
        Me.txtSI62.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI62.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI62.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI62.NnsMsg = ""
        Me.txtSI62.NnsNextFocus = True
        Me.txtSI62.NnsOnlyChar = ""
        Me.txtSI62.NnsSelAll = True
        Me.txtSI62.Nnsﾏｲﾅｽ = False
        Me.txtSI62.Size = New System.Drawing.Size(38, 22)
        Me.txtSI62.TabIndex = 203
        Me.txtSI62.Tag = "62"
        Me.txtSI62.Text = "999"
        Me.txtSI62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI62.Visible = False
        '
        'txtSI61
        '
        Me.txtSI61.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI61.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI61.Location = New System.Drawing.Point(732, 106)
        Me.txtSI61.Name = "txtSI61"
        Me.txtSI61.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI61.NnsDecimal = 0
        Me.txtSI61.NnsDefault = ""
        Me.txtSI61.NnsErrValue = False
        Me.txtSI61.NnsExitCheck = True
        Me.txtSI61.NnsFormat = ""
        Me.txtSI61.NnsMaxByte = 3
        Me.txtSI61.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI61.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI61.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI61.NnsMsg = ""
        Me.txtSI61.NnsNextFocus = True
        Me.txtSI61.NnsOnlyChar = ""
        Me.txtSI61.NnsSelAll = True
        Me.txtSI61.Nnsﾏｲﾅｽ = False
        Me.txtSI61.Size = New System.Drawing.Size(36, 22)
        Me.txtSI61.TabIndex = 202
        Me.txtSI61.Tag = "61"
        Me.txtSI61.Text = "999"
        Me.txtSI61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI61.Visible = False
        '
        'txtSI60
        '
        Me.txtSI60.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI60.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI60.Location = New System.Drawing.Point(690, 106)
        Me.txtSI60.Name = "txtSI60"
        Me.txtSI60.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI60.NnsDecimal = 0
        Me.txtSI60.NnsDefault = ""
        Me.txtSI60.NnsErrValue = False
        Me.txtSI60.NnsExitCheck = True
        Me.txtSI60.NnsFormat = ""
        Me.txtSI60.NnsMaxByte = 3
        Me.txtSI60.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI60.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI60.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI60.NnsMsg = ""
        Me.txtSI60.NnsNextFocus = True
        Me.txtSI60.NnsOnlyChar = ""
        Me.txtSI60.NnsSelAll = True
        Me.txtSI60.Nnsﾏｲﾅｽ = False
        Me.txtSI60.Size = New System.Drawing.Size(38, 22)
        Me.txtSI60.TabIndex = 201
        Me.txtSI60.Tag = "60"
        Me.txtSI60.Text = "999"
        Me.txtSI60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI60.Visible = False
        '
        'txtSI59
        '
        Me.txtSI59.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI59.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI59.Location = New System.Drawing.Point(648, 106)
        Me.txtSI59.Name = "txtSI59"
        Me.txtSI59.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI59.NnsDecimal = 0
        Me.txtSI59.NnsDefault = ""
        Me.txtSI59.NnsErrValue = False
        Me.txtSI59.NnsExitCheck = True
        Me.txtSI59.NnsFormat = ""
        Me.txtSI59.NnsMaxByte = 3
        Me.txtSI59.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI59.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI59.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI59.NnsMsg = ""
        Me.txtSI59.NnsNextFocus = True
        Me.txtSI59.NnsOnlyChar = ""
        Me.txtSI59.NnsSelAll = True
        Me.txtSI59.Nnsﾏｲﾅｽ = False
        Me.txtSI59.Size = New System.Drawing.Size(36, 22)
        Me.txtSI59.TabIndex = 200
        Me.txtSI59.Tag = "59"
        Me.txtSI59.Text = "999"
        Me.txtSI59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI59.Visible = False
        '
        'txtSI58
        '
        Me.txtSI58.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI58.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI58.Location = New System.Drawing.Point(606, 105)
        Me.txtSI58.Name = "txtSI58"
        Me.txtSI58.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI58.NnsDecimal = 0
        Me.txtSI58.NnsDefault = ""
        Me.txtSI58.NnsErrValue = False
        Me.txtSI58.NnsExitCheck = True
        Me.txtSI58.NnsFormat = ""
        Me.txtSI58.NnsMaxByte = 3
        Me.txtSI58.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSI58.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI58.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI58.NnsMsg = ""
        Me.txtSI58.NnsNextFocus = True
        Me.txtSI58.NnsOnlyChar = ""
        Me.txtSI58.NnsSelAll = True
        Me.txtSI58.Nnsﾏｲﾅｽ = False
        Me.txtSI58.Size = New System.Drawing.Size(36, 22)
        Me.txtSI58.TabIndex = 199
        Me.txtSI58.Tag = "58"
        Me.txtSI58.Text = "999"
        Me.txtSI58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI58.Visible = False
        '
        'lbl2SI58
        '
        Me.lbl2SI58.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI58.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI58.Location = New System.Drawing.Point(854, 105)
        Me.lbl2SI58.Name = "lbl2SI58"
        Me.lbl2SI58.Size = New System.Drawing.Size(96, 22)
        Me.lbl2SI58.TabIndex = 205
        Me.lbl2SI58.Text = "199：来月の月末　"
        Me.lbl2SI58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI58.Visible = False
        '
        'lblSI58
        '
        Me.lblSI58.BackColor = System.Drawing.Color.Transparent
        Me.lblSI58.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI58.Location = New System.Drawing.Point(448, 105)
        Me.lblSI58.Name = "lblSI58"
        Me.lblSI58.Size = New System.Drawing.Size(152, 22)
        Me.lblSI58.TabIndex = 206
        Me.lblSI58.Text = "支払予定１："
        Me.lblSI58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI58.Visible = False
        '
        'txtSI30
        '
        Me.txtSI30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI30.Location = New System.Drawing.Point(415, 280)
        Me.txtSI30.MaxLength = 6
        Me.txtSI30.Name = "txtSI30"
        Me.txtSI30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI30.NnsDecimal = 0
        Me.txtSI30.NnsDefault = ""
        Me.txtSI30.NnsErrValue = False
        Me.txtSI30.NnsExitCheck = True
        Me.txtSI30.NnsFormat = ""
        Me.txtSI30.NnsMaxByte = 10
        Me.txtSI30.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtSI30.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI30.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI30.NnsNextFocus = True
        Me.txtSI30.NnsOnlyChar = ""
        Me.txtSI30.NnsSelAll = True
        Me.txtSI30.Nnsﾏｲﾅｽ = False
        Me.txtSI30.Size = New System.Drawing.Size(101, 22)
        Me.txtSI30.TabIndex = 109
        Me.txtSI30.Tag = "30"
        Me.txtSI30.Text = "1234567890"
        Me.txtSI30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI30.Visible = False
        '
        'lbl2SI14
        '
        Me.lbl2SI14.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI14.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI14.Location = New System.Drawing.Point(648, 11)
        Me.lbl2SI14.Name = "lbl2SI14"
        Me.lbl2SI14.Size = New System.Drawing.Size(46, 22)
        Me.lbl2SI14.TabIndex = 191
        Me.lbl2SI14.Text = "1.内税"
        Me.lbl2SI14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI14.Visible = False
        '
        'txtSI6
        '
        Me.txtSI6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI6.Location = New System.Drawing.Point(162, 80)
        Me.txtSI6.MaxLength = 7
        Me.txtSI6.Name = "txtSI6"
        Me.txtSI6.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI6.NnsDecimal = 0
        Me.txtSI6.NnsDefault = ""
        Me.txtSI6.NnsErrValue = False
        Me.txtSI6.NnsExitCheck = True
        Me.txtSI6.NnsFormat = ""
        Me.txtSI6.NnsMaxByte = 8
        Me.txtSI6.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtSI6.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI6.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_OKAY
        Me.txtSI6.NnsMsg = ""
        Me.txtSI6.NnsNextFocus = True
        Me.txtSI6.NnsOnlyChar = "0123456789"
        Me.txtSI6.NnsSelAll = True
        Me.txtSI6.Nnsﾏｲﾅｽ = False
        Me.txtSI6.Size = New System.Drawing.Size(78, 22)
        Me.txtSI6.TabIndex = 94
        Me.txtSI6.Tag = "6"
        Me.txtSI6.Text = "999-1234"
        Me.txtSI6.Visible = False
        '
        'lbl2SI23
        '
        Me.lbl2SI23.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI23.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI23.Location = New System.Drawing.Point(652, 31)
        Me.lbl2SI23.Name = "lbl2SI23"
        Me.lbl2SI23.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI23.TabIndex = 189
        Me.lbl2SI23.Text = "0.請求単位　1.伝票単位　2：手計算"
        Me.lbl2SI23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI23.Visible = False
        '
        'txtSI20
        '
        Me.txtSI20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI20.Location = New System.Drawing.Point(822, 82)
        Me.txtSI20.Name = "txtSI20"
        Me.txtSI20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI20.NnsDecimal = 0
        Me.txtSI20.NnsDefault = ""
        Me.txtSI20.NnsErrValue = False
        Me.txtSI20.NnsExitCheck = True
        Me.txtSI20.NnsFormat = ""
        Me.txtSI20.NnsMaxByte = 2
        Me.txtSI20.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI20.NnsMsg = ""
        Me.txtSI20.NnsNextFocus = True
        Me.txtSI20.NnsOnlyChar = ""
        Me.txtSI20.NnsSelAll = True
        Me.txtSI20.Nnsﾏｲﾅｽ = False
        Me.txtSI20.Size = New System.Drawing.Size(30, 22)
        Me.txtSI20.TabIndex = 128
        Me.txtSI20.Tag = "20"
        Me.txtSI20.Text = "締6"
        Me.txtSI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI20.Visible = False
        '
        'txtSI19
        '
        Me.txtSI19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI19.Location = New System.Drawing.Point(778, 81)
        Me.txtSI19.Name = "txtSI19"
        Me.txtSI19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI19.NnsDecimal = 0
        Me.txtSI19.NnsDefault = ""
        Me.txtSI19.NnsErrValue = False
        Me.txtSI19.NnsExitCheck = True
        Me.txtSI19.NnsFormat = ""
        Me.txtSI19.NnsMaxByte = 2
        Me.txtSI19.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI19.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI19.NnsMsg = ""
        Me.txtSI19.NnsNextFocus = True
        Me.txtSI19.NnsOnlyChar = ""
        Me.txtSI19.NnsSelAll = True
        Me.txtSI19.Nnsﾏｲﾅｽ = False
        Me.txtSI19.Size = New System.Drawing.Size(30, 22)
        Me.txtSI19.TabIndex = 127
        Me.txtSI19.Tag = "19"
        Me.txtSI19.Text = "締5"
        Me.txtSI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI19.Visible = False
        '
        'txtSI18
        '
        Me.txtSI18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI18.Location = New System.Drawing.Point(736, 81)
        Me.txtSI18.Name = "txtSI18"
        Me.txtSI18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI18.NnsDecimal = 0
        Me.txtSI18.NnsDefault = ""
        Me.txtSI18.NnsErrValue = False
        Me.txtSI18.NnsExitCheck = True
        Me.txtSI18.NnsFormat = ""
        Me.txtSI18.NnsMaxByte = 2
        Me.txtSI18.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI18.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI18.NnsMsg = ""
        Me.txtSI18.NnsNextFocus = True
        Me.txtSI18.NnsOnlyChar = ""
        Me.txtSI18.NnsSelAll = True
        Me.txtSI18.Nnsﾏｲﾅｽ = False
        Me.txtSI18.Size = New System.Drawing.Size(30, 22)
        Me.txtSI18.TabIndex = 124
        Me.txtSI18.Tag = "18"
        Me.txtSI18.Text = "締4"
        Me.txtSI18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI18.Visible = False
        '
        'txtSI17
        '
        Me.txtSI17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI17.Location = New System.Drawing.Point(694, 81)
        Me.txtSI17.Name = "txtSI17"
        Me.txtSI17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI17.NnsDecimal = 0
        Me.txtSI17.NnsDefault = ""
        Me.txtSI17.NnsErrValue = False
        Me.txtSI17.NnsExitCheck = True
        Me.txtSI17.NnsFormat = ""
        Me.txtSI17.NnsMaxByte = 2
        Me.txtSI17.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI17.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI17.NnsMsg = ""
        Me.txtSI17.NnsNextFocus = True
        Me.txtSI17.NnsOnlyChar = ""
        Me.txtSI17.NnsSelAll = True
        Me.txtSI17.Nnsﾏｲﾅｽ = False
        Me.txtSI17.Size = New System.Drawing.Size(30, 22)
        Me.txtSI17.TabIndex = 123
        Me.txtSI17.Tag = "17"
        Me.txtSI17.Text = "締3"
        Me.txtSI17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI17.Visible = False
        '
        'txtSI16
        '
        Me.txtSI16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI16.Location = New System.Drawing.Point(652, 81)
        Me.txtSI16.Name = "txtSI16"
        Me.txtSI16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI16.NnsDecimal = 0
        Me.txtSI16.NnsDefault = ""
        Me.txtSI16.NnsErrValue = False
        Me.txtSI16.NnsExitCheck = True
        Me.txtSI16.NnsFormat = ""
        Me.txtSI16.NnsMaxByte = 2
        Me.txtSI16.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI16.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI16.NnsMsg = ""
        Me.txtSI16.NnsNextFocus = True
        Me.txtSI16.NnsOnlyChar = ""
        Me.txtSI16.NnsSelAll = True
        Me.txtSI16.Nnsﾏｲﾅｽ = False
        Me.txtSI16.Size = New System.Drawing.Size(30, 22)
        Me.txtSI16.TabIndex = 122
        Me.txtSI16.Tag = "16"
        Me.txtSI16.Text = "締2"
        Me.txtSI16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI16.Visible = False
        '
        'txtSI21
        '
        Me.txtSI21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI21.Location = New System.Drawing.Point(606, 130)
        Me.txtSI21.Name = "txtSI21"
        Me.txtSI21.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI21.NnsDecimal = 0
        Me.txtSI21.NnsDefault = ""
        Me.txtSI21.NnsErrValue = False
        Me.txtSI21.NnsExitCheck = True
        Me.txtSI21.NnsFormat = ""
        Me.txtSI21.NnsMaxByte = 2
        Me.txtSI21.NnsMaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSI21.NnsMinValue = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.txtSI21.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI21.NnsMsg = "入力は 1-12"
        Me.txtSI21.NnsNextFocus = True
        Me.txtSI21.NnsOnlyChar = ""
        Me.txtSI21.NnsSelAll = True
        Me.txtSI21.Nnsﾏｲﾅｽ = False
        Me.txtSI21.Size = New System.Drawing.Size(30, 22)
        Me.txtSI21.TabIndex = 129
        Me.txtSI21.Tag = "21"
        Me.txtSI21.Text = "遅れ月"
        Me.txtSI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI21.Visible = False
        '
        'txtSI13
        '
        Me.txtSI13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI13.Location = New System.Drawing.Point(606, 180)
        Me.txtSI13.MaxLength = 5
        Me.txtSI13.Name = "txtSI13"
        Me.txtSI13.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI13.NnsDecimal = 0
        Me.txtSI13.NnsDefault = ""
        Me.txtSI13.NnsErrValue = False
        Me.txtSI13.NnsExitCheck = True
        Me.txtSI13.NnsFormat = "#,##0.#0 %"
        Me.txtSI13.NnsMaxByte = 5
        Me.txtSI13.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtSI13.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI13.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_OKAY
        Me.txtSI13.NnsMsg = ""
        Me.txtSI13.NnsNextFocus = True
        Me.txtSI13.NnsOnlyChar = ""
        Me.txtSI13.NnsSelAll = True
        Me.txtSI13.Nnsﾏｲﾅｽ = False
        Me.txtSI13.Size = New System.Drawing.Size(91, 22)
        Me.txtSI13.TabIndex = 161
        Me.txtSI13.Tag = "13"
        Me.txtSI13.Text = "99.99"
        Me.txtSI13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI13.Visible = False
        '
        'txtSI15
        '
        Me.txtSI15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI15.Location = New System.Drawing.Point(606, 80)
        Me.txtSI15.Name = "txtSI15"
        Me.txtSI15.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI15.NnsDecimal = 0
        Me.txtSI15.NnsDefault = "0"
        Me.txtSI15.NnsErrValue = False
        Me.txtSI15.NnsExitCheck = True
        Me.txtSI15.NnsFormat = ""
        Me.txtSI15.NnsMaxByte = 2
        Me.txtSI15.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSI15.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI15.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI15.NnsMsg = ""
        Me.txtSI15.NnsNextFocus = True
        Me.txtSI15.NnsOnlyChar = ""
        Me.txtSI15.NnsSelAll = True
        Me.txtSI15.Nnsﾏｲﾅｽ = False
        Me.txtSI15.Size = New System.Drawing.Size(30, 22)
        Me.txtSI15.TabIndex = 120
        Me.txtSI15.Tag = "15"
        Me.txtSI15.Text = "99"
        Me.txtSI15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI15.Visible = False
        '
        'txtSI24
        '
        Me.txtSI24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI24.Location = New System.Drawing.Point(606, 55)
        Me.txtSI24.Name = "txtSI24"
        Me.txtSI24.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI24.NnsDecimal = 0
        Me.txtSI24.NnsDefault = ""
        Me.txtSI24.NnsErrValue = False
        Me.txtSI24.NnsExitCheck = True
        Me.txtSI24.NnsFormat = ""
        Me.txtSI24.NnsMaxByte = 1
        Me.txtSI24.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI24.NnsMsg = ""
        Me.txtSI24.NnsNextFocus = True
        Me.txtSI24.NnsOnlyChar = ""
        Me.txtSI24.NnsSelAll = True
        Me.txtSI24.Nnsﾏｲﾅｽ = False
        Me.txtSI24.Size = New System.Drawing.Size(22, 22)
        Me.txtSI24.TabIndex = 119
        Me.txtSI24.Tag = "24"
        Me.txtSI24.Text = "9"
        Me.txtSI24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI24.Visible = False
        '
        'txtSI23
        '
        Me.txtSI23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI23.Location = New System.Drawing.Point(606, 30)
        Me.txtSI23.Name = "txtSI23"
        Me.txtSI23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI23.NnsDecimal = 0
        Me.txtSI23.NnsDefault = ""
        Me.txtSI23.NnsErrValue = False
        Me.txtSI23.NnsExitCheck = True
        Me.txtSI23.NnsFormat = ""
        Me.txtSI23.NnsMaxByte = 1
        Me.txtSI23.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI23.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI23.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI23.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI23.NnsNextFocus = True
        Me.txtSI23.NnsOnlyChar = ""
        Me.txtSI23.NnsSelAll = True
        Me.txtSI23.Nnsﾏｲﾅｽ = False
        Me.txtSI23.Size = New System.Drawing.Size(22, 22)
        Me.txtSI23.TabIndex = 118
        Me.txtSI23.Tag = "23"
        Me.txtSI23.Text = "9"
        Me.txtSI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI23.Visible = False
        '
        'txtSI14
        '
        Me.txtSI14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI14.Location = New System.Drawing.Point(606, 10)
        Me.txtSI14.Name = "txtSI14"
        Me.txtSI14.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI14.NnsDecimal = 0
        Me.txtSI14.NnsDefault = ""
        Me.txtSI14.NnsErrValue = False
        Me.txtSI14.NnsExitCheck = True
        Me.txtSI14.NnsFormat = ""
        Me.txtSI14.NnsMaxByte = 1
        Me.txtSI14.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI14.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI14.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI14.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI14.NnsNextFocus = True
        Me.txtSI14.NnsOnlyChar = ""
        Me.txtSI14.NnsSelAll = True
        Me.txtSI14.Nnsﾏｲﾅｽ = False
        Me.txtSI14.Size = New System.Drawing.Size(22, 22)
        Me.txtSI14.TabIndex = 116
        Me.txtSI14.Tag = "14"
        Me.txtSI14.Text = "9"
        Me.txtSI14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI14.Visible = False
        '
        'txtSI22
        '
        Me.txtSI22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI22.Location = New System.Drawing.Point(702, 131)
        Me.txtSI22.Name = "txtSI22"
        Me.txtSI22.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI22.NnsDecimal = 0
        Me.txtSI22.NnsDefault = "1"
        Me.txtSI22.NnsErrValue = False
        Me.txtSI22.NnsExitCheck = True
        Me.txtSI22.NnsFormat = ""
        Me.txtSI22.NnsMaxByte = 2
        Me.txtSI22.NnsMaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtSI22.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI22.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI22.NnsMsg = "入力は 0-31　です。"
        Me.txtSI22.NnsNextFocus = True
        Me.txtSI22.NnsOnlyChar = ""
        Me.txtSI22.NnsSelAll = True
        Me.txtSI22.Nnsﾏｲﾅｽ = False
        Me.txtSI22.Size = New System.Drawing.Size(30, 22)
        Me.txtSI22.TabIndex = 130
        Me.txtSI22.Tag = "22"
        Me.txtSI22.Text = "遅れ日"
        Me.txtSI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI22.Visible = False
        '
        'txtKANA
        '
        Me.txtKANA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKANA.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKANA.Location = New System.Drawing.Point(162, 30)
        Me.txtKANA.MaxLength = 20
        Me.txtKANA.Name = "txtKANA"
        Me.txtKANA.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtKANA.NnsDecimal = 0
        Me.txtKANA.NnsDefault = ""
        Me.txtKANA.NnsErrValue = False
        Me.txtKANA.NnsExitCheck = True
        Me.txtKANA.NnsFormat = ""
        Me.txtKANA.NnsMaxByte = 20
        Me.txtKANA.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtKANA.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKANA.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_OKAY
        Me.txtKANA.NnsMsg = ""
        Me.txtKANA.NnsNextFocus = True
        Me.txtKANA.NnsOnlyChar = ""
        Me.txtKANA.NnsSelAll = True
        Me.txtKANA.Nnsﾏｲﾅｽ = False
        Me.txtKANA.Size = New System.Drawing.Size(324, 22)
        Me.txtKANA.TabIndex = 91
        Me.txtKANA.Tag = "4"
        Me.txtKANA.Text = "カナ"
        Me.txtKANA.Visible = False
        '
        'txtSI34
        '
        Me.txtSI34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI34.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI34.Location = New System.Drawing.Point(162, 380)
        Me.txtSI34.MaxLength = 6
        Me.txtSI34.Name = "txtSI34"
        Me.txtSI34.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI34.NnsDecimal = 0
        Me.txtSI34.NnsDefault = ""
        Me.txtSI34.NnsErrValue = False
        Me.txtSI34.NnsExitCheck = True
        Me.txtSI34.NnsFormat = ""
        Me.txtSI34.NnsMaxByte = 6
        Me.txtSI34.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSI34.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI34.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI34.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI34.NnsNextFocus = True
        Me.txtSI34.NnsOnlyChar = ""
        Me.txtSI34.NnsSelAll = True
        Me.txtSI34.Nnsﾏｲﾅｽ = False
        Me.txtSI34.Size = New System.Drawing.Size(75, 22)
        Me.txtSI34.TabIndex = 115
        Me.txtSI34.Tag = "34"
        Me.txtSI34.Text = "9999.99"
        Me.txtSI34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI34.Visible = False
        '
        'txtSI30_11
        '
        Me.txtSI30_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI30_11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI30_11.Location = New System.Drawing.Point(418, 308)
        Me.txtSI30_11.MaxLength = 10
        Me.txtSI30_11.Multiline = True
        Me.txtSI30_11.Name = "txtSI30_11"
        Me.txtSI30_11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI30_11.NnsDecimal = 0
        Me.txtSI30_11.NnsDefault = ""
        Me.txtSI30_11.NnsErrValue = False
        Me.txtSI30_11.NnsExitCheck = True
        Me.txtSI30_11.NnsFormat = ""
        Me.txtSI30_11.NnsMaxByte = 10
        Me.txtSI30_11.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtSI30_11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI30_11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI30_11.NnsMsg = "入力は 10桁　です。"
        Me.txtSI30_11.NnsNextFocus = True
        Me.txtSI30_11.NnsOnlyChar = ""
        Me.txtSI30_11.NnsSelAll = True
        Me.txtSI30_11.Nnsﾏｲﾅｽ = False
        Me.txtSI30_11.Size = New System.Drawing.Size(98, 19)
        Me.txtSI30_11.TabIndex = 110
        Me.txtSI30_11.Tag = "30"
        Me.txtSI30_11.Text = "1234567890"
        Me.txtSI30_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI30_11.Visible = False
        '
        'txtSI29
        '
        Me.txtSI29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI29.Location = New System.Drawing.Point(162, 280)
        Me.txtSI29.Name = "txtSI29"
        Me.txtSI29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI29.NnsDecimal = 0
        Me.txtSI29.NnsDefault = ""
        Me.txtSI29.NnsErrValue = False
        Me.txtSI29.NnsExitCheck = True
        Me.txtSI29.NnsFormat = ""
        Me.txtSI29.NnsMaxByte = 1
        Me.txtSI29.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI29.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI29.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI29.NnsNextFocus = True
        Me.txtSI29.NnsOnlyChar = ""
        Me.txtSI29.NnsSelAll = True
        Me.txtSI29.Nnsﾏｲﾅｽ = False
        Me.txtSI29.Size = New System.Drawing.Size(22, 22)
        Me.txtSI29.TabIndex = 108
        Me.txtSI29.Tag = "29"
        Me.txtSI29.Text = "9"
        Me.txtSI29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI29.Visible = False
        '
        'txtSI33
        '
        Me.txtSI33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI33.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI33.Location = New System.Drawing.Point(162, 355)
        Me.txtSI33.MaxLength = 6
        Me.txtSI33.Name = "txtSI33"
        Me.txtSI33.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI33.NnsDecimal = 0
        Me.txtSI33.NnsDefault = ""
        Me.txtSI33.NnsErrValue = False
        Me.txtSI33.NnsExitCheck = True
        Me.txtSI33.NnsFormat = ""
        Me.txtSI33.NnsMaxByte = 6
        Me.txtSI33.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtSI33.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI33.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.INPUT_ONLY
        Me.txtSI33.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI33.NnsNextFocus = True
        Me.txtSI33.NnsOnlyChar = ""
        Me.txtSI33.NnsSelAll = True
        Me.txtSI33.Nnsﾏｲﾅｽ = False
        Me.txtSI33.Size = New System.Drawing.Size(75, 22)
        Me.txtSI33.TabIndex = 114
        Me.txtSI33.Tag = "33"
        Me.txtSI33.Text = "999999"
        Me.txtSI33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI33.Visible = False
        '
        'txtSI25
        '
        Me.txtSI25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI25.Location = New System.Drawing.Point(237, 230)
        Me.txtSI25.Name = "txtSI25"
        Me.txtSI25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI25.NnsDecimal = 0
        Me.txtSI25.NnsDefault = ""
        Me.txtSI25.NnsErrValue = False
        Me.txtSI25.NnsExitCheck = True
        Me.txtSI25.NnsFormat = ""
        Me.txtSI25.NnsMaxByte = 20
        Me.txtSI25.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtSI25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KATAKANA
        Me.txtSI25.NnsMsg = ""
        Me.txtSI25.NnsNextFocus = True
        Me.txtSI25.NnsOnlyChar = ""
        Me.txtSI25.NnsSelAll = True
        Me.txtSI25.Nnsﾏｲﾅｽ = False
        Me.txtSI25.Size = New System.Drawing.Size(265, 22)
        Me.txtSI25.TabIndex = 104
        Me.txtSI25.Tag = "25"
        Me.txtSI25.Text = "銀行"
        Me.txtSI25.Visible = False
        '
        'txtSI28
        '
        Me.txtSI28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI28.Location = New System.Drawing.Point(162, 255)
        Me.txtSI28.Name = "txtSI28"
        Me.txtSI28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtSI28.NnsDecimal = 0
        Me.txtSI28.NnsDefault = ""
        Me.txtSI28.NnsErrValue = False
        Me.txtSI28.NnsExitCheck = True
        Me.txtSI28.NnsFormat = ""
        Me.txtSI28.NnsMaxByte = 5
        Me.txtSI28.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
    End Sub

End Class
