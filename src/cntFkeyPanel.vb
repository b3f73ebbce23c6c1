Option Strict Off
Option Explicit On

Namespace cntFkeyPanel

    '************************************************************
    '機能：ファンクションキーパネル
    '   24 キーを 12 個ずつ表示する（1:F1〜F12、2:Shift 押下中の F13〜F24）。
    '   5:メッセージ行に mcntFPstrMsg を表示する。
    '************************************************************
    Public Class cntFkeyPanel
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Indexed by key number 1 to 24. Index 0 has no button, although callers may set it.
        ''' </summary>
        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String = ""

        Public Event cntFkey_Down(ByVal intKey As Integer)
        Public Event cntFkey_Mouse(ByVal blnDown As Boolean, ByVal intKey As Integer)

        ''' <summary>
        ''' Only buttons 1 to 12 are created, so element 0 stays Nothing. Each button's Tag holds
        ''' its position 1 to 12, and the page offset turns that into a key number.
        ''' </summary>
        Private mbtnKey(12) As Button
        Private mlblMsg As New Label
        '表示中のページのずれ（1ページ:0、2ページ:12）
        Private mintOffset As Integer

        Public Sub New()
            ' Buttons are sized in OnLayout, not here. The mcntFP_Init call at the end leaves
            ' every key blank and disabled on page 1.
            Me.SuspendLayout()
            mlblMsg.Dock = DockStyle.Top
            mlblMsg.Height = 28
            mlblMsg.TextAlign = ContentAlignment.MiddleLeft
            Me.Controls.Add(mlblMsg)
            For i As Integer = 1 To 12
                mbtnKey(i) = New Button
                mbtnKey(i).Tag = i
                mbtnKey(i).TabStop = False
                AddHandler mbtnKey(i).Click, AddressOf subKey_Click
                AddHandler mbtnKey(i).MouseDown, AddressOf subKey_MouseDown
                AddHandler mbtnKey(i).MouseUp, AddressOf subKey_MouseUp
                Me.Controls.Add(mbtnKey(i))
            Next
            Me.ResumeLayout(False)
            mcntFP_Init()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ' Integer division splits the width into 12 slots. At 1200 pixels each slot is 100
            ' wide: button i starts at (i - 1) * 100 and is 98 wide, leaving a 2-pixel gap, and
            ' every button sits below the message label.
            Dim intW As Integer = Me.ClientSize.Width \ 12
            For i As Integer = 1 To 12
                mbtnKey(i).SetBounds((i - 1) * intW, mlblMsg.Height, intW - 2, Me.ClientSize.Height - mlblMsg.Height)
            Next
        End Sub

        Public Sub mcntFP_Init()
            ' ReDim without Preserve drops all values. Every key becomes disabled, with no labels
            ' and empty colours, which cntsubFP_Disp shows as system colours.
            ReDim mcntFPintF_FUNC(24)
            ReDim mcntFPstrL_NAME(24)
            ReDim mcntFPstrB_NAME(24)
            ReDim mcntFPcolBColor(24)
            ReDim mcntFPcolFColor(24)
            mcntFPstrMsg = ""
            cntsubFP_Disp(1)
        End Sub

        Public Sub cntsubFP_Disp(ByVal intPage As Integer)
            Select Case intPage
                Case 1, 2
                    ' Page 1 shows keys 1 to 12 and page 2 shows keys 13 to 24, so on page 2
                    ' button 3 shows key 15. Page 5 changes only the message line; any other
                    ' number does nothing and keeps the current offset.
                    mintOffset = (intPage - 1) * 12
                    For i As Integer = 1 To 12
                        Dim k As Integer = i + mintOffset
                        mbtnKey(i).Text = mcntFPstrL_NAME(k) & vbCrLf & mcntFPstrB_NAME(k)
                        mbtnKey(i).BackColor = IIf(mcntFPcolBColor(k).IsEmpty, SystemColors.Control, mcntFPcolBColor(k))
                        mbtnKey(i).ForeColor = IIf(mcntFPcolFColor(k).IsEmpty, SystemColors.ControlText, mcntFPcolFColor(k))
                        mbtnKey(i).Enabled = mcntFPintF_FUNC(k)
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
            End Select
        End Sub

        '表示中のページのキー n（F13〜F24 はそのまま）が有効なら押下を通知する
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            ' With page 2 shown, F3 from the keyboard gives 3 + 12 = 15. A value of 0 stays 0 on
            ' page 1 and fails the range test.
            If intKey <= 12 Then intKey += mintOffset
            If intKey >= 1 AndAlso intKey <= 24 AndAlso mcntFPintF_FUNC(intKey) Then
                RaiseEvent cntFkey_Down(intKey)
            End If
        End Sub

        Public Sub cntsubFP_Focus(ByVal intKey As Integer)
            ' Focuses only a key on the page now shown: key 15 on page 2 focuses button 3, and
            ' keys on the other page are ignored.
            Dim i As Integer = intKey - mintOffset
            If i >= 1 AndAlso i <= 12 Then mbtnKey(i).Focus()
        End Sub

        Private Sub subKey_Click(ByVal sender As Object, ByVal e As EventArgs)
            ' Clicks go through the same range and enabled check as keyboard presses.
            cntFkey_Down_Chk(sender.Tag)
        End Sub

        Private Sub subKey_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            ' The mouse events add the page offset but are raised whether or not the key is
            ' enabled.
            RaiseEvent cntFkey_Mouse(True, sender.Tag + mintOffset)
        End Sub

        Private Sub subKey_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent cntFkey_Mouse(False, sender.Tag + mintOffset)
        End Sub

    End Class

End Namespace
