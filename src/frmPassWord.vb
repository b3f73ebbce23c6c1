Option Strict Off
Option Explicit On

'************************************************************
'機能：パスワード入力（数字）  Enter:確定 Esc:取消
'************************************************************
Public Class frmPassWord
    Inherits System.Windows.Forms.Form

    Public mintPassWord As Integer

    Friend txtPassWord As New TextBox

    Public Sub New()
        Me.Text = "パスワード"
        Me.ClientSize = New Size(240, 40)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        txtPassWord.UseSystemPasswordChar = True
        txtPassWord.MaxLength = 9
        txtPassWord.SetBounds(8, 8, 224, 22)
        Me.Controls.Add(txtPassWord)
    End Sub

    Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
        MyBase.OnVisibleChanged(e)
        If Not Me.Visible Then Exit Sub
        mintPassWord = 0
        txtPassWord.Text = ""
        txtPassWord.Select()
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Return
                e.SuppressKeyPress = True
                mintPassWord = Val(txtPassWord.Text)
                Me.Close()
        End Select
    End Sub

End Class
