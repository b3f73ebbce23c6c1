' Lays out the supplier master entry screen from the per-row settings in mudt項目Data. subTextProp
' always shows and enables the supplier code row. It then hides and disables every other row,
' re-enables only rows whose level passes the terminal or staff threshold, and passes each such
' row to a routine that sets its label and textbox position, tab order, length limits and input
' mode. Along the way it fills the shared name arrays gudtItmNM and mudtItemNM and the enable
' flags mbln有効 and gobjSiire.mbln有効, and it raises gintLastNns to the highest tab index shown.
' Option Strict Off lets the Object returned by IIf be assigned straight to the Boolean TabStop.
Option Strict Off
Option Explicit On

Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

#Region "    画面制御（表示レイアウト）"

    '-----------------------------------------------------------------------------
    '       項目プロパティ設定  Sub()
    '               Private
    '-----------------------------------------------------------------------------
    Private Sub subTextProp()

        ' The supplier code row is set up outside the level check below, so it is always shown and
        ' enabled whatever its mintLevel is; its length limit of 6 is fixed here rather than read
        ' from the row data.
        With mudt項目Data(cnst_Row_仕入先ｺｰﾄﾞ)
            Me.lblCD.Visible = True
            Me.lblCD.Text = .mstrName    '項目名称（テーブル列物理名）
            ' Label and textbox both take mintLine as Top so they share one row; mintPos1 places
            ' the caption and mintPos2 places the input box, letting the configuration move a
            ' whole row by changing one line value.
            Me.lblCD.Top = .mintLine     '自行縦幅データセット
            Me.lblCD.Left = .mintPos1    '自行タイトル位置

            Me.txtCD.Visible = True '---  Visible  (=.mintVisible)
            Me.txtCD.Top = .mintLine     'データ行番号    --->  行
            Me.txtCD.Left = .mintPos2    '列の位置
            ' TabIndex comes from the configured mintIndex, so the tab order follows the
            ' configuration rather than designer order; Tag receives mintTag as an integer.
            Me.txtCD.TabIndex = .mintIndex 'Index
            Me.txtCD.Tag = .mintTag       '逆ｲﾝﾃﾞｯｸｽ

            ' Only a mintTabStop of exactly 0 removes the box from the Tab sequence; any other
            ' value, for example 1 or -1, gives True.
            Me.txtCD.TabStop = IIf(.mintTabStop = 0, False, True) 'タブフラグ
            ' MaxLength and NnsMaxByte are given the same number here, as in every routine in this
            ' file that sets a limit.
            Me.txtCD.MaxLength = 6
            Me.txtCD.NnsMaxByte = 6
            ' Both name arrays are indexed by the row constant: gudtItmNM holds the caption text
            ' mstrName and mudtItemNM holds mstrMemo2.
            gudtItmNM(cnst_Row_仕入先ｺｰﾄﾞ) = .mstrName
            mudtItemNM(cnst_Row_仕入先ｺｰﾄﾞ) = .mstrMemo2

            ' The form's own flag and the copy on gobjSiire are set together so the two arrays
            ' agree for this row.
            gobjSiire.mbln有効(cnst_Row_仕入先ｺｰﾄﾞ) = True
            mbln有効(cnst_Row_仕入先ｺｰﾄﾞ) = True

        End With
        ' Every row from cnst_Row_仕入先名 through mintMax_項目 inclusive is handled; if mintMax_項目 were
        ' below cnst_Row_仕入先名 the loop body would not run and only the code row would be set up.
        Dim i As Integer
        For i = cnst_Row_仕入先名 To mintMax_項目
            ' Each row starts disabled and hidden; only the level check further down turns it back
            ' on, so a row with level 0 or one that fails the check keeps False here and stays
            ' invisible.
            gobjSiire.mbln有効(i) = False
            mbln有効(i) = False

            ' The control arrays may hold Nothing for a row that has no control of that kind;
            ' those entries are skipped so hiding never dereferences a missing control.
            If Me.cntTextBox(i) IsNot Nothing Then
                '画面に貼り付いている textbox01[]を全てVisible=Falseにする
                Me.cntTextBox(i).Visible = False
            End If

            If Me.cntlbl(i) IsNot Nothing Then
                '画面に貼り付いている label02[]を全てVisible=Falseにする
                Me.cntlbl(i).Visible = False
            End If

            If Me.cntlbl2(i) IsNot Nothing Then
                '画面に貼り付いている SI14.Visible = Falseにする
                Me.cntlbl2(i).Visible = False
            End If

            ' The names are stored for every row in the range, including rows that end up
            ' disabled, so both arrays are complete after this loop.
            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 


            ' A mintLevel of 0 or below never shows the row, whatever the terminal and staff
            ' levels are.
            If mudt項目Data(i).mintLevel > 0 Then
                ' The row is shown when its level reaches either threshold. Example: level 3,
                ' terminal level 5, staff level 2 gives 3 >= 5 False, 3 >= 2 True, so the row is
                ' enabled. Both comparisons are evaluated because Or does not short-circuit, which
                ' is harmless here.
                If mudt項目Data(i).mintLevel >= gintIni端末Level Or _
                   mudt項目Data(i).mintLevel >= gintIni担当Level Then


                    '"仕入先名称"を使用可にする
                    gobjSiire.mbln有効(i) = True
                    ' The flags are set before the per-row routine runs; a row whose constant
                    ' matches no Case below stays enabled but remains hidden from the step above.
                    mbln有効(i) = True
                    '-----------------------------------------------
                    '  個別項目(i)セット
                    '-----------------------------------------------

                    Select Case i
                        ' Each Case hands the row number on, so the called routine reads the same
                        ' mudt項目Data entry; if two constants shared a value, only the first
                        ' matching Case would run.
                        Case cnst_Row_仕入先名
                            Call sub仕入先名(i)
                        Case cnst_Row_カナ名
                            Call subカナ名(i)

                        Case cnst_Row_代表者名
                            Call sub代表者名(i)
                        Case cnst_Row_郵便番号
                            Call sub郵便番号(i)
                        Case cnst_Row_住所１
                            Call sub住所１(i)
                        Case cnst_Row_住所2
                            Call sub住所2(i)

                        Case cnst_Row_電話番号
                            Call sub電話番号(i)
                        Case cnst_Row_FAX番号
                            Call subFAX番号(i)
                        Case cnst_Row_メールアドレス
                            Call subメールアドレス(i)
                        Case cnst_Row_地区コード
                            Call sub地区コード(i)
                        Case cnst_Row_原価率
                            Call sub原価率(i)
                        Case cnst_Row_総額仕入先
                            Call sub総額仕入先(i)

                        ' The six closing-day rows share one caption: only sub締日1 shows a label,
                        ' and rows 2 to 6 show just their textboxes on their configured lines.
                        Case cnst_Row_締日1
                            Call sub締日1(i)
                        Case cnst_Row_締日2
                            Call sub締日2(i)
                        Case cnst_Row_締日3
                            Call sub締日3(i)
                        Case cnst_Row_締日4
                            Call sub締日4(i)
                        Case cnst_Row_締日5
                            Call sub締日5(i)
                        Case cnst_Row_締日6
                            Call sub締日6(i)

                        Case cnst_Row_支払サイト遅れ月
                            Call sub支払サイト遅れ月(i)
                        Case cnst_Row_支払サイト払い日
                            Call sub支払サイト払い日(i)
                        Case cnst_Row_消費税区分
                            Call sub消費税区分(i)
                        Case cnst_Row_消費税計算
                            Call sub消費税計算(i)

                        Case cnst_Row_振込先銀行
                            Call sub振込先銀行(i)
                        Case cnst_Row_振込先銀行コード
                            Call sub振込先銀行コード(i)
                        Case cnst_Row_振込先支店
                            Call sub振込先支店(i)
                        Case cnst_Row_振込先支店コード
                            Call sub振込先支店コード(i)
                        Case cnst_Row_口座区分
                            Call sub口座区分(i)
                        Case cnst_Row_口座番号
                            Call sub口座番号(i)

                        Case cnst_Row_口座名義人氏名
                            Call sub口座名義人氏名(i)
                        Case cnst_Row_口座名義人氏名ｶﾅ
                            Call sub口座名義人氏名ｶﾅ(i)
                        Case cnst_Row_手数料3万以上
                            Call sub手数料3万以上(i)
                        Case cnst_Row_手数料3万未満
                            Call sub手数料3万未満(i)

                        Case cnst_Row_発注区分
                            Call sub発注区分(i)
                        Case cnst_Row_発注方法
                            Call sub発注方法(i)
                        Case cnst_Row_ＥＯＳ基本料
                            Call subＥＯＳ基本料(i)
                        Case cnst_Row_ＥＯＳ行処理料
                            Call subＥＯＳ行処理料(i)
                        Case cnst_Row_発注明細書
                            Call sub発注明細書(i)

                        Case cnst_Row_和暦区分   '和暦区分
                            Call sub和暦区分(i)
                        Case cnst_Row_自動発注
                            Call sub自動発注(i)

                        Case cnst_Row_発注サイクル1
                            Call sub発注サイクル1(i)
                        Case cnst_Row_発注サイクル2
                            Call sub発注サイクル2(i)
                        Case cnst_Row_発注サイクル3
                            Call sub発注サイクル3(i)
                        Case cnst_Row_発注サイクル4
                            Call sub発注サイクル4(i)
                        Case cnst_Row_発注サイクル5
                            Call sub発注サイクル5(i)
                        Case cnst_Row_発注サイクル6
                            Call sub発注サイクル6(i)
                        Case cnst_Row_発注サイクル7
                            Call sub発注サイクル7(i)

                        ' The delivery cycle rows follow the order cycle rows and use the same
                        ' pattern of one routine per row.
                        Case cnst_Row_納品サイクル1
                            Call sub納品サイクル1(i)
                        Case cnst_Row_納品サイクル2
                            Call sub納品サイクル2(i)
                        Case cnst_Row_納品サイクル3
                            Call sub納品サイクル3(i)
                        Case cnst_Row_納品サイクル4
                            Call sub納品サイクル4(i)
                        Case cnst_Row_納品サイクル5
                            Call sub納品サイクル5(i)
                        Case cnst_Row_納品サイクル6
                            Call sub納品サイクル6(i)
                        Case cnst_Row_納品サイクル7
                            Call sub納品サイクル7(i)


                        Case cnst_Row_発注伝票行数
                            Call sub発注伝票行数(i)
                        Case cnst_Row_帳合先
                            Call sub帳合先(i)

                        Case cnst_Row_支払予定1
                            Call sub支払予定1(i)
                        Case cnst_Row_支払予定2
                            Call sub支払予定2(i)
                        Case cnst_Row_支払予定3
                            Call sub支払予定3(i)
                        Case cnst_Row_支払予定4
                            Call sub支払予定4(i)
                        Case cnst_Row_支払予定5
                            Call sub支払予定5(i)
                        Case cnst_Row_支払予定6
                            Call sub支払予定6(i)

                        ' The discount period start and end rows are set up by separate routines,
                        ' each passed its own row number.
                        Case cnst_Row_値引期間_S
                            Call sub値引期間_S(i)
                        Case cnst_Row_値引期間_E
                            Call sub値引期間_E(i)

                        Case cnst_Row_為替端数66
                            Call Sub為替端数66(i)
                        Case cnst_Row_為替少数67
                            Call Sub為替少数67(i)


                        ' Rows from here on are dispatched in the same way; adding a new row means
                        ' a new constant, a new Case here, and a routine that makes its controls
                        ' visible.
                        Case cnst_Row_組合員73
                            Call Sub組合員73(i)
                        Case cnst_Row_生産者74
                            Call Sub生産者74(i)
                        Case cnst_Row_農協S75
                            Call Sub農協S75(i)
                        Case cnst_Row_農協E76
                            Call Sub農協E76(i)
                        Case cnst_Row_営農形態77
                            Call Sub営農形態77(i)
                        Case cnst_Row_手数料率78
                            Call Sub手数料率78(i)

                        Case cnst_Row_部会費79
                            Call Sub部会費79(i)
                        Case cnst_Row_ラベル８０
                            Call Subラベル80(i)

                        Case cnst_Row_標準生産地
                            Call sub標準生産地(i)
                        Case cnst_Row_販売部門
                            Call sub販売部門(i)

                    End Select
                    '2010/08/06追加 ﾗｽﾄNns
                    If mudt項目Data(i).mintIndex > gintLastNns Then
                        ' gintLastNns is only ever raised in this loop and is not reset first, so
                        ' afterward it holds the largest mintIndex among enabled rows or any
                        ' larger value it already had. Example: enabled indices 3, 10 and 7 leave
                        ' it at 10. The supplier code row's index is not included, since that row
                        ' is handled before the loop.
                        gintLastNns = mudt項目Data(i).mintIndex
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Shows the supplier name caption and textbox at the configured row and columns and allows up
    ''' to 40 characters; like the other per-row routines, it finishes by rewriting the two name
    ''' arrays with the same values the loop already stored.
    ''' </summary>
    Private Sub sub仕入先名(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblNM
            .Visible = True
            ' The caption text is the same mstrName that goes into gudtItmNM, so the on-screen
            ' label and the stored item name always match.
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtNM
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            ' The same zero-or-not rule for tab stops applies in every routine in this file.
            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 40
            .NnsMaxByte = 40

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the kana name row with a 40-character limit and switches the input method to
    ''' half-width katakana when the box is focused.
    ''' </summary>
    Private Sub subカナ名(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblKANA
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtKANA
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ
            ' ImeMode KatakanaHalf makes the input method start in half-width katakana, so users
            ' typing the reading do not have to switch modes manually.
            .ImeMode = Windows.Forms.ImeMode.KatakanaHalf

            .MaxLength = 40
            .NnsMaxByte = 40

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the representative name row, limits it to 30 characters and sets the input method to
    ''' hiragana for Japanese text entry.
    ''' </summary>
    Private Sub sub代表者名(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI5
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI5
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 30
            .NnsMaxByte = 30
            .ImeMode = Windows.Forms.ImeMode.Hiragana

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the postal code row; it sets no MaxLength or NnsMaxByte, so the textbox keeps whatever
    ''' limits it already had.
    ''' </summary>
    Private Sub sub郵便番号(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI6
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI6
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the first address line with a 50-character limit and a hiragana input method; sub住所2
    ''' sets up the second line the same way with its own controls.
    ''' </summary>
    Private Sub sub住所１(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI7
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI7
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .ImeMode = Windows.Forms.ImeMode.Hiragana
            .MaxLength = 50
            .NnsMaxByte = 50

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the second address line with the same settings as the first: 50 characters and a
    ''' hiragana input method.
    ''' </summary>
    Private Sub sub住所2(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI8
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI8
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .ImeMode = Windows.Forms.ImeMode.Hiragana
            .MaxLength = 50
            .NnsMaxByte = 50

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the telephone row with a 15-character limit and no input method change; subFAX番号 uses
    ''' the same limit.
    ''' </summary>
    Private Sub sub電話番号(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI9
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI9
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 15
            .NnsMaxByte = 15

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the fax row with a 15-character limit, matching the telephone row.
    ''' </summary>
    Private Sub subFAX番号(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI10
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI10
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 15
            .NnsMaxByte = 15

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the mail address row with a 50-character limit; no ImeMode is set here.
    ''' </summary>
    Private Sub subメールアドレス(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI11
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI11
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 50
            .NnsMaxByte = 50

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the area code row, limited to 2 characters.
    ''' </summary>
    Private Sub sub地区コード(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI12
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI12
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the cost rate row as a numeric-only field capped at 99.99, with a message text that
    ''' states that cap.
    ''' </summary>
    Private Sub sub原価率(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI13
            .Visible = True
            .Text = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI13
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USE_NUMBER_ONLY   '      数値のみ

            .NnsMsg = "入力最大は 99.99　です。"

            ' A length of 5 fits the largest allowed text exactly: "99.99" is two digits, a point
            ' and two digits, or 5 characters.
            .MaxLength = 5
            .NnsMaxByte = 5
            .NnsMaxValue = 99.99D        '表示は書式があるので .NnsBalloon は使用しない
            .NnsFormat = "#0.#0"
            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the total-amount supplier row with a second label at mintPos3 on the same line, and
    ''' restricts entry to a single character that must be 0 or 1.
    ''' </summary>
    Private Sub sub総額仕入先(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        With Me.lblSI14
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine     '自行縦幅データセット
            .Left = mudt項目Data(i).mintPos1    '自行タイトル位置
        End With
        ' lbl2SI14 uses mintPos3 as its Left, giving the row three horizontal anchors: caption at
        ' mintPos1, box at mintPos2 and extra label at mintPos3.
        Me.lbl2SI14.Visible = True
        Me.lbl2SI14.Top = mudt項目Data(i).mintLine     '自行縦幅データセット
        Me.lbl2SI14.Left = mudt項目Data(i).mintPos3    '自行タイトル位置
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI14
            .Visible = True
            .Top = mudt項目Data(i).mintLine     'データ行番号    --->  行
            .Left = mudt項目Data(i).mintPos2    '列の位置
            .TabIndex = mudt項目Data(i).mintIndex 'Index
            .Tag = mudt項目Data(i).mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(mudt項目Data(i).mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 1
            .NnsMaxByte = 1

            gudtItmNM(i) = mudt項目Data(i).mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2    '入力項目名称 


            ' With the zero/one mode and the range 0 to 1, an entry such as 2 is outside the
            ' allowed values, and NnsMsg holds the text shown for that rule.
            .NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USE_ZeroOne_ONLY
            .NnsMaxValue = 1
            .NnsMinValue = 0
            .NnsMsg = "入力は 0, 1 です。"
        End With
    End Sub

    ''' <summary>
    ''' Shows the first closing-day row: caption, second label at mintPos3, and a 2-character
    ''' textbox shifted right of the configured column.
    ''' </summary>
    Private Sub sub締日1(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        Dim obj As mFrmH1208SA.項目
        ' The routine only reads from obj, so reading the row through this local gives the same
        ' result as indexing mudt項目Data each time.
        obj = Me.mudt項目Data(i)
        With Me.lblSI15
            .Visible = True
            .Text = obj.mstrName   '項目名称（テーブル列物理名）
            .Top = obj.mintLine     '自行縦幅データセット
            .Left = obj.mintPos1    '自行タイトル位置
        End With
        Me.lbl2SI15.Visible = True
        Me.lbl2SI15.Top = obj.mintLine     '自行縦幅データセット
        Me.lbl2SI15.Left = obj.mintPos3    '自行タイトル位置

        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI15
            .Visible = True
            .Top = obj.mintLine     'データ行番号    --->  行
            ' The box is placed 6 pixels to the right of mintPos2. Example: mintPos2 = 100 gives
            ' Left = 106. Closing days 2 to 6 use the same offset so the six boxes line up.
            .Left = obj.mintPos2 + 6   '列の位置
            .TabIndex = obj.mintIndex 'Index
            .Tag = obj.mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(obj.mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            gudtItmNM(i) = obj.mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = obj.mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the second closing-day textbox only; no label is made visible, and the box uses the
    ''' same +6 offset and 2-character limit as the first closing day.
    ''' </summary>
    Private Sub sub締日2(ByVal i As Integer)
        '------------------------------------------------------
        '   Label ==> Label はなし no before
        '------------------------------------------------------
        '------------------------------------------------------
        '   Textbox LEFT ==> (+ 6 )
        '------------------------------------------------------
        Dim obj As mFrmH1208SA.項目
        obj = Me.mudt項目Data(i)

        With Me.txtSI16
            .Visible = True
            .Top = obj.mintLine     'データ行番号    --->  行
            ' Keeping the +6 here in step with sub締日1 keeps all closing-day boxes aligned;
            ' changing one offset alone would shift that box against the others.
            .Left = obj.mintPos2 + 6 '＜＝＝　Left +　前との位置関係代入　    '列の位置
            .TabIndex = obj.mintIndex 'Index
            .Tag = obj.mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(obj.mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            gudtItmNM(i) = obj.mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = obj.mstrMemo2    '入力項目名称 
        End With

    End Sub
    ''' <summary>
    ''' Third closing day: same layout as sub締日2 but on txtSI17. Example: mintPos2 = 200 puts the
    ''' box at Left 206.
    ''' </summary>
    Private Sub sub締日3(ByVal i As Integer)
        '------------------------------------------------------
        '   Label ==> Label はなし no before
        '------------------------------------------------------
        '------------------------------------------------------
        '   Textbox LEFT ==> (+ 6 )
        '------------------------------------------------------
        Dim obj As mFrmH1208SA.項目
        obj = Me.mudt項目Data(i)

        With Me.txtSI17
            .Visible = True
            .Top = obj.mintLine     'データ行番号    --->  行
            .Left = obj.mintPos2 + 6 '＜＝＝　Left +　前との位置関係代入　    '列の位置
            .TabIndex = obj.mintIndex 'Index
            .Tag = obj.mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(obj.mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            gudtItmNM(i) = obj.mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = obj.mstrMemo2    '入力項目名称 
        End With

    End Sub
    ''' <summary>
    ''' Fourth closing day on txtSI18, with no label, a +6 offset and a 2-character limit.
    ''' </summary>
    Private Sub sub締日4(ByVal i As Integer)
        '------------------------------------------------------
        '   Label ==> Label はなし no before
        '------------------------------------------------------
        '------------------------------------------------------
        '   Textbox LEFT ==> (+ 6 )
        '------------------------------------------------------
        Dim obj As mFrmH1208SA.項目
        obj = Me.mudt項目Data(i)

        With Me.txtSI18
            .Visible = True
            .Top = obj.mintLine     'データ行番号    --->  行
            .Left = obj.mintPos2 + 6 '＜＝＝　Left +　前との位置関係代入　    '列の位置
            .TabIndex = obj.mintIndex 'Index
            .Tag = obj.mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(obj.mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            gudtItmNM(i) = obj.mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = obj.mstrMemo2    '入力項目名称 
        End With

    End Sub
    ''' <summary>
    ''' Fifth closing day on txtSI19, with the same textbox-only layout and +6 offset.
    ''' </summary>
    Private Sub sub締日5(ByVal i As Integer)
        '------------------------------------------------------
        '   Label ==> Label はなし no before
        '------------------------------------------------------
        '------------------------------------------------------
        '   Textbox LEFT ==> (+ 6 )
        '------------------------------------------------------
        Dim obj As mFrmH1208SA.項目
        obj = Me.mudt項目Data(i)

        With Me.txtSI19
            .Visible = True
            .Top = obj.mintLine     'データ行番号    --->  行
            .Left = obj.mintPos2 + 6 '＜＝＝　Left +　前との位置関係代入　    '列の位置
            .TabIndex = obj.mintIndex 'Index
            .Tag = obj.mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(obj.mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            gudtItmNM(i) = obj.mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = obj.mstrMemo2    '入力項目名称 
        End With

    End Sub
    ''' <summary>
    ''' Sixth and last closing day on txtSI20; like rows 2 to 5, it depends on the loop having
    ''' hidden any label for this row.
    ''' </summary>
    Private Sub sub締日6(ByVal i As Integer)
        '------------------------------------------------------
        '   Label ==> Label はなし no before
        '------------------------------------------------------
        '------------------------------------------------------
        '   Textbox LEFT ==> (+ 6 )
        '------------------------------------------------------
        Dim obj As mFrmH1208SA.項目
        obj = Me.mudt項目Data(i)

        With Me.txtSI20
            .Visible = True
            .Top = obj.mintLine     'データ行番号    --->  行
            .Left = obj.mintPos2 + 6 '＜＝＝　Left +　前との位置関係代入　    '列の位置
            .TabIndex = obj.mintIndex 'Index
            .Tag = obj.mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(obj.mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            gudtItmNM(i) = obj.mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = obj.mstrMemo2    '入力項目名称 
        End With

    End Sub


    ''' <summary>
    ''' Shows the payment-site delay-month row with a 2-character box whose minimum value is -1
    ''' rather than the control's default.
    ''' </summary>
    Private Sub sub支払サイト遅れ月(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        Dim obj As mFrmH1208SA.項目
        obj = Me.mudt項目Data(i)
        With Me.lblSI21
            .Visible = True
            .Text = obj.mstrName   '項目名称（テーブル列物理名）
            .Top = obj.mintLine     '自行縦幅データセット
            .Left = obj.mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI21
            .Visible = True
            .Top = obj.mintLine     'データ行番号    --->  行
            .Left = obj.mintPos2    '列の位置
            .TabIndex = obj.mintIndex 'Index
            .Tag = obj.mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(obj.mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            ' The 2-character limit leaves room for the lowest allowed entry "-1" as well as
            ' two-digit month counts such as "12".
            .NnsMinValue = -1

            gudtItmNM(i) = obj.mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = obj.mstrMemo2    '入力項目名称 
        End With
    End Sub

    ''' <summary>
    ''' Shows the payment-day row with a 2-character box; unlike the delay-month row, no minimum
    ''' value is set, so the control's own default applies.
    ''' </summary>
    Private Sub sub支払サイト払い日(ByVal i As Integer)
        '------------------------------------------------------
        '   Label
        '------------------------------------------------------
        Dim obj As mFrmH1208SA.項目
        obj = Me.mudt項目Data(i)
        With Me.lblSI22
            .Visible = True
            .Text = obj.mstrName   '項目名称（テーブル列物理名）
            .Top = obj.mintLine     '自行縦幅データセット
            .Left = obj.mintPos1    '自行タイトル位置
        End With
        '------------------------------------------------------
        '   Textbox
        '------------------------------------------------------
        With Me.txtSI22
            .Visible = True
            .Top = obj.mintLine     'データ行番号    --->  行
            .Left = obj.mintPos2    '列の位置
            .TabIndex = obj.mintIndex 'Index
            .Tag = obj.mintTag       '逆ｲﾝﾃﾞｯｸｽ

            .TabStop = IIf(obj.mintTabStop = 0, False, True) 'タブフラグ

            .MaxLength = 2
            .NnsMaxByte = 2

            gudtItmNM(i) = obj.mstrName    '項目名称（テーブル列物理名）
            mudtItemNM(i) = obj.mstrMemo2    '入力項目名称 
        End With
    End Sub

#End Region

End Class
