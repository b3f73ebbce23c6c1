Partial Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        '
        'lblSｻｲｸﾙ
        '
        Me.lblSｻｲｸﾙ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSｻｲｸﾙ.Visible = False
        '
        'lblSI42
        '
        Me.lblSI42.BackColor = System.Drawing.Color.Transparent
        Me.lblSI42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI42.Location = New System.Drawing.Point(418, 188)
        Me.lblSI42.Name = "lblSI42"
        Me.lblSI42.Size = New System.Drawing.Size(152, 22)
        Me.lblSI42.TabIndex = 241
        Me.lblSI42.Text = "発注ｻｲｸﾙ："
        Me.lblSI42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI42.Visible = False
        '
        'lblSI49
        '
        Me.lblSI49.BackColor = System.Drawing.Color.Transparent
        Me.lblSI49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI49.Location = New System.Drawing.Point(418, 230)
        Me.lblSI49.Name = "lblSI49"
        Me.lblSI49.Size = New System.Drawing.Size(152, 22)
        Me.lblSI49.TabIndex = 244
        Me.lblSI49.Text = "納品ｻｲｸﾙ："
        Me.lblSI49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI49.Visible = False
        '
        'lblＮｻｲｸﾙ
        '
        Me.lblＮｻｲｸﾙ.BackColor = System.Drawing.Color.Transparent
        Me.lblＮｻｲｸﾙ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblＮｻｲｸﾙ.ForeColor = System.Drawing.Color.Gray
        Me.lblＮｻｲｸﾙ.Location = New System.Drawing.Point(570, 247)
        Me.lblＮｻｲｸﾙ.Name = "lblＮｻｲｸﾙ"
        Me.lblＮｻｲｸﾙ.Size = New System.Drawing.Size(164, 16)
        Me.lblＮｻｲｸﾙ.TabIndex = 256
        Me.lblＮｻｲｸﾙ.Text = " 0.納品日でない　1.納品日"
        Me.lblＮｻｲｸﾙ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblＮｻｲｸﾙ.Visible = False
        '
        'lblSI40
        '
        Me.lblSI40.BackColor = System.Drawing.Color.Transparent
        Me.lblSI40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI40.Location = New System.Drawing.Point(416, 132)
        Me.lblSI40.Name = "lblSI40"
        Me.lblSI40.Size = New System.Drawing.Size(152, 22)
        Me.lblSI40.TabIndex = 243
        Me.lblSI40.Text = "和暦:"
        Me.lblSI40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI40.Visible = False
        '
        'lblSI36
        '
        Me.lblSI36.BackColor = System.Drawing.Color.Transparent
        Me.lblSI36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI36.Location = New System.Drawing.Point(414, 26)
        Me.lblSI36.Name = "lblSI36"
        Me.lblSI36.Size = New System.Drawing.Size(152, 22)
        Me.lblSI36.TabIndex = 242
        Me.lblSI36.Text = "発注方法:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblSI36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI36.Visible = False
        '
        'lblSI39
        '
        Me.lblSI39.BackColor = System.Drawing.Color.Transparent
        Me.lblSI39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI39.Location = New System.Drawing.Point(696, 26)
        Me.lblSI39.Name = "lblSI39"
        Me.lblSI39.Size = New System.Drawing.Size(152, 22)
        Me.lblSI39.TabIndex = 245
        Me.lblSI39.Text = "発注明細書："
        Me.lblSI39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI39.Visible = False
        '
        'txtSI67
        '
        Me.txtSI67.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI67.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI67.Location = New System.Drawing.Point(194, 56)
        Me.txtSI67.Name = "txtSI67"
        Me.txtSI67.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.eAlphaNumeric
        Me.txtSI67.NnsDecimal = 0
        Me.txtSI67.NnsDefault = ""
        Me.txtSI67.NnsErrValue = False
        Me.txtSI67.NnsExitCheck = True
        Me.txtSI67.NnsFormat = ""
        Me.txtSI67.NnsMaxByte = 1
        Me.txtSI67.NnsMaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txtSI67.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI67.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.eNumeric
        Me.txtSI67.NnsMsg = ""
        Me.txtSI67.NnsNextFocus = True
        Me.txtSI67.NnsOnlyChar = ""
        Me.txtSI67.NnsSelAll = True
        Me.txtSI67.Nnsﾏｲﾅｽ = False
        Me.txtSI67.Size = New System.Drawing.Size(22, 22)
        Me.txtSI67.TabIndex = 219
        Me.txtSI67.Tag = "24"
        Me.txtSI67.Text = "9"
        Me.txtSI67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI67.Visible = False
        '
        'lblSI67
        '
        Me.lblSI67.BackColor = System.Drawing.Color.Transparent
        Me.lblSI67.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI67.Location = New System.Drawing.Point(34, 56)
        Me.lblSI67.Name = "lblSI67"
        Me.lblSI67.Size = New System.Drawing.Size(152, 22)
        Me.lblSI67.TabIndex = 220
        Me.lblSI67.Text = "為替少数以下："
        Me.lblSI67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI67.Visible = False
        '
        'txtSI66
        '
        Me.txtSI66.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI66.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI66.Location = New System.Drawing.Point(194, 32)
        Me.txtSI66.Name = "txtSI66"
        Me.txtSI66.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.eAlphaNumeric
        Me.txtSI66.NnsDecimal = 0
        Me.txtSI66.NnsDefault = ""
        Me.txtSI66.NnsErrValue = True
        Me.txtSI66.NnsExitCheck = True
        Me.txtSI66.NnsFormat = ""
        Me.txtSI66.NnsMaxByte = 1
        Me.txtSI66.NnsMaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtSI66.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSI66.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.eNumeric
        Me.txtSI66.NnsMsg = ""
        Me.txtSI66.NnsNextFocus = True
        Me.txtSI66.NnsOnlyChar = ""
        Me.txtSI66.NnsSelAll = True
        Me.txtSI66.Nnsﾏｲﾅｽ = False
        Me.txtSI66.Size = New System.Drawing.Size(22, 22)
        Me.txtSI66.TabIndex = 216
        Me.txtSI66.Tag = "24"
        Me.txtSI66.Text = "9"
        Me.txtSI66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI66.Visible = False
        '
        'lbl2SI66
        '
        Me.lbl2SI66.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI66.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2SI66.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI66.Location = New System.Drawing.Point(238, 31)
        Me.lbl2SI66.Name = "lbl2SI66"
        Me.lbl2SI66.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI66.TabIndex = 217
        Me.lbl2SI66.Text = "0.切捨　1.切上　2：四捨五入"
        Me.lbl2SI66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI66.Visible = False
        '
        'lblSI66
        '
        Me.lblSI66.BackColor = System.Drawing.Color.Transparent
        Me.lblSI66.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI66.Location = New System.Drawing.Point(34, 32)
        Me.lblSI66.Name = "lblSI66"
        Me.lblSI66.Size = New System.Drawing.Size(152, 22)
        Me.lblSI66.TabIndex = 218
        Me.lblSI66.Text = "為替計算："
        Me.lblSI66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI66.Visible = False
        '
        'NnsTextBox1
        '
        Me.NnsTextBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.NnsTextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NnsTextBox1.HideSelection = False
        Me.NnsTextBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.NnsTextBox1.Location = New System.Drawing.Point(162, 99)
        Me.NnsTextBox1.MaxLength = 6
        Me.NnsTextBox1.Name = "NnsTextBox1"
        Me.NnsTextBox1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.eAlphaNumeric
        Me.NnsTextBox1.NnsDecimal = 0
        Me.NnsTextBox1.NnsDefault = ""
        Me.NnsTextBox1.NnsErrValue = False
        Me.NnsTextBox1.NnsExitCheck = True
        Me.NnsTextBox1.NnsFormat = ""
        Me.NnsTextBox1.NnsMaxByte = 6
        Me.NnsTextBox1.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NnsTextBox1.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NnsTextBox1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.eNumeric
        Me.NnsTextBox1.NnsMsg = "入力は 1-999999 です。"
        Me.NnsTextBox1.NnsNextFocus = True
        Me.NnsTextBox1.NnsOnlyChar = ""
        Me.NnsTextBox1.NnsSelAll = True
        Me.NnsTextBox1.Nnsﾏｲﾅｽ = False
        Me.NnsTextBox1.Size = New System.Drawing.Size(60, 22)
        Me.NnsTextBox1.TabIndex = 87
        Me.NnsTextBox1.Tag = "2"
        Me.NnsTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mFrmH1208SA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1003, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtCD)
        Me.Controls.Add(Me.lbl2CD)
        Me.Controls.Add(Me.Tab仕入)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.lblCD)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.NnsTextBox1)
        Me.KeyPreview = True
        Me.Name = "mFrmH1208SA"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = " "
        Me.Tab仕入.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.TabMain.PerformLayout()
        Me.TabEtc.ResumeLayout(False)
        Me.TabEtc.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
