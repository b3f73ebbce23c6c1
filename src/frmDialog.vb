Option Strict Off
Option Explicit On

'************************************************************
'機能：入力ダイアログ共通（検索・出力・郵便番号登録・パスワード）
'   Esc で閉じる、Enter で sub確定 を呼ぶ。閉じる時は呼び出し元のコントロールへフォーカスを戻す。一覧（コード・名称…）の作成と表示。
'************************************************************
Public Class frmDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Serves as the base for small modal dialogs. KeyPreview sends Escape to Close and Enter to
    ''' the overridable sub確定, while OnVisibleChanged stores the caller's active control on show and
    ''' focuses it again on hide. Subclasses override sub確定 and reset their fields in
    ''' OnVisibleChanged after calling the base. The shared helpers set up a details ListView from
    ''' heading and width pairs and fill it from the first three columns of a DataTable.
    ''' </summary>
    Public Sub New()
        Me.StartPosition = FormStartPosition.CenterParent
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.MaximizeBox = False
    End Sub

    Private mconCaller As Control

    '表示時に呼び出し元の画面のコントロールを覚え、隠れる時（ShowDialog が戻る前）にフォーカスを戻す
    Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
        If Me.Visible Then
            ' This runs while ActiveForm is still the calling form; if no form is active, or this
            ' dialog already is, no control is stored.
            mconCaller = If(Form.ActiveForm Is Nothing OrElse Form.ActiveForm Is Me, Nothing, Form.ActiveForm.ActiveControl)
        ElseIf mconCaller IsNot Nothing Then
            ' The owning form is activated before Focus is called, and the field is then cleared
            ' so that a later hide does nothing.
            mconCaller.FindForm().Activate()
            mconCaller.Focus()
            mconCaller = Nothing
        End If
        MyBase.OnVisibleChanged(e)
    End Sub

    'Enter の処理
    Protected Overridable Sub sub確定()
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Return
                ' SuppressKeyPress keeps the Enter key from also reaching the focused control as a
                ' KeyPress.
                e.SuppressKeyPress = True
                sub確定()
        End Select
    End Sub

    '一覧の列（見出し, 幅, 見出し, 幅 …）
    Protected Shared Sub subList初期化(ByVal lvw As ListView, ByVal ParamArray objCol() As Object)
        lvw.View = View.Details
        lvw.FullRowSelect = True
        lvw.MultiSelect = False
        lvw.HideSelection = False
        ' The arguments must alternate heading and width: ("コード",100,"名称",200) gives i = 0 and 2;
        ' an odd count throws at objCol(i + 1).
        For i As Integer = 0 To objCol.Length - 1 Step 2
            lvw.Columns.Add(objCol(i), objCol(i + 1))
        Next
    End Sub

    '検索結果の 3 列を一覧に表示し、先頭行を選ぶ
    Protected Shared Sub subList表示(ByVal lvw As ListView, ByVal dt As DataTable)
        lvw.Items.Clear()
        For Each dr As DataRow In dt.Rows
            ' Each row needs at least three columns, and Option Strict Off converts their values
            ' to String.
            lvw.Items.Add(New ListViewItem(New String() {dr(0), dr(1), dr(2)}))
        Next
        ' The first row is selected and focused so that Enter or a double click can pick it
        ' straight away.
        If lvw.Items.Count > 0 Then lvw.Items(0).Selected = True : lvw.Items(0).Focused = True
    End Sub

End Class
