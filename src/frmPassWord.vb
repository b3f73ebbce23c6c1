Option Strict Off
Option Explicit On

'************************************************************
'機能：パスワード入力（数字）  Enter:確定 Esc:取消
'************************************************************
Public Class frmPassWord
    Inherits frmDialog

    ''' <summary>
    ''' Reads a numeric password of up to nine characters. Each show resets mintPassWord to 0 and
    ''' clears the box, and Enter stores the numeric value and closes. After Escape, empty input or
    ''' text that does not start with digits, the caller sees 0.
    ''' </summary>
    Public mintPassWord As Integer

    Friend txtPassWord As New TextBox

    Public Sub New()
        Me.Text = "パスワード"
        Me.ClientSize = New Size(240, 40)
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

    Protected Overrides Sub sub確定()
        ' Val keeps leading digits: "123ab" gives 123, and nine digits always fit in an Integer.
        mintPassWord = Val(txtPassWord.Text)
        Me.Close()
    End Sub

End Class
