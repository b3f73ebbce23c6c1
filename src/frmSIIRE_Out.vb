Option Strict Off
Option Explicit On

Imports System.IO

Namespace frmSIIRE_Out

    '************************************************************
    '機能：仕入先 検索（モード0）・一覧出力（モード1）
    '   0:条件1の文字を名称・カナに含む仕入先を一覧し、選んだコードを返す。
    '   1:有効な項目を項目名の見出し付きで CSV に出力する（会社 0 は全社）。
    '************************************************************
    Public Class mFrmSIIRE_OUT
        Inherits frmDialog

        ''' <summary>
        ''' mintInMode, read once in OnLoad, chooses between supplier search (0) and CSV export (1).
        ''' Search lists suppliers whose name or kana contains the condition text and returns the
        ''' picked code through mlngOutCD and mblnOutFlag. Export writes the enabled item columns of
        ''' m_siire in Shift_JIS under a heading row, remembers the path and closes. A company of 0
        ''' means all companies in both modes.
        ''' </summary>
        Public mintInMode As Integer
        Public mintInMaster As Integer
        Public mintInKaisya As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String
        ''' <summary>
        ''' These arrays are indexed by item number; an item is exported only when both flags are
        ''' True, and mudtItemNM gives its heading.
        ''' </summary>
        Public mblnIn有効(mintMax_項目) As Boolean
        Public mbln有効A(mintMax_項目) As Boolean
        Public mudtItemNM(mintMax_項目) As String
        ''' <summary>
        ''' Selection returns a code only when the caller has set this to True.
        ''' </summary>
        Public mbln選択 As Boolean
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long

        Private mlblCond1 As New Label
        Friend mtxtCond1 As New TextBox
        Friend mtxtPath As New TextBox
        Friend WithEvents lvwList As New ListView

        Public Sub New()
            Me.ClientSize = New Size(560, 420)
            mlblCond1.SetBounds(8, 10, 100, 22)
            mtxtCond1.SetBounds(110, 8, 300, 22)
            ' The path box shares the condition box's position; OnLoad makes only one of them
            ' visible.
            mtxtPath.SetBounds(110, 8, 440, 22)
            subList初期化(lvwList, "コード", 90, "仕入先名", 240, "カナ名", 200)
            lvwList.SetBounds(8, 40, 544, 372)
            Me.Controls.AddRange(New Control() {mlblCond1, mtxtCond1, mtxtPath, lvwList})
        End Sub

        ''' <summary>
        ''' OnLoad runs once, on the first show, so mode and inputs must be set before then;
        ''' mblnOutFlag is reset only here.
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            mblnOutFlag = False
            mtxtCond1.Visible = (mintInMode = 0)
            mtxtPath.Visible = (mintInMode = 1)
            lvwList.Visible = (mintInMode = 0)
            If mintInMode = 0 Then
                Me.Text = "仕入先検索"
                mlblCond1.Text = mstrInCond1_Name
                mlblCond1.Visible = mblnInCond1_Flag
                mtxtCond1.Visible = mblnInCond1_Flag
                sub一覧表示()
            Else
                Me.Text = "仕入先一覧出力（Enter:出力 Esc:取消）"
                mlblCond1.Text = "出力ファイル:"
                ' The last successful path is used first; otherwise the default folder is joined
                ' with a fixed file name.
                mtxtPath.Text = IIf(gstrIniCSV_WRITE_PATHLast <> "", gstrIniCSV_WRITE_PATHLast, gstrIniCSV_WRITE_PATH & "\H1208SA_仕入先.csv")
                Me.ClientSize = New Size(560, 40)
            End If
        End Sub

        Private Sub sub一覧表示()
            ' When @p0 is 0 the company filter is off; the text is wrapped in %, so empty text
            ' matches every supplier, and a typed % or _ acts as a wildcard.
            subList表示(lvwList, fncSQL_Read(gobjCommDB.mcnnMate, "SELECT cd, nm, kana FROM m_siire WHERE (@p0 = 0 OR kaisya = @p0) AND (nm LIKE @p1 OR kana LIKE @p1) ORDER BY kaisya, cd", mintInKaisya, "%" & mtxtCond1.Text & "%"))
        End Sub

        Protected Overrides Sub sub確定()
            If mintInMode = 1 Then
                subCSV出力()
            ElseIf lvwList.Focused Then
                sub選択()
            Else
                sub一覧表示()
                ' Focus moves to the list so that the next Enter selects.
                lvwList.Select()
            End If
        End Sub

        Private Sub lvwList_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvwList.DoubleClick
            sub選択()
        End Sub

        Private Sub sub選択()
            If Not mbln選択 Or lvwList.SelectedItems.Count = 0 Then Exit Sub
            mlngOutCD = CLng(lvwList.SelectedItems(0).Text)
            mblnOutFlag = True
            Me.Close()
        End Sub

        '有効な項目（項目№）の値を出力する。m_siire の列 n は項目 n+1（列 67 以降は n+6）
        Private Sub subCSV出力()
            Dim dt As DataTable = fncSQL_Read(gobjCommDB.mcnnMate, "SELECT * FROM m_siire WHERE @p0 = 0 OR kaisya = @p0 ORDER BY kaisya, cd", mintInKaisya)
            Dim lstCol As New List(Of Integer)
            Dim lstHead As New List(Of String)
            For intC As Integer = 0 To dt.Columns.Count - 1
                ' Columns 0–66 map to items 1–67, and later columns are shifted by 6: column 10 is
                ' item 11, column 67 is item 73, so items 68–72 never appear.
                Dim intItem As Integer = IIf(intC <= 66, intC + 1, intC + 6)
                ' The bound is checked first, so columns whose item number exceeds mintMax_項目 are
                ' skipped before the arrays are indexed.
                If intItem <= mintMax_項目 AndAlso mblnIn有効(intItem) AndAlso mbln有効A(intItem) Then
                    lstCol.Add(intC)
                    lstHead.Add(fncCSV値(mudtItemNM(intItem)))
                End If
            Next
            Try
                ' False overwrites any existing file.
                Using Sw As New StreamWriter(mtxtPath.Text, False, System.Text.Encoding.GetEncoding("Shift_JIS"))
                    Sw.WriteLine(String.Join(",", lstHead))
                    For Each dr As DataRow In dt.Rows
                        Sw.WriteLine(String.Join(",", lstCol.ConvertAll(Function(c) fncCSV値(dr(c)))))
                    Next
                End Using
            Catch ex As Exception
                MsgBox("出力できませんでした。" & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "エラー")
                ' On failure the message is shown, the form stays open and the path is not
                ' remembered.
                Exit Sub
            End Try
            gstrIniCSV_WRITE_PATHLast = mtxtPath.Text
            ' The count is the number of rows read, which is also the number of data lines
            ' written.
            MsgBox(dt.Rows.Count & " 件出力しました。", MsgBoxStyle.OkOnly, "出力")
            Me.Close()
        End Sub

        Private Function fncCSV値(ByVal objVal As Object) As String
            Dim strVal As String = CStr(objVal)
            ' A value containing a comma, a quote or a line break is quoted and its quotes
            ' doubled: say "x" becomes "say ""x""".
            If strVal.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                strVal = """" & strVal.Replace("""", """""") & """"
            End If
            Return strVal
        End Function

    End Class

End Namespace
