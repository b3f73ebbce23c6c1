Option Strict Off
Option Explicit On

Namespace cntHaedPanel

    '************************************************************
    '機能：ヘッダーパネル
    '   1行目：mcntHP_NAME(0)〜(2)（処理名称・プログラムID・バージョン）
    '   2行目：mcntHP_NAME(3)〜(9)（店舗・端末・担当者）
    '************************************************************
    Public Class cntHeadPanel
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Shows a two-line header: entries 0–2 of mcntHP_NAME are joined by four spaces on a bold
        ''' 14-point strip at the top, and entries 3–9 are joined by single spaces on a label that
        ''' fills the rest. Callers fill the array and then call mcntHP_Disp. mcntHP_Init empties
        ''' the array and redraws.
        ''' </summary>
        Public mcntHP_NAME(9) As String

        Private mlblLine1 As New Label
        Private mlblLine2 As New Label

        Public Sub New()
            mlblLine1.Dock = DockStyle.Top
            mlblLine1.Height = 40
            mlblLine1.Font = New Font(Me.Font.FontFamily, 14, FontStyle.Bold)
            mlblLine2.Dock = DockStyle.Fill
            ' The Fill label is added first and the Top label last, because the last control in
            ' the collection is docked first; mlblLine1 therefore claims the top strip before
            ' mlblLine2 fills what is left.
            Me.Controls.Add(mlblLine2)
            Me.Controls.Add(mlblLine1)
            mcntHP_Init()
        End Sub

        Public Sub mcntHP_Init()
            ReDim mcntHP_NAME(9)
            mcntHP_Disp()
        End Sub

        Public Sub mcntHP_Disp()
            mlblLine1.Text = String.Join("    ", mcntHP_NAME, 0, 3)
            ' The start/count pairs (0,3) and (3,7) need the array to hold at least ten entries,
            ' which ReDim guarantees; a shorter array assigned from outside makes Join throw.
            mlblLine2.Text = String.Join(" ", mcntHP_NAME, 3, 7)
        End Sub

    End Class

End Namespace
