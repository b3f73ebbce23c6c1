Option Strict Off
Option Explicit On

Namespace NnsTextBox

    '************************************************************
    '機能：入力用テキストボックス
    '   Enter で次項目へ、入力時全選択、バイト数制限（Shift_JIS）、
    '   項目を離れる時の範囲・日付チェックと書式設定、ふりがな通知。
    '   ふりがな：Windows では IME が読みを渡すが、ここには IME が無いため、
    '   入力されたかなをそのまま読みとして通知する（かなはそれ自身が読み）。
    '************************************************************
    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Enum CHAR_MODE
            ALL
            NORMAL_MODE
            NUMBER_ONLY
            eAlphaNumeric
            全て
        End Enum

        '0:チェックなし 1:数値範囲 2:日付
        Public Enum USE_MODE
            ''' <summary>
            ''' Only the first three members have explicit values; the rest count on from 2, so
            ''' FULL_MODE is 3 and 半角 is 12. fnc値チェック checks DATE and the five numeric members
            ''' NUMBER, 半角, USE_NUMBER_ONLY, USE_ZeroOne_ONLY and eNumeric. It treats every other
            ''' member as unchecked.
            ''' </summary>
            NORMAL = 0
            NUMBER = 1
            [DATE] = 2
            FULL_MODE
            HARF_MODE
            INPUT_OKAY
            INPUT_ONLY
            KATAKANA
            TEL
            USE_NUMBER_ONLY
            USE_ZeroOne_ONLY
            eNumeric
            半角
        End Enum

        Public NnsCharMode As CHAR_MODE
        Public NnsMode As USE_MODE
        Public NnsDecimal As Integer
        Public NnsDefault As String = ""
        Public NnsErrValue As Boolean
        Public NnsExitCheck As Boolean
        Public NnsFormat As String = ""
        ''' <summary>
        ''' The limit is in Shift_JIS bytes, where half-width characters count 1 and full-width
        ''' characters 2. A value of 0 or less turns the limit off.
        ''' </summary>
        Public NnsMaxByte As Integer
        Public NnsMaxValue As Decimal
        Public NnsMinValue As Decimal
        Public NnsMsg As String = ""
        Public NnsNextFocus As Boolean
        Public NnsOnlyChar As String = ""
        Public NnsSelAll As Boolean
        Public Nnsﾏｲﾅｽ As Boolean
        '最後にチェックした項目のエラー状態（全テキストボックス共通）
        Public Shared NnsErrValueSh As Boolean

        Public Event NnsFurigana(ByVal strFurigana As String)

        ''' <summary>
        ''' A single encoder shared by every box, used only to count bytes against NnsMaxByte.
        ''' </summary>
        Private Shared ReadOnly mencSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            ' Declaring Return an input key stops the form from handling it as a dialog key, so
            ' the press reaches OnKeyDown below.
            If keyData = Keys.Return Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            ' The base runs first so that the box's own KeyDown handlers can set Handled and stop
            ' the move. SuppressKeyPress keeps the Return from also arriving as a KeyPress.
            ' SelectNextControl then moves forward over tab stops, into nested containers, and
            ' wraps at the end.
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Return AndAlso NnsNextFocus AndAlso Not e.Handled Then
                e.SuppressKeyPress = True
                Me.FindForm().SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            If NnsSelAll Then Me.SelectAll()
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso NnsMaxByte > 0 Then
                ' The byte count is taken on the text as it would be after the key: the selection
                ' is removed and the character added. Example with NnsMaxByte 4: "ab" plus one
                ' full-width character is 4 bytes and is kept, while a second full-width character
                ' would make 6 and is dropped by setting Handled. Control keys such as Backspace
                ' are never limited.
                Dim strNew As String = Me.Text.Remove(Me.SelectionStart, Me.SelectionLength) & e.KeyChar
                If mencSJIS.GetByteCount(strNew) > NnsMaxByte Then e.Handled = True
            End If
            ' Only characters that passed the byte limit are reported. Hiragana, katakana, the
            ' long-vowel mark and half-width kana match, and each is passed on converted to
            ' katakana.
            If Not e.Handled AndAlso e.KeyChar Like "[ぁ-ゖァ-ヺーｦ-ﾟ]" Then
                RaiseEvent NnsFurigana(StrConv(e.KeyChar, VbStrConv.Katakana))
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            ' With NnsExitCheck off, leaving the box neither checks nor formats it.
            If Not NnsExitCheck Then Exit Sub

            NnsErrValue = Not fnc値チェック()
            ' Copied to the shared field so that code not holding this box can read the result of
            ' the last check. Focus still moves on after the message is shown.
            NnsErrValueSh = NnsErrValue
            If NnsErrValue Then
                MsgBox(NnsMsg, MsgBoxStyle.OkOnly, "入力エラー")
            ElseIf NnsFormat <> "" AndAlso IsNumeric(Me.Text) Then
                Me.Text = Format(CDec(Me.Text), NnsFormat)
            End If
        End Sub

        '範囲（数値）・日付の判定  True:正常
        Private Function fnc値チェック() As Boolean
            ' Commas and percent signs are stripped first, so text this box formatted earlier is
            ' checked as a plain number. Blank input always passes.
            Dim strVal As String = Replace(Replace(Trim(Me.Text), ",", ""), "%", "")
            If strVal = "" Then Return True

            Select Case NnsMode
                Case USE_MODE.DATE
                    ' Slashes are removed so that yyyy/MM/dd and yyyyMMdd entries are both parsed
                    ' with the same exact pattern.
                    strVal = Replace(strVal, "/", "")
                    '0 は日付なし
                    If IsNumeric(strVal) AndAlso CDec(strVal) = 0 Then Return True
                    Return Date.TryParseExact(strVal, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Nothing)
                Case USE_MODE.NUMBER, USE_MODE.半角, USE_MODE.USE_NUMBER_ONLY, USE_MODE.USE_ZeroOne_ONLY, USE_MODE.eNumeric
                    If Not IsNumeric(strVal) Then Return False
                    ' Both bounds are inclusive. With NnsMinValue 0 and NnsMaxValue 999, "1,000"
                    ' becomes 1000 and fails.
                    Return CDec(strVal) >= NnsMinValue AndAlso CDec(strVal) <= NnsMaxValue
            End Select
            ' Every other mode accepts any text.
            Return True
        End Function

    End Class

End Namespace
