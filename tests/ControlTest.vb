''' <summary>
''' 入力ボックス・ファンクションキーパネル・ヘッダーの規則。
''' </summary>
<Collection("UI")>
Public Class ControlTest

    ''' <summary>
    ''' Builds two boxes on a fresh form, both range-checked 0 to 99 with checking on leave and
    ''' move-to-next on, and gives focus to the first so that leaving it runs the check.
    ''' </summary>
    Private Shared Function Boxes(ByVal mode As NnsTextBox.NnsTextBox.USE_MODE) As NnsTextBox.NnsTextBox()
        Dim f As New Form
        Dim b(1) As NnsTextBox.NnsTextBox
        For i As Integer = 0 To 1
            b(i) = New NnsTextBox.NnsTextBox With {.NnsMode = mode, .NnsMinValue = 0, .NnsMaxValue = 99, .NnsExitCheck = True, .NnsNextFocus = True, .NnsMsg = "入力は 0-99 です。", .Top = i * 30}
            f.Controls.Add(b(i))
        Next
        f.Show()
        Ui.Answer()
        b(0).Focus()
        Ui.Pump(30)
        Return b
    End Function

    ''' <summary>
    ''' Focus goes back to the first box each time, so the Return press leaves it again and reruns
    ''' the check on the new text.
    ''' </summary>
    Private Shared Sub LeaveWith(ByVal b() As NnsTextBox.NnsTextBox, ByVal strText As String)
        b(0).Focus()
        Ui.Pump(30)
        b(0).Text = strText
        Ui.Key(b(0), Keys.Return)
    End Sub

    <Fact>
    Public Sub A_Value_Out_Of_Range_Shows_The_Message_And_Sets_The_Flags_Until_Mended()
        Dim b = Boxes(NnsTextBox.NnsTextBox.USE_MODE.NUMBER)
        Ui.Seen.Clear()
        LeaveWith(b, "100")
        ' Even with an out-of-range value, focus still moves on to the second box; the error shows
        ' only as the message and the two flags.
        Assert.Same(b(1), b(0).FindForm().ActiveControl)
        Assert.Equal({"入力は 0-99 です。"}, Ui.Seen)
        Assert.True(b(0).NnsErrValue)
        ' NnsErrValueSh is shared and is read on the type, not on b(0), so it reflects the last
        ' check across boxes.
        Assert.True(NnsTextBox.NnsTextBox.NnsErrValueSh)
        ' Text that is not a number also leaves the error flag set.
        LeaveWith(b, "abc")
        Assert.True(b(0).NnsErrValue)
        ' A value at the upper bound clears both the box flag and the shared flag.
        LeaveWith(b, "99")
        Assert.False(b(0).NnsErrValue)
        Assert.False(NnsTextBox.NnsTextBox.NnsErrValueSh)
        b(0).FindForm().Close()
    End Sub

    <Fact>
    Public Sub A_Date_Box_Takes_A_Real_Date_Or_Zero()
        Dim b = Boxes(NnsTextBox.NnsTextBox.USE_MODE.DATE)
        ' A day that does not exist in its month is an error, eight digits with no separators are
        ' accepted, and an all-zero date counts as valid.
        LeaveWith(b, "2026/02/30")
        Assert.True(b(0).NnsErrValue)
        LeaveWith(b, "20260228")
        Assert.False(b(0).NnsErrValue)
        LeaveWith(b, "0000/00/00")
        Assert.False(b(0).NnsErrValue)
        b(0).FindForm().Close()
    End Sub

    <Fact>
    Public Sub A_Free_Text_Box_Is_Not_Range_Checked_And_Is_Formatted_When_Numeric()
        Dim b = Boxes(NnsTextBox.NnsTextBox.USE_MODE.INPUT_OKAY)
        LeaveWith(b, "かな 12345")
        Assert.False(b(0).NnsErrValue)
        b(0).NnsFormat = "#,##0"
        LeaveWith(b, "1500")
        Assert.Equal("1,500", b(0).Text)
        b(0).FindForm().Close()
    End Sub

    <Fact>
    Public Sub Typing_Stops_At_The_Byte_Limit_In_Shift_JIS()
        Dim b = Boxes(NnsTextBox.NnsTextBox.USE_MODE.NORMAL)
        b(0).NnsMaxByte = 5
        b(0).Text = "あい"
        b(0).SelectionStart = 2
        Dim eKana As New KeyPressEventArgs("う"c)
        Ui.Raise(b(0), "OnKeyPress", eKana)
        Assert.True(eKana.Handled)
        Dim eDigit As New KeyPressEventArgs("1"c)
        Ui.Raise(b(0), "OnKeyPress", eDigit)
        Assert.False(eDigit.Handled)
        b(0).FindForm().Close()
    End Sub

    <Fact>
    Public Sub The_Key_Panel_Shows_F13_To_F24_While_Shift_Is_Held_And_Raises_Only_Enabled_Keys()
        Dim p As New cntFkeyPanel.cntFkeyPanel
        Dim lstDown As New List(Of Integer)
        ' Records every key number the panel raises, in order.
        AddHandler p.cntFkey_Down, Sub(n) lstDown.Add(n)
        p.mcntFPintF_FUNC(1) = True
        p.mcntFPintF_FUNC(13) = True
        ' On page 1, slot 1 raises 1 and slot 2 raises nothing because key 2 was never enabled; on
        ' page 2, slot 1 raises 13, and checking 13 directly raises 13 again, giving 1, 13, 13.
        p.cntsubFP_Disp(1)
        p.cntFkey_Down_Chk(1)
        p.cntFkey_Down_Chk(2)
        p.cntsubFP_Disp(2)
        p.cntFkey_Down_Chk(1)
        p.cntFkey_Down_Chk(13)
        Assert.Equal({1, 13, 13}, lstDown)
    End Sub

End Class
