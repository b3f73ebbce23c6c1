' Configures and runs a supplier entry form. Each Sub…(i) reads layout entry i of mudt項目Data to
' show one label and its input box at the stored row and column positions, sets tab order, tag,
' length and numeric range, and copies the entry's name and memo into gudtItmNM and mudtItemNM at
' the same index. sub実行処理 fills blank boxes with defaults and may ask for confirmation. It then
' looks up supplier mintSIIRE for the configured company and calls the insert, update or delete
' routine according to mint処理区分 and whether the record exists. Finally it reports the outcome and
' calls sub画面初期化, which clears the boxes, resets function-key availability and the mode, and
' returns focus to txtCD.
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Interaction
Imports Microsoft.VisualBasic.Strings

Partial Public Class mFrmH1208SA
	Inherits System.Windows.Forms.Form

	'新規、変更、削除処理区分

	'常に編集可のフィールド位置
	Private Const 削除 As Integer = 3

	'仕入先

	Private Const F検索 As Integer = 11
	''' <summary>
	''' These constants index the Fkey array, alongside the shared keys such as F終了 and F新規.
	''' </summary>
	Private Const F実行 As Integer = 12
	Private Const F担当 As Integer = 13
	Private Const F設定 As Integer = 17

	'仕入
	Private Sub Sub農協S75(ByVal i As Integer)
		With mudt項目Data(i)
			'lblSI75
			lblSI75.Visible = True
			lblSI75.Text = .mstrName
			lblSI75.Top = .mintLine
			lblSI75.Left = .mintPos1
			'txtSI75
			txtSI75.Visible = True
			txtSI75.Top = .mintLine
			txtSI75.Left = .mintPos2
			txtSI75.TabIndex = .mintIndex
			txtSI75.Tag = .mintTag
			' Any nonzero mintTabStop makes the box a tab stop; only 0 removes it.
			txtSI75.TabStop = (.mintTabStop <> 0)
			' A limit of two characters matches the 0-99 range set below.
			txtSI75.MaxLength = 2
			txtSI75.NnsMaxByte = 2


			' Both name tables use the same index i as mudt項目Data, so they stay aligned with the
			' layout entries.
			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			With txtSI75
				.NnsMode = 1
				.NnsMaxValue = 99
				.NnsMinValue = 0
				.NnsMsg = "入力は 0-99 です。"
			End With
		End With
	End Sub

	Private Sub Sub農協E76(ByVal i As Integer)
		With mudt項目Data(i)
			'lblSI76
			lblSI76.Visible = True
			lblSI76.Text = .mstrName
			lblSI76.Top = .mintLine
			lblSI76.Left = .mintPos1
			'txtSI76
			txtSI76.Visible = True
			txtSI76.Top = .mintLine
			txtSI76.Left = .mintPos2
			txtSI76.TabIndex = .mintIndex
			txtSI76.Tag = .mintTag
			txtSI76.TabStop = (.mintTabStop <> 0)
			txtSI76.MaxLength = 2
			txtSI76.NnsMaxByte = 2

			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			With txtSI76
				.NnsMode = 1
				.NnsMaxValue = 99
				.NnsMinValue = 0
				.NnsMsg = "入力は 0-99 です。"
			End With
		End With
	End Sub

	'営農形態　77
	Private Sub Sub営農形態77(ByVal i As Integer)
		With mudt項目Data(i)
			'lblSI77
			lblSI77.Visible = True
			lblSI77.Text = .mstrName
			lblSI77.Top = .mintLine
			lblSI77.Left = .mintPos1
			'txtSI77
			txtSI77.Visible = True
			txtSI77.Top = .mintLine
			txtSI77.Left = .mintPos2
			txtSI77.TabIndex = .mintIndex
			txtSI77.Tag = .mintTag
			txtSI77.TabStop = (.mintTabStop <> 0)
			' One character is enough for the 0-9 range.
			txtSI77.MaxLength = 1
			txtSI77.NnsMaxByte = 1

			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			With txtSI77
				.NnsMode = 1
				.NnsMaxValue = 9
				.NnsMinValue = 0
				.NnsMsg = "入力は 0-9 です。"
			End With
		End With
	End Sub

	'手数料率 78
	Private Sub Sub手数料率78(ByVal i As Integer)
		With mudt項目Data(i)
			'lblSI78
			lblSI78.Visible = True
			lblSI78.Text = .mstrName
			lblSI78.Top = .mintLine
			lblSI78.Left = .mintPos1
			'txtSI78
			txtSI78.Visible = True
			txtSI78.Top = .mintLine
			txtSI78.Left = .mintPos2
			txtSI78.TabIndex = .mintIndex
			txtSI78.Tag = .mintTag
			txtSI78.TabStop = (.mintTabStop <> 0)
			' Five characters fit the largest value "99.99", including the decimal point, with
			' NnsDecimal 2 allowing two digits after it.
			txtSI78.MaxLength = 5
			txtSI78.NnsMaxByte = 5


			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			With txtSI78
				.NnsMode = 1
				.NnsMaxValue = 99.99D
				.NnsDecimal = 2
				.NnsMinValue = 0
				.NnsMsg = "入力は 0-99.99 です。"
			End With
		End With
	End Sub

	'部会費 79
	Private Sub Sub部会費79(ByVal i As Integer)
		With mudt項目Data(i)
			'lblSI79
			lblSI79.Visible = True
			lblSI79.Text = .mstrName
			lblSI79.Top = .mintLine
			lblSI79.Left = .mintPos1
			'txtSI79
			txtSI79.Visible = True
			txtSI79.Top = .mintLine
			txtSI79.Left = .mintPos2
			txtSI79.TabIndex = .mintIndex
			txtSI79.Tag = .mintTag
			txtSI79.TabStop = (.mintTabStop <> 0)
			txtSI79.MaxLength = 2
			txtSI79.NnsMaxByte = 2

			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			With txtSI79
				.NnsMode = 1
				.NnsMaxValue = 99
				.NnsMinValue = 0
				.NnsMsg = "入力は 0-99 です。"
			End With
		End With
	End Sub

	'ラベル(新冷蔵倉庫利用率50%以上) 80
	Private Sub Subラベル80(ByVal i As Integer)
		With mudt項目Data(i)
			'lblSI80
			lblSI80.Visible = True
			lblSI80.Text = .mstrName
			lblSI80.Top = .mintLine
			lblSI80.Left = .mintPos1
			'txtSI80
			txtSI80.Visible = True
			txtSI80.Top = .mintLine
			txtSI80.Left = .mintPos2
			txtSI80.TabIndex = .mintIndex
			txtSI80.Tag = .mintTag
			txtSI80.TabStop = (.mintTabStop <> 0)
			txtSI80.MaxLength = 2
			txtSI80.NnsMaxByte = 2

			gudtItmNM(i) = .mstrName
			mudtItemNM(i) = .mstrMemo2

			With txtSI80
				.NnsMode = 1
				.NnsMaxValue = 99
				.NnsMinValue = 0
				.NnsMsg = "入力は 0-99 です。"
			End With
		End With
	End Sub

	'標準生産地
	Private Sub sub標準生産地(ByVal i As Integer)
		' The three controls share one row: the caption at mintPos1, the code box at mintPos2 and
		' the name label at mintPos3. The name label's text is not set here; sub画面初期化 clears it.
		With lblSANCHI
			.Visible = True
			.Text = mudt項目Data(i).mstrName
			.Top = mudt項目Data(i).mintLine
			.Left = mudt項目Data(i).mintPos1
		End With

		With txtSANCHICD
			.Visible = True
			.Top = mudt項目Data(i).mintLine
			.Left = mudt項目Data(i).mintPos2
			.TabIndex = mudt項目Data(i).mintIndex
			.Tag = mudt項目Data(i).mintTag
			.TabStop = (mudt項目Data(i).mintTabStop <> 0)
			' Codes are limited to four characters.
			.MaxLength = 4
			.NnsMaxByte = 4
		End With

		With lblSANCHINM
			.Visible = True
			.Top = mudt項目Data(i).mintLine
			.Left = mudt項目Data(i).mintPos3
		End With

		gudtItmNM(i) = mudt項目Data(i).mstrName
		mudtItemNM(i) = mudt項目Data(i).mstrMemo2
	End Sub

	'販売部門
	Private Sub sub販売部門(ByVal i As Integer)
		With lblUbumon
			.Visible = True
			.Text = mudt項目Data(i).mstrName
			.Top = mudt項目Data(i).mintLine
			.Left = mudt項目Data(i).mintPos1
		End With

		With txtUbumonCD
			.Visible = True
			.Top = mudt項目Data(i).mintLine
			.Left = mudt項目Data(i).mintPos2
			.TabIndex = mudt項目Data(i).mintIndex
			.Tag = mudt項目Data(i).mintTag
			.TabStop = (mudt項目Data(i).mintTabStop <> 0)
			.MaxLength = 4
			.NnsMaxByte = 4
		End With

		With lblUbumonNM
			.Visible = True
			.Top = mudt項目Data(i).mintLine
			.Left = mudt項目Data(i).mintPos3
		End With

		gudtItmNM(i) = mudt項目Data(i).mstrName
		mudtItemNM(i) = mudt項目Data(i).mstrMemo2
	End Sub

	Private Sub sub画面初期化()

		Tab仕入.SelectedIndex = 0
		Tab仕入.Enabled = False
		'画面クリア
		For i As Integer = 2 To 67
			cntTextBox(i).Text = ""
		Next
		'txtSI73  から最後まで
		For i As Integer = 73 To mintMax_項目
			cntTextBox(i).Text = ""
		Next

		lblCYOUAINM.Text = ""

		lblSANCHINM.Text = ""
		lblUbumonNM.Text = ""

		'共通データキー
		Fkey(F終了) = True			'終了
		Fkey(F中止) = True			'中止
		Fkey(Fフリー) = True			'フリー
		Fkey(F新規) = True			'新規
		Fkey(F変更) = True			'変更
		Fkey(F削除) = True			'削除
		Fkey(F出力) = True			'出力

		Fkey(F検索) = True			'検索
		' The flags must all be set before subFkey_Function applies them. Execute and postcode
		' search start disabled.
		Fkey(F実行) = False			'実行
		Fkey(F担当) = True			'担当者
		Fkey(F設定) = True			'項目指定
		Fkey(F郵便) = False			'郵便番号検索
		subFkey_Function()			'キーの使用の可否

		mblnChk_Cancel = False

		'システム設定書処理区分
		If gintIniメンテMode < 3 Then
			mint処理区分 = gintIniメンテMode
			sub処理区分画面設定()
		End If

		lbl2CD.Text = ""

		txtCD.Enabled = True
		txtCD.Focus()

		' The supplier number is reset to 0, so a new number must be set before the next run.
		mintSIIRE = 0

	End Sub

	Private Sub sub処理区分画面設定()
		' A mode that matches none of the cases leaves the colours and caption unchanged, but
		' focus still moves to mconCONTROL.
		Select Case mint処理区分
			'フリー
			Case フリー
				Me.BackColor = gcolBフリー
				lbl処理区分.ForeColor = gcolFフリー
				lbl処理区分.Text = gstrフリー処理
			'新規
			Case 新規
				Me.BackColor = gcolB新規
				lbl処理区分.ForeColor = gcolF新規
				lbl処理区分.Text = gstr新規処理
			'変更
			Case 変更
				Me.BackColor = gcolB変更
				lbl処理区分.ForeColor = gcolF変更
				lbl処理区分.Text = gstr変更処理
			'削除
			Case 削除
				Me.BackColor = gcolB削除
				lbl処理区分.ForeColor = gcolF削除
				lbl処理区分.Text = gstr削除処理
			'印刷
			Case 4
				Me.BackColor = gcolB印字
				lbl処理区分.ForeColor = gcolF印字
				lbl処理区分.Text = gstr印字処理
		End Select
		'フォーカスを上1Bのコントロールに
		mconCONTROL.Focus()
	End Sub

	Private Sub sub実行処理()
		Dim intCnt As Short
		Dim strMsg As String = ""
		Dim ret As DialogResult

		Dim blnfnc処理 As Boolean

		'nullのテキストボックスに既定値設定
		For intCnt = 3 To 56
			Select Case intCnt
				'必ず入力させる　0以外
				Case 3, 4, 5, 6, 7, 8, 9, 10, 11, 25, 27, 31, 32
					If cntTextBox(intCnt).Text = "" Then
						cntTextBox(intCnt).Text = ""
					End If

				Case Else
					If cntTextBox(intCnt).Text = "" Then
						cntTextBox(intCnt).Text = "0"
					End If
			End Select
		Next

		' Confirmation is asked only when gblnIni実行chk is True. If the message lookup fails,
		' strMsg stays "" and the dialog still appears. Answering No leaves the data and the
		' screen as they are.
		If gblnIni実行chk = False Then
		Else
			If mint処理区分 = 新規 Then
				If gobjCommDB.FncGET_MSG(11, 11) Then strMsg = gobjCommDB.mstrMsg_1
			ElseIf mint処理区分 = 変更 Then
				If gobjCommDB.FncGET_MSG(12, 12) Then strMsg = gobjCommDB.mstrMsg_1
			ElseIf mint処理区分 = 削除 Then
				If gobjCommDB.FncGET_MSG(13, 13) Then strMsg = gobjCommDB.mstrMsg_1
			End If

			ret = MessageBox.Show(strMsg, "確認", MessageBoxButtons.YesNo)
			If ret = DialogResult.No Then Exit Sub
		End If

		Dim blnSIIRE_get As Boolean
		' The lookup key is written into slot 0 before the call; a True result means the supplier
		' record exists.
		With gobjSiire.mudtSIIRE(0)
			.mintKAISYA = gintIni会社
			.mintCD = mintSIIRE
		End With
		blnSIIRE_get = gobjSiire.fnc仕入先_get()

		'存在チェック
		If mint処理区分 = 新規 Then
			If blnSIIRE_get = True Then
				If gobjCommDB.FncGET_MSG(85, 41) Then
					'既に 〜 は登録されています。(SIIRE)
					MsgBox(mintSIIRE & gobjCommDB.mstrMsg_1 & vbNewLine & vbNewLine & gobjCommDB.mstrMsg_2, MsgBoxStyle.OkOnly, "警告")
				End If
				blnfnc処理 = False
			Else
			'書き込み処理へ
				blnfnc処理 = fnc新規登録処理()
			End If
		Else
			If blnSIIRE_get = False Then
				If gobjCommDB.FncGET_MSG(86, 42) Then
					MsgBox(mintSIIRE & gobjCommDB.mstrMsg_1 & vbNewLine & vbNewLine & gobjCommDB.mstrMsg_2, MsgBoxStyle.OkOnly, "警告")
				End If
				blnfnc処理 = False
			Else
				' Any mode reaching this point that is not 変更 runs the delete routine.
				If mint処理区分 = 変更 Then
					'更新
					blnfnc処理 = fnc変更処理()
				Else
					'削除
					blnfnc処理 = fnc削除処理()
				End If
			End If
		End If

		' Success text is passed to CntFP and displayed with argument 5; otherwise a message box
		' reports failure.
		If blnfnc処理 = True Then
			If mint処理区分 = 新規 Then
				CntFP.mcntFPstrMsg = "仕入先番号 : " & mintSIIRE & " を新規登録しました。"
			ElseIf mint処理区分 = 変更 Then
				CntFP.mcntFPstrMsg = "仕入先番号 : " & mintSIIRE & " を変更登録しました。"
			ElseIf mint処理区分 = 削除 Then
				CntFP.mcntFPstrMsg = "仕入先番号 : " & mintSIIRE & " を削除しました。"
			End If
			CntFP.cntsubFP_Disp(5)
		Else
			MsgBox("仕入先番号 : " & mintSIIRE & " の登録(削除)に失敗しました。")
		End If

		' The screen is reset on every path except a No answer at confirmation.
		Call sub画面初期化()

	End Sub
End Class
