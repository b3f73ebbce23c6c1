Imports System.Linq
Imports System.Reflection

''' <summary>
''' 画面を動かすテストの共通処理：メイン画面を開く、キーを押す、モーダル画面に答える。
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Replies waiting for modal dialogs, used first in, first out: each dialog the timer finds
    ''' takes the next one, and when the queue is empty the dialog is just closed.
    ''' </summary>
    Private ReadOnly mReplies As New Queue(Of Action(Of Form))
    ''' <summary>
    ''' Created on the first Answer call and never stopped, so it keeps checking for dialogs every
    ''' 50 ms for the rest of the test run.
    ''' </summary>
    Private WithEvents mTimer As Timer
    ''' <summary>開いたモーダル画面（メッセージボックスは本文）を開いた順に記録する。</summary>
    Friend ReadOnly Seen As New List(Of String)

    ''' <summary>プログラムのフォルダ（テストではテストホストのフォルダ）へ設定と画面定義を置く。</summary>
    Friend Sub CopyIni()
        ' Application.StartupPath can differ from the test output folder, so the INI files are
        ' copied across and overwrite older copies.
        Dim strTo As String = IO.Path.Combine(Application.StartupPath, "INI")
        IO.Directory.CreateDirectory(strTo)
        For Each strFile As String In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "INI"))
            IO.File.Copy(strFile, IO.Path.Combine(strTo, IO.Path.GetFileName(strFile)), True)
        Next
    End Sub

    ''' <summary>
    ''' Connection used by every DbValue call, including the reset in the constructor.
    ''' </summary>
    Friend Const DB As String = "Host=localhost;Database=h1208sa;Username=h1208sa;Password=h1208sa"

    ''' <summary>テストの始めに一度、データベースを初期データに戻す。</summary>
    Sub New()
        ' Runs the whole schema and data script as one command and ignores its result. The
        ' relative path goes up four folders from the test output folder.
        DbValue(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/DB/H1208SA.sql")))
    End Sub

    ''' <summary>データベースの値を一つ読む。</summary>
    Friend Function DbValue(ByVal strSQL As String) As Object
        Using cnn As New Npgsql.NpgsqlConnection(DB)
            cnn.Open()
            Using cmd As New Npgsql.NpgsqlCommand(strSQL, cnn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>共通オブジェクトを作り直し、メイン画面を表示する（サインインまで済む）。</summary>
    ''' <param name="fncDef">画面定義（Shift_JIS）の書き換え（無ければそのまま）</param>
    Friend Function Open(Optional ByVal fncDef As Func(Of String, String) = Nothing) As mFrmH1208SA
        CopyIni()
        If fncDef IsNot Nothing Then
            ' Each Open copies a fresh definition first, so edits from an earlier test never carry
            ' over.
            Dim strDef As String = IO.Path.Combine(Application.StartupPath, "INI", "H1208SA_仕入先ﾏｽﾀﾒﾝﾃ.xml")
            Dim enc As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")
            ' The definition is read and written as Shift_JIS, so the edit function gets readable
            ' text and the file keeps its encoding.
            IO.File.WriteAllText(strDef, fncDef(IO.File.ReadAllText(strDef, enc)), enc)
        End If
        NnsTextBox.NnsTextBox.NnsErrValueSh = False
        ' Clearing both lists first stops replies left over from an earlier test from answering
        ' this test's dialogs, and Answer() with no replies only makes sure the timer is running.
        Seen.Clear()
        mReplies.Clear()
        Answer()
        sub共通オブジェクト作成()
        Dim f As New mFrmH1208SA
        f.Show()
        f.Activate()
        ' Lets the form's load and show handlers run, and lets the timer deal with any dialogs
        ' they open.
        Pump()
        Return f
    End Function

    ''' <summary>
    ''' Loops on DoEvents with 5 ms sleeps until the wall-clock deadline, and always runs at least
    ''' once, even for 0.
    ''' </summary>
    Friend Sub Pump(Optional ByVal intMs As Integer = 150)
        Dim dtEnd As Date = Now.AddMilliseconds(intMs)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Now < dtEnd
    End Sub

    Friend Function Ctl(ByVal f As Control, ByVal strName As String) As Control
        ' Searches all nested controls; if nothing matches, indexing (0) throws, and if several
        ' match, the first is used.
        Return f.Controls.Find(strName, True)(0)
    End Function

    ''' <summary>コントロールの保護メソッド（OnKeyDown など）を呼ぶ。</summary>
    Friend Sub Raise(ByVal c As Control, ByVal strMethod As String, ByVal e As EventArgs, Optional ByVal blnPump As Boolean = True)
        ' Calls the named protected handler directly, so the control's own overrides run just as
        ' if Windows had sent the event.
        c.GetType().GetMethod(strMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
        If blnPump Then Pump(50)
    End Sub

    Friend Sub Key(ByVal c As Control, ByVal k As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(k))
    End Sub

    ''' <summary>Shift を押したまま F キーを押す（F1 は F13）。</summary>
    Friend Sub ShiftKey(ByVal f As Form, ByVal k As Keys)
        ' Three events in order: Shift down, the key with the Shift flag (F1 arrives as Keys.F1 Or
        ' Keys.Shift), then Shift up.
        Key(f, Keys.ShiftKey Or Keys.Shift)
        Key(f, k Or Keys.Shift)
        Raise(f, "OnKeyUp", New KeyEventArgs(Keys.ShiftKey))
    End Sub

    ''' <summary>ボックスに入力して Enter で次の項目へ進む。</summary>
    Friend Sub Enter(ByVal f As Control, ByVal strName As String, ByVal strText As String)
        Dim c As Control = Ctl(f, strName)
        ' The short pump lets focus handlers finish before the text is set.
        c.Focus()
        Pump(30)
        c.Text = strText
        Key(c, Keys.Return)
    End Sub

    ''' <summary>次に開くモーダル画面へ、開いた順に答える。答えの無い画面は閉じて記録する。</summary>
    Friend Sub Answer(ByVal ParamArray replies() As Action(Of Form))
        For Each r As Action(Of Form) In replies
            mReplies.Enqueue(r)
        Next
        If mTimer Is Nothing Then
            mTimer = New Timer With {.Interval = 50}
            mTimer.Start()
        End If
    End Sub

    ''' <summary>メッセージボックスの OK・はい。</summary>
    Friend ReadOnly Ok As Action(Of Form) = Sub(d) Press(d, Keys.Return)
    Friend ReadOnly No As Action(Of Form) = Sub(d) Press(d, Keys.N)

    ''' <summary>ダイアログにキーを送る（メッセージボックスはボタンを押す）。</summary>
    Friend Sub Press(ByVal d As Form, ByVal k As Keys)
        Dim btn As Button = Nothing
        For Each c As Control In d.Controls
            ' AndAlso binds tighter than OrElse: Return matches OK/Yes/はい buttons, N matches
            ' No/いいえ, and other keys never match. If several buttons match, the last one wins.
            If TypeOf c Is Button AndAlso (k = Keys.Return AndAlso (c.Text.Contains("OK") Or c.Text.Contains("Yes") Or c.Text.Contains("はい")) OrElse k = Keys.N AndAlso (c.Text.Contains("No") Or c.Text.Contains("いいえ"))) Then btn = c
        Next
        If btn IsNot Nothing Then
            btn.PerformClick()
        Else
            ' Without a matching button the key goes to the dialog's own OnKeyDown.
            Raise(d, "OnKeyDown", New KeyEventArgs(k))
        End If
    End Sub

    ''' <summary>ダイアログの n 番目のテキストボックスに入力して Enter。</summary>
    Friend Function Type(ByVal intBox As Integer, ByVal strText As String) As Action(Of Form)
        Return Sub(d)
                   ' Counts from zero over direct child text boxes, in Controls order.
                   d.Controls.OfType(Of TextBox)().ElementAt(intBox).Text = strText
                   Press(d, Keys.Return)
               End Sub
    End Function

    ''' <summary>一覧画面でコードの行をダブルクリックする（キーで選んだ時のように、その後の処理を待たずに戻る）。</summary>
    Friend Function Pick(ByVal strCode As String) As Action(Of Form)
        Return Sub(d)
                   Dim lvw As ListView = d.Controls.OfType(Of ListView)().First()
                   ' First throws if no row's text equals the code, and the error is then logged
                   ' by the timer.
                   lvw.Items.Cast(Of ListViewItem)().First(Function(it) it.Text = strCode).Selected = True
                   Raise(lvw, "OnDoubleClick", EventArgs.Empty, False)
               End Sub
    End Function

    Friend ReadOnly Cancel As Action(Of Form) = Sub(d) Raise(d, "OnKeyDown", New KeyEventArgs(Keys.Escape))

    ''' <summary>答えている画面と、閉じ終わるのを待つ期限（窓の管理があると、閉じた画面がしばらく見えている）。</summary>
    Private ReadOnly mHandling As New Dictionary(Of Form, Date)

    ''' <summary>いちばん上の、まだ答えていないモーダル画面に答える（答えの中で開く画面にも次の刻みで答える）。</summary>
    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        ' Goes from the most recently opened form down and handles at most one modal dialog each
        ' tick.
        For intF As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Dim fm As Form = Application.OpenForms(intF)
            If fm.Modal AndAlso fm.Visible Then
                ' A dialog still being answered, or closed less than a second ago, stops the whole
                ' tick, so the forms under it are left alone too.
                If mHandling.ContainsKey(fm) AndAlso Now < mHandling(fm) Then Exit For
                mHandling(fm) = Date.MaxValue
                ' Records the private msgbox_text field where the form has one, otherwise the
                ' window caption.
                Dim fld As FieldInfo = fm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(If(fld Is Nothing, fm.Text, CStr(fld.GetValue(fm))))
                Dim reply As Action(Of Form) = If(mReplies.Count > 0, mReplies.Dequeue(), Sub(d) d.Close())
                ' 刻みの外で答える（答えの中で開く画面にも、次の刻みで答えられるように）
                fm.BeginInvoke(Sub()
                                   Try
                                       reply(fm)
                                   Catch ex As Exception
                                       ' A failed reply is logged in Seen and the dialog closed,
                                       ' so the test does not hang on it.
                                       Seen.Add("ERROR " & ex.Message)
                                       fm.Close()
                                   End Try
                                   ' The one-second grace period stops a closing dialog that is
                                   ' still visible from being answered twice.
                                   mHandling(fm) = Now.AddSeconds(1)
                               End Sub)
                Exit For
            End If
        Next
    End Sub

End Module
