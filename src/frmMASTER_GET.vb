Option Strict Off
Option Explicit On

Imports Npgsql

Namespace frmMASTER_GET

    '************************************************************
    '機能：マスター検索（一覧からコードと名称を選ぶ）
    '   14:担当者 8,81:仕入先 24:郵便番号（条件1:コード範囲） 13:ワード（区分 mintInMasterSub）
    '   5:部門。Enter・ダブルクリックで選択、Esc で取消。
    '************************************************************
    Public Class frmMASTER_GET
        Inherits frmDialog

        ''' <summary>
        ''' Looks up a master record from a list. The caller sets the connection, company,
        ''' mintInMaster (which picks the table), an optional code range and mintInMasterSub, then
        ''' shows the form. Each show clears mblnOutFlag, copies the range into the boxes, runs the
        ''' query and focuses the list. Enter on the list or a double click copies the selected code
        ''' and two names into the output fields, sets mblnOutFlag and closes; Enter elsewhere
        ''' searches again with the edited range. After Escape, mblnOutFlag stays False.
        ''' </summary>
        Public mcnnMate As NpgsqlConnection
        Public mobjCmn As cls共通処理.mcls共通処理

        ''' <summary>
        ''' Table selector: 14, 8/81, 24, 13 and 5 each have a query; any other value leaves the
        ''' list untouched.
        ''' </summary>
        Public mintInMaster As Integer
        Public mintInMasterSub As Integer
        Public mintInKaisya As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long

        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutNM As String
        Public mstrOutNM2 As String

        Private mlblCond1 As New Label
        Private mtxtCond1_From As New TextBox
        Private mtxtCond1_To As New TextBox
        Friend WithEvents lvwList As New ListView

        Public Sub New()
            Me.Text = "検索"
            Me.ClientSize = New Size(520, 420)
            mlblCond1.SetBounds(8, 10, 100, 22)
            mtxtCond1_From.SetBounds(110, 8, 100, 22)
            mtxtCond1_To.SetBounds(220, 8, 100, 22)
            subList初期化(lvwList, "コード", 100, "名称", 200, "名称２", 180)
            With lvwList
                .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                .SetBounds(8, 40, 504, 372)
            End With
            Me.Controls.AddRange(New Control() {mlblCond1, mtxtCond1_From, mtxtCond1_To, lvwList})
        End Sub

        '表示のたびに入力から始める
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Not Me.Visible Then Exit Sub
            mblnOutFlag = False
            mlblCond1.Text = mstrInCond1_Name
            ' Option Strict Off turns the Long into text; the boxes are filled even when hidden,
            ' so the caller's range still reaches the query.
            mtxtCond1_From.Text = mlngInCond1_From
            mtxtCond1_To.Text = mlngInCond1_To
            mlblCond1.Visible = mblnInCond1_Flag
            mtxtCond1_From.Visible = mblnInCond1_Flag
            mtxtCond1_To.Visible = mblnInCond1_Flag
            sub一覧表示()
            lvwList.Select()
        End Sub

        Private Sub sub一覧表示()
            Dim strSQL As String
            Select Case mintInMaster
                Case 14
                    strSQL = "SELECT tanto_cd, tanto_nm, '' FROM m_tanto WHERE kaisya = @p0 ORDER BY 1"
                Case 8, 81
                    strSQL = "SELECT cd, nm, kana FROM m_siire WHERE kaisya = @p0 ORDER BY 1"
                Case 24
                    ' Postal codes ignore the company and filter only on the From–To range, for
                    ' example 1000000 to 1999999.
                    strSQL = "SELECT zip_cd, nm1, nm2 FROM m_zip WHERE zip_cd BETWEEN @p1 AND @p2 ORDER BY 1"
                Case 13
                    strSQL = "SELECT sub, sname, '' FROM m_sname WHERE kaisya = @p0 AND main = @p3 ORDER BY 1"
                Case 5
                    strSQL = "SELECT bumon_cd, bumon_nm, '' FROM m_bumon WHERE kaisya = @p0 ORDER BY 1"
                Case Else
                    Exit Sub
            End Select
            ' All four values are always passed as @p0–@p3, and each query uses only the ones it
            ' names. Val reads leading digits, so "12a" gives 12 and blank gives 0.
            subList表示(lvwList, fncSQL_Read(mcnnMate, strSQL, mintInKaisya, CLng(Val(mtxtCond1_From.Text)), CLng(Val(mtxtCond1_To.Text)), mintInMasterSub))
        End Sub

        Protected Overrides Sub sub確定()
            ' If the list has focus, Enter picks the row; if a range box has focus, Enter searches
            ' again with the edited values.
            If lvwList.Focused Then
                sub選択()
            Else
                sub一覧表示()  '条件で再検索
            End If
        End Sub

        Private Sub lvwList_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvwList.DoubleClick
            sub選択()
        End Sub

        Private Sub sub選択()
            If lvwList.SelectedItems.Count = 0 Then Exit Sub
            With lvwList.SelectedItems(0)
                ' The code column must hold numeric text: "0012" becomes 12.
                mlngOutCD = CLng(.SubItems(0).Text)
                mstrOutNM = .SubItems(1).Text
                mstrOutNM2 = .SubItems(2).Text
            End With
            ' The flag is set only here, which lets callers tell a pick from Escape.
            mblnOutFlag = True
            Me.Close()
        End Sub

    End Class

End Namespace
