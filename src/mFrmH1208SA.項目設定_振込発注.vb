' Lays out and configures the payment and ordering input fields of the form, with one Private Sub
' per field, each taking an index i into mudt項目Data. Each routine copies that row's mintLine,
' positions, mintIndex, mintTag and mintTabStop onto the matching txtSI text box. Where the field
' has them, it does the same for the lblSI caption and the lbl2SI side label. It then writes the
' row's mstrName into gudtItmNM(i) and mstrMemo2 into mudtItemNM(i), so both arrays must already
' hold index i. Single-digit code fields also get an Nns value range and message, and amount
' fields get a length and a thousands-separator format.
Partial Public Class mFrmH1208SA
	Inherits System.Windows.Forms.Form

#Region "画面制御（表示レイアウト）"

	''' <summary>
	''' Tax category field. The caption sits at mintPos1, the text box at mintPos2 and the lbl2SI23
	''' side label at mintPos3, all on the same mintLine row. The side label keeps whatever text it
	''' already has, because only its position and visibility are set here.
	''' </summary>
	Private Sub sub消費税区分(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI23.Visible = True
			lblSI23.Text = .mstrName
			lblSI23.Top = .mintLine   '位置
			lblSI23.Left = .mintPos1   '位置

			lbl2SI23.Visible = True
			lbl2SI23.Top = .mintLine   '位置
			lbl2SI23.Left = .mintPos3   '位置

			txtSI23.Visible = True
			txtSI23.Top = .mintLine 'Y軸
			txtSI23.Left = .mintPos2 'X軸
			txtSI23.TabIndex = .mintIndex
			txtSI23.Tag = .mintTag
			txtSI23.TabStop = .mintTabStop
			' MaxLength and NnsMaxByte are given the same limit. With 1, the field holds a single
			' character, which is enough for the 0 to 2 range set below.
			txtSI23.MaxLength = 1    'スーパークラスでも制御
			txtSI23.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			' Both arrays are written at the same index i as mudt項目Data, so a field's display name
			' and its mstrMemo2 value can be looked up by one index.
			mudtItemNM(i) = .mstrMemo2

			'数字・小数点前と小数点後の桁数
			With txtSI23
				' NnsMinValue and NnsMaxValue bound the entry to 0 to 2, and NnsMsg carries text
				' listing those same values. Widening the range means changing the maximum, the
				' message and, past 9, MaxLength together.
				.NnsMode = 1
				.NnsMaxValue = 2
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1, 2 です。"
			End With
		End With
	End Sub  '消費税区分

	''' <summary>
	''' Tax calculation field, laid out like the tax category field on the SI24 controls, with the
	''' same 0 to 2 range and message.
	''' </summary>
	Private Sub sub消費税計算(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI24.Visible = True
			lblSI24.Text = .mstrName
			lblSI24.Top = .mintLine   '位置
			lblSI24.Left = .mintPos1   '位置

			lbl2SI24.Visible = True
			lbl2SI24.Top = .mintLine   '位置
			lbl2SI24.Left = .mintPos3   '位置

			txtSI24.Visible = True
			txtSI24.Top = .mintLine 'Y軸
			txtSI24.Left = .mintPos2 'X軸
			txtSI24.TabIndex = .mintIndex
			txtSI24.Tag = .mintTag
			txtSI24.TabStop = .mintTabStop
			txtSI24.MaxLength = 1    'スーパークラスでも制御
			txtSI24.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			'数字・小数点前と小数点後の桁数
			With txtSI24
				.NnsMode = 1
				.NnsMaxValue = 2
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1, 2 です。"
			End With
		End With
	End Sub  '消費税計算

	''' <summary>
	''' Bank name field. Only the text box is positioned and shown, and no caption label is touched,
	''' yet mstrName is still recorded in gudtItmNM(i). Input starts in hiragana IME mode, with a
	''' limit of 30 on both MaxLength and NnsMaxByte.
	''' </summary>
	Private Sub sub振込先銀行(ByVal i As Integer)
		With mudt項目Data(i)

			txtSI25.Visible = True
			txtSI25.Top = .mintLine 'Y軸
			txtSI25.Left = .mintPos2 'X軸
			txtSI25.TabIndex = .mintIndex
			txtSI25.Tag = .mintTag
			txtSI25.TabStop = .mintTabStop
			txtSI25.MaxLength = 30    'スーパークラスでも制御
			txtSI25.NnsMaxByte = 30    '
			txtSI25.ImeMode = System.Windows.Forms.ImeMode.Hiragana 'ひらがな入力
			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '振込先銀行

	''' <summary>
	''' Bank code field. A caption and a five-character text box, with no side label and no Nns
	''' value range, so input is bounded only by the length limits.
	''' </summary>
	Private Sub sub振込先銀行コード(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI26.Visible = True
			lblSI26.Text = .mstrName
			lblSI26.Top = .mintLine   '位置
			lblSI26.Left = .mintPos1   '位置

			txtSI26.Visible = True
			txtSI26.Top = .mintLine 'Y軸
			txtSI26.Left = .mintPos2 'X軸
			txtSI26.TabIndex = .mintIndex
			txtSI26.Tag = .mintTag
			txtSI26.TabStop = .mintTabStop
			txtSI26.MaxLength = 5    'スーパークラスでも制御
			txtSI26.NnsMaxByte = 5    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '振込先銀行コード

	''' <summary>
	''' Branch name field, handled like the bank name: the text box only, hiragana IME and a limit
	''' of 30.
	''' </summary>
	Private Sub sub振込先支店(ByVal i As Integer)
		With mudt項目Data(i)

			txtSI27.Visible = True
			txtSI27.Top = .mintLine 'Y軸
			txtSI27.Left = .mintPos2 'X軸
			txtSI27.TabIndex = .mintIndex
			txtSI27.Tag = .mintTag
			txtSI27.TabStop = .mintTabStop
			txtSI27.MaxLength = 30    'スーパークラスでも制御
			txtSI27.NnsMaxByte = 30    '
			txtSI27.ImeMode = System.Windows.Forms.ImeMode.Hiragana 'ひらがな入力
			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '振込先支店

	''' <summary>
	''' Branch code field, handled like the bank code: a caption and a five-character box with no
	''' value range.
	''' </summary>
	Private Sub sub振込先支店コード(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI28.Visible = True
			lblSI28.Text = .mstrName
			lblSI28.Top = .mintLine   '位置
			lblSI28.Left = .mintPos1   '位置

			txtSI28.Visible = True
			txtSI28.Top = .mintLine 'Y軸
			txtSI28.Left = .mintPos2 'X軸
			txtSI28.TabIndex = .mintIndex
			txtSI28.Tag = .mintTag
			txtSI28.TabStop = .mintTabStop
			txtSI28.MaxLength = 5    'スーパークラスでも制御
			txtSI28.NnsMaxByte = 5    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '振込先支店コード

	''' <summary>
	''' Account type field. The range is 0 to 1, so an entry of 2 fits MaxLength 1 but falls above
	''' NnsMaxValue.
	''' </summary>
	Private Sub sub口座区分(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI29.Visible = True
			lblSI29.Text = .mstrName
			lblSI29.Top = .mintLine   '位置
			lblSI29.Left = .mintPos1   '位置

			lbl2SI29.Visible = True
			lbl2SI29.Top = .mintLine   '位置
			lbl2SI29.Left = .mintPos3   '位置

			txtSI29.Visible = True
			txtSI29.Top = .mintLine 'Y軸
			txtSI29.Left = .mintPos2 'X軸
			txtSI29.TabIndex = .mintIndex
			txtSI29.Tag = .mintTag
			txtSI29.TabStop = .mintTabStop
			txtSI29.MaxLength = 1    'スーパークラスでも制御
			txtSI29.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			'数字・小数点前と小数点後の桁数
			With txtSI29
				.NnsMode = 1
				.NnsMaxValue = 1
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1 です。"
			End With
		End With
	End Sub  '口座区分

	''' <summary>
	''' Account number field. A caption and a ten-character text box with no value range or format.
	''' </summary>
	Private Sub sub口座番号(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI30.Visible = True
			lblSI30.Text = .mstrName
			lblSI30.Top = .mintLine   '位置
			lblSI30.Left = .mintPos1   '位置

			txtSI30.Visible = True
			txtSI30.Top = .mintLine 'Y軸
			txtSI30.Left = .mintPos2 'X軸
			txtSI30.TabIndex = .mintIndex
			txtSI30.Tag = .mintTag
			txtSI30.TabStop = .mintTabStop
			txtSI30.MaxLength = 10    'スーパークラスでも制御
			txtSI30.NnsMaxByte = 10    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '口座番号

	''' <summary>
	''' Account holder name field. Input starts in hiragana IME mode, with a 30 limit, and there is
	''' no side label.
	''' </summary>
	Private Sub sub口座名義人氏名(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI31.Visible = True
			lblSI31.Text = .mstrName
			lblSI31.Top = .mintLine   '位置
			lblSI31.Left = .mintPos1   '位置

			txtSI31.Visible = True
			txtSI31.Top = .mintLine 'Y軸
			txtSI31.Left = .mintPos2 'X軸
			txtSI31.TabIndex = .mintIndex
			txtSI31.Tag = .mintTag
			txtSI31.TabStop = .mintTabStop
			txtSI31.ImeMode = System.Windows.Forms.ImeMode.Hiragana 'ひらがな入力
			txtSI31.MaxLength = 30    'スーパークラスでも制御
			txtSI31.NnsMaxByte = 30    '
			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '口座名義人氏名

	''' <summary>
	''' Indexes mudt項目Data(i) explicitly inside With blocks on the controls, instead of one With on
	''' the row, but places the controls the same way as the other routines. The kana name starts in
	''' half-width katakana IME mode with a 20 limit.
	''' </summary>
	Private Sub sub口座名義人氏名ｶﾅ(ByVal i As Integer)
		With lblSI32
			.Visible = True
			.Text = mudt項目Data(i).mstrName
			.Top = mudt項目Data(i).mintLine   '位置
			.Left = mudt項目Data(i).mintPos1   '位置
		End With

		With txtSI32
			.Visible = True
			.Top = mudt項目Data(i).mintLine 'Y軸
			.Left = mudt項目Data(i).mintPos2 'X軸
			.TabIndex = mudt項目Data(i).mintIndex
			.Tag = mudt項目Data(i).mintTag
			.TabStop = mudt項目Data(i).mintTabStop
			.MaxLength = 20    'スーパークラスでも制御
			.NnsMaxByte = 20    '
			.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf  '半角カナ
			'コレクションへ登録
			gudtItmNM(i) = mudt項目Data(i).mstrName
			mudtItemNM(i) = mudt項目Data(i).mstrMemo2

		End With

	End Sub  '口座名義人氏名ｶﾅ

	''' <summary>
	''' Fee field for the 30,000-and-over case. It takes six characters with format "#,##0", which
	''' in .NET custom numeric terms shows 123456 as 123,456.
	''' </summary>
	Private Sub sub手数料3万以上(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI33.Visible = True
			lblSI33.Text = .mstrName
			lblSI33.Top = .mintLine   '位置
			lblSI33.Left = .mintPos1   '位置

			txtSI33.Visible = True
			txtSI33.Top = .mintLine 'Y軸
			txtSI33.Left = .mintPos2 'X軸
			txtSI33.TabIndex = .mintIndex
			txtSI33.Tag = .mintTag
			txtSI33.TabStop = .mintTabStop
			txtSI33.MaxLength = 6    'スーパークラスでも制御
			txtSI33.NnsMaxByte = 6    '
			txtSI33.NnsFormat = "#,##0"
			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '手数料3万以上

	''' <summary>
	''' Fee field for the under-30,000 case, with the same layout, six-character limit and "#,##0"
	''' format on the SI34 controls.
	''' </summary>
	Private Sub sub手数料3万未満(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI34.Visible = True
			lblSI34.Text = .mstrName
			lblSI34.Top = .mintLine   '位置
			lblSI34.Left = .mintPos1   '位置

			txtSI34.Visible = True
			txtSI34.Top = .mintLine 'Y軸
			txtSI34.Left = .mintPos2 'X軸
			txtSI34.TabIndex = .mintIndex
			txtSI34.Tag = .mintTag
			txtSI34.TabStop = .mintTabStop
			txtSI34.MaxLength = 6    'スーパークラスでも制御
			txtSI34.NnsMaxByte = 6    '
			txtSI34.NnsFormat = "#,##0"
			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '手数料3万未満

	''' <summary>
	''' Order category field. It has a side label and is limited to 0 or 1, like the account type.
	''' </summary>
	Private Sub sub発注区分(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI35.Visible = True
			lblSI35.Text = .mstrName
			lblSI35.Top = .mintLine   '位置
			lblSI35.Left = .mintPos1   '位置

			lbl2SI35.Visible = True
			lbl2SI35.Top = .mintLine   '位置
			lbl2SI35.Left = .mintPos3   '位置

			txtSI35.Visible = True
			txtSI35.Top = .mintLine 'Y軸
			txtSI35.Left = .mintPos2 'X軸
			txtSI35.TabIndex = .mintIndex
			txtSI35.Tag = .mintTag
			txtSI35.TabStop = .mintTabStop
			txtSI35.MaxLength = 1    'スーパークラスでも制御
			txtSI35.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			'数字・小数点前と小数点後の桁数
			With txtSI35
				.NnsMode = 1
				.NnsMaxValue = 1
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1 です。"
			End With
		End With
	End Sub  '発注区分

	''' <summary>
	''' Order method field. The range here is 0 to 9, so any single digit passes, and the message
	''' lists all ten values.
	''' </summary>
	Private Sub sub発注方法(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI36.Visible = True
			lblSI36.Text = .mstrName
			lblSI36.Top = .mintLine   '位置
			lblSI36.Left = .mintPos1   '位置

			lbl2SI36.Visible = True
			lbl2SI36.Top = .mintLine   '位置
			lbl2SI36.Left = .mintPos3   '位置

			txtSI36.Visible = True
			txtSI36.Top = .mintLine 'Y軸
			txtSI36.Left = .mintPos2 'X軸
			txtSI36.TabIndex = .mintIndex
			txtSI36.Tag = .mintTag
			txtSI36.TabStop = .mintTabStop
			txtSI36.MaxLength = 1    'スーパークラスでも制御
			txtSI36.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			'数字・小数点前と小数点後の桁数
			With txtSI36
				.NnsMode = 1
				.NnsMaxValue = 9
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1, 2, 3, 4, 5, 6, 7, 8, 9 です。"
			End With
		End With
	End Sub  '発注方法

	''' <summary>
	''' EOS base fee field, configured like the fee fields: six characters with the "#,##0" format.
	''' </summary>
	Private Sub subＥＯＳ基本料(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI37.Visible = True
			lblSI37.Text = .mstrName
			lblSI37.Top = .mintLine   '位置
			lblSI37.Left = .mintPos1   '位置

			txtSI37.Visible = True
			txtSI37.Top = .mintLine 'Y軸
			txtSI37.Left = .mintPos2 'X軸
			txtSI37.TabIndex = .mintIndex
			txtSI37.Tag = .mintTag
			txtSI37.TabStop = .mintTabStop
			txtSI37.MaxLength = 6    'スーパークラスでも制御
			txtSI37.NnsMaxByte = 6    '
			txtSI37.NnsFormat = "#,##0"
			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  'ＥＯＳ基本料

	''' <summary>
	''' EOS line fee field. It is the only routine here that accepts a decimal value.
	''' </summary>
	Private Sub subＥＯＳ行処理料(ByVal i As Integer)
		With lblSI38
			.Visible = True
			.Text = mudt項目Data(i).mstrName
			.Top = mudt項目Data(i).mintLine   '位置
			.Left = mudt項目Data(i).mintPos1   '位置
		End With
		With txtSI38
			.Visible = True
			.Top = mudt項目Data(i).mintLine 'Y軸
			.Left = mudt項目Data(i).mintPos2 'X軸
			.TabIndex = mudt項目Data(i).mintIndex
			.Tag = mudt項目Data(i).mintTag
			.TabStop = mudt項目Data(i).mintTabStop
			.MaxLength = 7    'スーパークラスでも制御
			.NnsMaxByte = 7    '

			' NnsMode 0 is used here together with a decimal maximum, while the single-digit code
			' fields use mode 1. MaxLength 7 is exactly the length of 9999.99 (four digits, a
			' point and two digits). In .NET custom numeric terms, the format "#,##0.#0" shows
			' 1234.5 as 1,234.50.
			.NnsMaxValue = 9999.99D
			.NnsMode = 0
			.NnsFormat = "#,##0.#0"
			.NnsMsg = "入力最大は 9999.99　です。"
			.NnsMinValue = 0
			'コレクションへ登録
			gudtItmNM(i) = mudt項目Data(i).mstrName
			mudtItemNM(i) = mudt項目Data(i).mstrMemo2

		End With

	End Sub  'ＥＯＳ行処理料

	''' <summary>
	''' Order statement field. A caption and a two-character text box, with no value range or format
	''' set.
	''' </summary>
	Private Sub sub発注明細書(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI39.Visible = True
			lblSI39.Text = .mstrName
			lblSI39.Top = .mintLine   '位置
			lblSI39.Left = .mintPos1   '位置

			txtSI39.Visible = True
			txtSI39.Top = .mintLine 'Y軸
			txtSI39.Left = .mintPos2 'X軸
			txtSI39.TabIndex = .mintIndex
			txtSI39.Tag = .mintTag
			txtSI39.TabStop = .mintTabStop
			txtSI39.MaxLength = 2    'スーパークラスでも制御
			txtSI39.NnsMaxByte = 2    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

		End With
	End Sub  '発注明細書

	''' <summary>
	''' Calendar era category field. It has a side label and is limited to 0 or 1.
	''' </summary>
	Private Sub sub和暦区分(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI40.Visible = True
			lblSI40.Text = .mstrName
			lblSI40.Top = .mintLine   '位置
			lblSI40.Left = .mintPos1   '位置

			lbl2SI40.Visible = True
			lbl2SI40.Top = .mintLine   '位置
			lbl2SI40.Left = .mintPos3   '位置

			txtSI40.Visible = True
			txtSI40.Top = .mintLine 'Y軸
			txtSI40.Left = .mintPos2 'X軸
			txtSI40.TabIndex = .mintIndex
			txtSI40.Tag = .mintTag
			txtSI40.TabStop = .mintTabStop
			txtSI40.MaxLength = 1    'スーパークラスでも制御
			txtSI40.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			'数字・小数点前と小数点後の桁数
			With txtSI40
				.NnsMode = 1
				.NnsMaxValue = 1
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1 です。"
			End With
		End With
	End Sub  '和暦区分

	''' <summary>
	''' Automatic order field. It has a side label and is limited to 0 or 1.
	''' </summary>
	Private Sub sub自動発注(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI41.Visible = True
			lblSI41.Text = .mstrName
			lblSI41.Top = .mintLine   '位置
			lblSI41.Left = .mintPos1   '位置

			lbl2SI41.Visible = True
			lbl2SI41.Top = .mintLine   '位置
			lbl2SI41.Left = .mintPos3   '位置

			txtSI41.Visible = True
			txtSI41.Top = .mintLine 'Y軸
			txtSI41.Left = .mintPos2 'X軸
			txtSI41.TabIndex = .mintIndex
			txtSI41.Tag = .mintTag
			txtSI41.TabStop = .mintTabStop
			txtSI41.MaxLength = 1    'スーパークラスでも制御
			txtSI41.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			'数字・小数点前と小数点後の桁数
			With txtSI41
				.NnsMode = 1
				.NnsMaxValue = 1
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1 です。"
			End With
		End With
	End Sub  '自動発注

	''' <summary>
	''' First of seven order cycle fields, each taking 0 or 1. This one also positions the shared
	''' cycle caption.
	''' </summary>
	Private Sub sub発注サイクル1(ByVal i As Integer)
		With mudt項目Data(i)
			lblSI42.Visible = True
			lblSI42.Text = .mstrName
			lblSI42.Top = .mintLine   '位置
			lblSI42.Left = .mintPos1   '位置

			txtSI42.Visible = True
			txtSI42.Top = .mintLine 'Y軸
			txtSI42.Left = .mintPos2 'X軸
			txtSI42.TabIndex = .mintIndex
			txtSI42.Tag = .mintTag
			txtSI42.TabStop = .mintTabStop
			txtSI42.MaxLength = 1    'スーパークラスでも制御
			txtSI42.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			' The cycle caption is placed only here, 22 below the first cycle field. Cycles 2 to 7
			' do not move it, so it follows the row of cycle 1.
			lblSｻｲｸﾙ.Visible = True
			lblSｻｲｸﾙ.Left = .mintPos2
			lblSｻｲｸﾙ.Top = .mintLine + 22

			' Each cycle header sits 22 above its field at the same X. For mintLine 100 the header
			' Top is 78 and the cycle caption Top is 122. lblT2 to lblT7 follow the same rule.
			lblT1.Visible = True
			lblT1.Left = .mintPos2
			lblT1.Top = .mintLine - 22
			'数字・小数点前と小数点後の桁数
			With txtSI42
				.NnsMode = 1
				.NnsMaxValue = 1
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1 です。"
			End With
		End With
	End Sub  '発注サイクル1

	''' <summary>
	''' From cycle 2 on, no lblSI caption is placed. Each routine shows only its text box and its
	''' own lblT header 22 above the field, and leaves lblSｻｲｸﾙ where cycle 1 put it.
	''' </summary>
	Private Sub sub発注サイクル2(ByVal i As Integer)
		With mudt項目Data(i)
			txtSI43.Visible = True
			txtSI43.Top = .mintLine 'Y軸
			txtSI43.Left = .mintPos2 'X軸
			txtSI43.TabIndex = .mintIndex
			txtSI43.Tag = .mintTag
			txtSI43.TabStop = .mintTabStop
			txtSI43.MaxLength = 1    'スーパークラスでも制御
			txtSI43.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2
			lblT2.Visible = True
			lblT2.Left = .mintPos2
			lblT2.Top = .mintLine - 22
			'数字・小数点前と小数点後の桁数
			With txtSI43
				.NnsMode = 1
				.NnsMaxValue = 1
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1 です。"
			End With
		End With
	End Sub  '発注サイクル2

	''' <summary>
	''' Cycle 3 follows the cycle 2 pattern on txtSI44 and lblT3, limited to 0 or 1.
	''' </summary>
	Private Sub sub発注サイクル3(ByVal i As Integer)
		With mudt項目Data(i)
			txtSI44.Visible = True
			txtSI44.Top = .mintLine 'Y軸
			txtSI44.Left = .mintPos2 'X軸
			txtSI44.TabIndex = .mintIndex
			txtSI44.Tag = .mintTag
			txtSI44.TabStop = .mintTabStop
			txtSI44.MaxLength = 1    'スーパークラスでも制御
			txtSI44.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2
			lblT3.Visible = True
			lblT3.Left = .mintPos2
			lblT3.Top = .mintLine - 22
			'数字・小数点前と小数点後の桁数
			With txtSI44
				.NnsMode = 1
				.NnsMaxValue = 1
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1 です。"
			End With
		End With
	End Sub  '発注サイクル3

	''' <summary>
	''' Cycle 4 follows the cycle 2 pattern on txtSI45 and lblT4, limited to 0 or 1.
	''' </summary>
	Private Sub sub発注サイクル4(ByVal i As Integer)
		With mudt項目Data(i)
			txtSI45.Visible = True
			txtSI45.Top = .mintLine 'Y軸
			txtSI45.Left = .mintPos2 'X軸
			txtSI45.TabIndex = .mintIndex
			txtSI45.Tag = .mintTag
			txtSI45.TabStop = .mintTabStop
			txtSI45.MaxLength = 1    'スーパークラスでも制御
			txtSI45.NnsMaxByte = 1    '

			'コレクションへ登録
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2
			lblT4.Visible = True
			lblT4.Left = .mintPos2
			lblT4.Top = .mintLine - 22
			'数字・小数点前と小数点後の桁数
			With txtSI45
				.NnsMode = 1
				.NnsMaxValue = 1
				.NnsMinValue = 0
				.NnsMsg = "入力は 0, 1 です。"
			End With
		End With
	End Sub  '発注サイクル4

#End Region

End Class
