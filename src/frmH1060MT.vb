Option Strict Off
Option Explicit On

Namespace H1060MT

    '************************************************************
    '機能：郵便番号登録（intMODE 1:新規）
    '   郵便番号と住所２行を m_zip に登録する。Enter:登録 Esc:取消
    '************************************************************
    Public Class frmH1060MT
        Inherits frmDialog

        Public intMODE As Integer
        Public intZip_CD As Integer
        Public strZip_Name_1 As String
        Public strZip_Name_2 As String

        Friend txtZip As New TextBox
        Friend txtName1 As New TextBox
        Friend txtName2 As New TextBox

        Public Sub New()
            Me.Text = "郵便番号登録（Enter:登録 Esc:取消）"
            Me.ClientSize = New Size(480, 110)
            Dim strCaption() As String = {"郵便番号", "住所１", "住所２"}
            Dim txt() As TextBox = {txtZip, txtName1, txtName2}
            For i As Integer = 0 To 2
                Dim lbl As New Label
                lbl.Text = strCaption(i)
                lbl.SetBounds(8, 10 + i * 32, 80, 22)
                txt(i).SetBounds(90, 8 + i * 32, 380, 22)
                Me.Controls.Add(lbl)
                Me.Controls.Add(txt(i))
            Next
            ' The code is only displayed here; it comes from intZip_CD and is never edited.
            txtZip.ReadOnly = True
        End Sub

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Me.Visible Then Exit Sub
            ' The format turns 1234567 into "123-4567" and pads 12345 to "001-2345".
            txtZip.Text = Format(intZip_CD, "000-0000")
            txtName1.Text = strZip_Name_1
            txtName2.Text = strZip_Name_2
            txtName1.Select()
        End Sub

        Protected Overrides Sub sub確定()
            If intMODE = 1 Then
                ' The parameters bind in order: @p0 code, @p1 and @p2 the trimmed lines; any other
                ' intMODE writes nothing.
                fncSQL_Exec(gobjCommDB.mcnnMate, "INSERT INTO m_zip (zip_cd, nm1, nm2) VALUES (@p0, @p1, @p2)", intZip_CD, Trim(txtName1.Text), Trim(txtName2.Text))
            End If
            ' The untrimmed text is copied back, so the caller's values can differ from the stored
            ' row by leading or trailing spaces.
            strZip_Name_1 = txtName1.Text
            strZip_Name_2 = txtName2.Text
            Me.Close()
        End Sub

    End Class

End Namespace
