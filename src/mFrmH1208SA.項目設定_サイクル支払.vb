
' Lays out the order-cycle, delivery-cycle, payment-schedule, discount-period and several
' single-code input fields of the form from item definition records. Each routine takes one record
' from mudt項目Data and shows its controls at the record's row and columns. It copies the record's
' tab order, tag and tab stop onto the input box and sets the box's character limits and, for most
' boxes, its input range and message. It then copies the item's name and memo into gudtItmNM and
' mudtItemNM. The routines share only those arrays and the form's controls, and each touches its
' own controls, so the order in which a caller runs them does not change the result.
Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

#Region "項目名 確定データに従って名称を設定する"
    '*********************************************************************
    '1.機能      :確定データに従って名称を設定する
    '
    '2.返り値    :なし
    '
    '3.機能説明  :確定データを表示し、項目名称を設定する
    '
    '4.備考      :(1)利用メソッド
    '                なし
    '             (2)利用クラス
    '                なし
    '*********************************************************************
    Private Sub sub発注サイクル5(ByVal i As Integer)
        ' Each routine in this region reads one item definition at index i and uses the same i to
        ' record the item name in gudtItmNM and the memo in mudtItemNM. So i must be valid for all
        ' three arrays.
        ' The layout columns are shared by every routine here. mintPos1 holds the caption,
        ' mintPos2 the input box and mintPos3 a trailing label, all on the row mintLine.
        With mudt項目Data(i)
            ' Every routine here sets Visible to True and none sets it to False, so which items
            ' appear depends only on which routines the caller runs. TabStop is copied from the
            ' record, so a visible box can still be skipped by the Tab key when mintTabStop is
            ' False.
            txtSI46.Visible = True
            txtSI46.Top = .mintLine
            txtSI46.Left = .mintPos2
            txtSI46.TabIndex = .mintIndex
            txtSI46.Tag = .mintTag
            txtSI46.TabStop = .mintTabStop
            ' MaxLength and NnsMaxByte are set to the same value in every routine; one character
            ' is enough for the single-digit 0 to 1 range set below.
            txtSI46.MaxLength = 1
            txtSI46.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            lblT5.Visible = True
            lblT5.Left = .mintPos2
            ' The header label shares the box's column and sits 22 above it, so a record with
            ' mintLine 100 puts the label at Top 78.
            lblT5.Top = .mintLine - 22
            With txtSI46
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With
        End With

    End Sub

    ''' <summary>
    ''' Same layout as sub発注サイクル5 for the sixth box, with the validation block set before the header
    ''' label; the steps do not depend on each other, so this order gives the same result.
    ''' </summary>
    Private Sub sub発注サイクル6(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI47.Visible = True
            txtSI47.Top = .mintLine
            txtSI47.Left = .mintPos2
            txtSI47.TabIndex = .mintIndex
            txtSI47.Tag = .mintTag
            txtSI47.TabStop = .mintTabStop
            txtSI47.MaxLength = 1
            txtSI47.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI47
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With
            lblT6.Visible = True
            lblT6.Left = .mintPos2
            lblT6.Top = .mintLine - 22
        End With

    End Sub

    ''' <summary>
    ''' Seventh order-cycle box, laid out exactly like the fifth and sixth, including a header label
    ''' 22 above the box.
    ''' </summary>
    Private Sub sub発注サイクル7(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI48.Visible = True
            txtSI48.Top = .mintLine
            txtSI48.Left = .mintPos2
            txtSI48.TabIndex = .mintIndex
            txtSI48.Tag = .mintTag
            txtSI48.TabStop = .mintTabStop
            txtSI48.MaxLength = 1
            txtSI48.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI48
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

            lblT7.Visible = True
            lblT7.Left = .mintPos2
            lblT7.Top = .mintLine - 22
        End With

    End Sub

    ''' <summary>
    ''' This first delivery-cycle routine is the only one that writes a caption from .mstrName at
    ''' mintPos1; the routines for boxes 50 to 55 place their text box alone.
    ''' </summary>
    Private Sub sub納品サイクル1(ByVal i As Integer)
        With mudt項目Data(i)
            lblSI49.Visible = True
            lblSI49.Text = .mstrName
            lblSI49.Top = .mintLine
            lblSI49.Left = .mintPos1
            txtSI49.Visible = True
            txtSI49.Top = .mintLine
            txtSI49.Left = .mintPos2
            txtSI49.TabIndex = .mintIndex
            txtSI49.Tag = .mintTag
            txtSI49.TabStop = .mintTabStop
            txtSI49.MaxLength = 1
            txtSI49.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

            lblＮｻｲｸﾙ.Visible = True
            lblＮｻｲｸﾙ.Left = .mintPos2
            ' The order-cycle headers go 22 above their box, but this label goes 22 below it, so a
            ' record with mintLine 100 puts it at Top 122.
            lblＮｻｲｸﾙ.Top = .mintLine + 22
            With txtSI49
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With
        End With

    End Sub

    ''' <summary>
    ''' Boxes 50 to 55 share one pattern: a one-character box limited to 0 or 1, positioned and
    ''' ordered by its own record, with no caption or header label.
    ''' </summary>
    Private Sub sub納品サイクル2(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI50.Visible = True
            txtSI50.Top = .mintLine
            txtSI50.Left = .mintPos2
            txtSI50.TabIndex = .mintIndex
            txtSI50.Tag = .mintTag
            txtSI50.TabStop = .mintTabStop
            txtSI50.MaxLength = 1
            txtSI50.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI50
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub

    Private Sub sub納品サイクル3(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI51.Visible = True
            txtSI51.Top = .mintLine
            txtSI51.Left = .mintPos2
            txtSI51.TabIndex = .mintIndex
            txtSI51.Tag = .mintTag
            txtSI51.TabStop = .mintTabStop
            txtSI51.MaxLength = 1
            txtSI51.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI51
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub

    Private Sub sub納品サイクル4(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI52.Visible = True
            txtSI52.Top = .mintLine
            txtSI52.Left = .mintPos2
            txtSI52.TabIndex = .mintIndex
            txtSI52.Tag = .mintTag
            txtSI52.TabStop = .mintTabStop
            txtSI52.MaxLength = 1
            txtSI52.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI52
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub

    Private Sub sub納品サイクル5(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI53.Visible = True
            txtSI53.Top = .mintLine
            txtSI53.Left = .mintPos2
            txtSI53.TabIndex = .mintIndex
            txtSI53.Tag = .mintTag
            txtSI53.TabStop = .mintTabStop
            txtSI53.MaxLength = 1
            txtSI53.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI53
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub

    Private Sub sub納品サイクル6(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI54.Visible = True
            txtSI54.Top = .mintLine
            txtSI54.Left = .mintPos2
            txtSI54.TabIndex = .mintIndex
            txtSI54.Tag = .mintTag
            txtSI54.TabStop = .mintTabStop
            txtSI54.MaxLength = 1
            txtSI54.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI54
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    Private Sub sub納品サイクル7(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI55.Visible = True
            txtSI55.Top = .mintLine
            txtSI55.Left = .mintPos2
            txtSI55.TabIndex = .mintIndex
            txtSI55.Tag = .mintTag
            txtSI55.TabStop = .mintTabStop
            txtSI55.MaxLength = 1
            txtSI55.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI55
                .NnsMode = 1
                .NnsMaxValue = 1
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1 です。"
            End With

        End With

    End Sub
    ''' <summary>
    ''' The argument is replaced by 56 on entry, so this routine always reads and writes index 56,
    ''' whatever the caller passes. Because i is ByVal, the caller's own variable keeps its value.
    ''' </summary>
    Private Sub sub発注伝票行数(ByVal i As Integer) 'No.3086

        i = 56
        With lblSI56
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtSI56
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' Three characters are allowed. No NnsMode, NnsMinValue, NnsMaxValue or NnsMsg is set
            ' in this routine, so the box keeps whatever values those properties already hold.
            .MaxLength = 3
            .NnsMaxByte = 3
        End With

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

    End Sub
    ''' <summary>
    ''' Fills one row across all three columns: the caption at mintPos1, a six-character code box at
    ''' mintPos2 and a name label at mintPos3.
    ''' </summary>
    Private Sub sub帳合先(ByVal i As Integer)

        With lblCYOUAI
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtCYOUAICD
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 6
            ' Only the length limits are set on the code box; its mode, bounds and message are
            ' left as the control already has them.
            .NnsMaxByte = 6
        End With

        ' The name label is only shown and positioned here; its text is not filled in by this
        ' routine.
        With lblCYOUAINM
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos3
        End With

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2
    End Sub

    ''' <summary>
    ''' First of six payment-schedule boxes. It is the only one that places the row caption lblSI58
    ''' and the trailing label lbl2SI58; the routines for boxes 59 to 63 place only their text box.
    ''' </summary>
    Private Sub sub支払予定1(ByVal i As Integer)
        With mudt項目Data(i)
            lblSI58.Visible = True
            lblSI58.Text = .mstrName
            lblSI58.Top = .mintLine
            lblSI58.Left = .mintPos1
            lbl2SI58.Visible = True
            lbl2SI58.Top = .mintLine
            lbl2SI58.Left = .mintPos3

            txtSI58.Visible = True
            txtSI58.Top = .mintLine
            txtSI58.Left = .mintPos2
            txtSI58.TabIndex = .mintIndex
            txtSI58.Tag = .mintTag
            txtSI58.TabStop = .mintTabStop
            txtSI58.MaxLength = 3
            txtSI58.NnsMaxByte = 3
            ' For these three-character boxes only the message is set. NnsMode, NnsMinValue and
            ' NnsMaxValue are not touched, so the 0 to 999 range named in the message is not
            ' applied by this code.
            txtSI58.NnsMsg = "入力は 0-999 です。"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With
    End Sub

    ''' <summary>
    ''' Same settings as sub支払予定1, without the labels.
    ''' </summary>
    Private Sub sub支払予定2(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI59.Visible = True
            txtSI59.Top = .mintLine
            txtSI59.Left = .mintPos2
            txtSI59.TabIndex = .mintIndex
            txtSI59.Tag = .mintTag
            txtSI59.TabStop = .mintTabStop
            txtSI59.MaxLength = 3
            txtSI59.NnsMaxByte = 3
            txtSI59.NnsMsg = "入力は 0-999 です。"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With
    End Sub

    Private Sub sub支払予定3(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI60.Visible = True
            txtSI60.Top = .mintLine
            txtSI60.Left = .mintPos2
            txtSI60.TabIndex = .mintIndex
            txtSI60.Tag = .mintTag
            txtSI60.TabStop = .mintTabStop

            txtSI60.MaxLength = 3
            txtSI60.NnsMaxByte = 3
            txtSI60.NnsMsg = "入力は 0-999 です。"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With
    End Sub

    Private Sub sub支払予定4(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI61.Visible = True
            txtSI61.Top = .mintLine
            txtSI61.Left = .mintPos2
            txtSI61.TabIndex = .mintIndex
            txtSI61.Tag = .mintTag
            txtSI61.TabStop = .mintTabStop
            txtSI61.MaxLength = 3
            txtSI61.NnsMaxByte = 3
            txtSI61.NnsMsg = "入力は 0-999 です。"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With
    End Sub

    ''' <summary>
    ''' Fifth payment-schedule box; the blank line before the message has no effect, and the
    ''' settings match the other five boxes.
    ''' </summary>
    Private Sub sub支払予定5(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI62.Visible = True
            txtSI62.Top = .mintLine
            txtSI62.Left = .mintPos2
            txtSI62.TabIndex = .mintIndex
            txtSI62.Tag = .mintTag
            txtSI62.TabStop = .mintTabStop
            txtSI62.MaxLength = 3
            txtSI62.NnsMaxByte = 3

            txtSI62.NnsMsg = "入力は 0-999 です。"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With
    End Sub
    Private Sub sub支払予定6(ByVal i As Integer)
        With mudt項目Data(i)
            txtSI63.Visible = True
            txtSI63.Top = .mintLine
            txtSI63.Left = .mintPos2
            txtSI63.TabIndex = .mintIndex
            txtSI63.Tag = .mintTag
            txtSI63.TabStop = .mintTabStop
            txtSI63.MaxLength = 3
            txtSI63.NnsMaxByte = 3

            txtSI63.NnsMsg = "入力は 0-999 です。"
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2

        End With

    End Sub

    ''' <summary>
    ''' Start of the discount period: caption at mintPos1 and date box at mintPos2, with no trailing
    ''' label.
    ''' </summary>
    Private Sub sub値引期間_S(ByVal i As Integer)

        With lblSI64
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI64
            .Visible = True

            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2

            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            ' Ten characters leave room for two more than the eight digits in NnsMaxValue. Mode 2
            ' appears only in this routine and sub値引期間_E; the numeric boxes in the other routines
            ' that set a mode use mode 1.
            .MaxLength = 10
            .NnsMaxByte = 10
            .NnsMaxValue = "99999999"
            .NnsMode = 2
            .NnsMsg = "入力は 日付 です。"
            .NnsMinValue = 0
        End With

        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

    End Sub
    ''' <summary>
    ''' End of the discount period, with settings identical to sub値引期間_S, so both ends of the period
    ''' accept input of the same form and length.
    ''' </summary>
    Private Sub sub値引期間_E(ByVal i As Integer)

        With lblSI65
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtSI65
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2

            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = mudt項目Data(i).mintTabStop
            .MaxLength = 10
            .NnsMaxByte = 10
            .NnsMaxValue = "99999999"
            .NnsMode = 2
            .NnsMsg = "入力は 日付 です。"
            .NnsMinValue = 0
        End With
        gudtItmNM(i) = mudt項目Data(i).mstrName
        mudtItemNM(i) = mudt項目Data(i).mstrMemo2

    End Sub
    ''' <summary>
    ''' Like sub支払予定1, this row has a trailing label at mintPos3 as well as the caption and box; the
    ''' trailing label's text is not set here.
    ''' </summary>
    Private Sub Sub為替端数66(ByVal i As Integer)

        With mudt項目Data(i)
            lblSI66.Visible = True
            lblSI66.Text = .mstrName
            lblSI66.Top = .mintLine
            lblSI66.Left = .mintPos1
            lbl2SI66.Visible = True
            lbl2SI66.Top = .mintLine
            lbl2SI66.Left = .mintPos3
            txtSI66.Visible = True
            txtSI66.Top = .mintLine
            txtSI66.Left = .mintPos2
            txtSI66.TabIndex = .mintIndex
            txtSI66.Tag = .mintTag
            txtSI66.TabStop = .mintTabStop
            txtSI66.MaxLength = 1
            txtSI66.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI66
                .NnsMode = 1
                ' Accepts 0 to 2, so a one-character box holds every allowed value.
                .NnsMaxValue = 2
                .NnsMinValue = 0
                .NnsMsg = "入力は 0, 1, 2 です。"
            End With

        End With
    End Sub

    ''' <summary>
    ''' Caption and box only, with no trailing label at mintPos3.
    ''' </summary>
    Private Sub Sub為替少数67(ByVal i As Integer)
        With mudt項目Data(i)
            lblSI67.Visible = True
            lblSI67.Text = .mstrName
            lblSI67.Top = .mintLine
            lblSI67.Left = .mintPos1

            txtSI67.Visible = True
            txtSI67.Top = .mintLine
            txtSI67.Left = .mintPos2
            txtSI67.TabIndex = .mintIndex
            txtSI67.Tag = .mintTag
            txtSI67.TabStop = .mintTabStop
            txtSI67.MaxLength = 1
            txtSI67.NnsMaxByte = 1
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI67
                .NnsMode = 1
                ' Accepts 0 to 4 in a single character, the widest range of the one-character
                ' boxes here.
                .NnsMaxValue = 4
                .NnsMinValue = 0
                .NnsMsg = "入力は 0,1,2,3,4 です。"
            End With

        End With
    End Sub

    Private Sub Sub組合員73(ByVal i As Integer)
        With mudt項目Data(i)
            lblSI73.Visible = True
            lblSI73.Text = .mstrName
            lblSI73.Top = .mintLine
            lblSI73.Left = .mintPos1
            txtSI73.Visible = True
            txtSI73.Top = .mintLine
            txtSI73.Left = .mintPos2
            txtSI73.TabIndex = .mintIndex
            txtSI73.Tag = .mintTag
            txtSI73.TabStop = .mintTabStop
            ' Thirteen characters, the longest numeric entry in this file, match the
            ' thirteen-digit upper bound in the message.
            txtSI73.MaxLength = 13
            txtSI73.NnsMaxByte = 13
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI73
                .NnsMode = 1
                .NnsMaxValue = "99999999999999"
                .NnsMinValue = 0
                .NnsMsg = "入力は 0-9999999999999 です。"

            End With
        End With
    End Sub

    ''' <summary>
    ''' Caption and a two-character box with no trailing label.
    ''' </summary>
    Private Sub Sub生産者74(ByVal i As Integer)

        With mudt項目Data(i)
            lblSI74.Visible = True
            lblSI74.Text = .mstrName
            lblSI74.Top = .mintLine
            lblSI74.Left = .mintPos1
            txtSI74.Visible = True
            txtSI74.Top = .mintLine
            txtSI74.Left = .mintPos2
            txtSI74.TabIndex = .mintIndex
            txtSI74.Tag = .mintTag
            txtSI74.TabStop = .mintTabStop
            txtSI74.MaxLength = 2
            txtSI74.NnsMaxByte = 2
            gudtItmNM(i) = .mstrName
            mudtItemNM(i) = .mstrMemo2
            With txtSI74
                .NnsMode = 1
                ' A two-character box can hold every value from 0 to 99, so the length limit and
                ' the range agree.
                .NnsMaxValue = 99
                .NnsMinValue = 0
                .NnsMsg = "入力は 0-99 です。"
            End With

        End With
    End Sub
#End Region

End Class
