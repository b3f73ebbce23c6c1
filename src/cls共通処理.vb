Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Xml.Serialization
Imports Npgsql

Namespace cls共通処理

    '************************************************************
    '機能：共通処理（初期設定ファイル、データベース、システム日付、メッセージ）
    '   データベースは Oracle の代わりに PostgreSQL（Npgsql）を使う。
    '************************************************************
    Public Class mcls共通処理

        '初期設定ファイル（プログラムフォルダからの相対パス）
        Private Const mstrINI_File As String = "\INI\H1208SA_初期設定.xml"

        ''' <summary>
        ''' Each public field maps to one XML element of the same name and holds text. Callers
        ''' convert the values themselves, as pfc共通開始 does with Val for the system type.
        ''' </summary>
        Public Class XmlIni
            Public Xml会社 As String
            Public Xml店舗 As String
            Public Xml名称 As String
            Public Xml端末 As String
            Public Xml端末名称 As String
            Public Xml担当者 As String
            Public Xml複数起動 As String
            Public Xmlオラクル As String
            Public XmlCSV_READ_PATH As String
            Public XmlCSV_READ_PATHLast As String
            Public XmlCSV_READ_Last As String
            Public XmlCSV_WRITE_PATH As String
            Public XmlCSV_WRITE_PATHLast As String
            Public XmlCSV_WRITE_Last As String
            Public XmlEXCEL_PATH As String
            Public XmlPDF_PATH As String
            Public XmlLOG_PATH As String
            Public XmlLOG As String
            Public Xml端末Level As String
            Public Xml担当Level As String
            Public XmlメンテMode As String
            Public Xml実行チェック As String
            Public XmlSuperPassWord As String
            Public XmlPrintNo As String
            Public Xml検索 As String
            Public XmlSYS_TYPE As String
            Public XmlSYSTEM_DIR As String
        End Class

        ''' <summary>
        ''' Must be set before pfc共通開始 and psb共通終了. The file path is this value followed by
        ''' "\INI\H1208SA_初期設定.xml", so it should not end in a path separator.
        ''' </summary>
        Public mstrPATH As String
        Public Xml初期設定 As New XmlIni
        Public mcnnMate As NpgsqlConnection
        Public gintSYS_TYPE As Integer
        Public mstrSYSTEM_DIR As String
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public mstrMsg_1 As String
        Public mstrMsg_2 As String

        ''' <summary>
        ''' One serializer for XmlIni is used both to read and to write the settings file.
        ''' </summary>
        Private mserializer As New XmlSerializer(GetType(XmlIni))

        '初期設定ファイルを読む
        Public Function pfc共通開始(ByVal objKey As Object) As Boolean
            ' Any failure, such as a missing file or malformed XML, returns False. Xml初期設定 then
            ' keeps the value it had before the call.
            Try
                Using Sr As New StreamReader(mstrPATH & mstrINI_File)
                    Xml初期設定 = mserializer.Deserialize(Sr)
                End Using
                ' Val reads leading digits and gives 0 when it finds none.
                gintSYS_TYPE = Val(Xml初期設定.XmlSYS_TYPE)
                mstrSYSTEM_DIR = Xml初期設定.XmlSYSTEM_DIR
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function pfcDBOpen() As Boolean
            Try
                ' The connection string comes from the Xmlオラクル setting, so pfc共通開始 must run first.
                ' If Open fails, the method returns False and mcnnMate still holds the unopened
                ' connection.
                mcnnMate = New NpgsqlConnection(Xml初期設定.Xmlオラクル)
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        '初期設定ファイルへ書き戻す
        Public Sub psb共通終了()
            ' Writes the whole settings object back and replaces the file, so any value changed in
            ' Xml初期設定 since loading is saved.
            Using Sw As New StreamWriter(mstrPATH & mstrINI_File)
                mserializer.Serialize(Sw, Xml初期設定)
            End Using
        End Sub

        Public Sub pfcGetSysdate()
            ' Both values come from one query on the server clock. to_char returns text that is
            ' converted to Integer on assignment, so "093005" becomes 93005.
            Dim dr As DataRow = fncSQL_Row(mcnnMate, "SELECT to_char(now(), 'YYYYMMDD'), to_char(now(), 'HH24MISS')")
            mintSYSDATE = dr(0)
            mintSYSDATE_Time = dr(1)
        End Sub

        'メッセージテーブルから n1, n2 番のメッセージを取得する
        Public Function FncGET_MSG(ByVal intNo1 As Integer, ByVal intNo2 As Integer) As Boolean
            Dim dr1 As DataRow = fncSQL_Row(mcnnMate, "SELECT msg FROM m_msg WHERE msg_no = @p0", intNo1)
            Dim dr2 As DataRow = fncSQL_Row(mcnnMate, "SELECT msg FROM m_msg WHERE msg_no = @p0", intNo2)
            ' Or evaluates both sides. If either message is missing, the function returns False
            ' and neither field changes.
            If dr1 Is Nothing Or dr2 Is Nothing Then Return False
            mstrMsg_1 = dr1(0)
            mstrMsg_2 = dr2(0)
            Return True
        End Function

    End Class

End Namespace

'************************************************************
'機能：SQL 実行（パラメータは @p0, @p1 … の順）
'************************************************************
Friend Module ModSQL

    Friend Function fncSQL_Read(ByVal cnn As NpgsqlConnection, ByVal strSQL As String, ByVal ParamArray objPrm() As Object) As DataTable
        Dim dt As New DataTable
        ' Load copies every row before the command and reader are disposed, so the returned table
        ' stays usable.
        Using cmd As NpgsqlCommand = fncSQL_Command(cnn, strSQL, objPrm), Rd As NpgsqlDataReader = cmd.ExecuteReader()
            dt.Load(Rd)
        End Using
        Return dt
    End Function

    '1 行目（無ければ Nothing）
    Friend Function fncSQL_Row(ByVal cnn As NpgsqlConnection, ByVal strSQL As String, ByVal ParamArray objPrm() As Object) As DataRow
        Dim dt As DataTable = fncSQL_Read(cnn, strSQL, objPrm)
        ' Only the first row is used; any further rows are ignored.
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0))
    End Function

    Friend Function fncSQL_Exec(ByVal cnn As NpgsqlConnection, ByVal strSQL As String, ByVal ParamArray objPrm() As Object) As Integer
        Using cmd As NpgsqlCommand = fncSQL_Command(cnn, strSQL, objPrm)
            ' Returns the number of affected rows, which callers compare with 1.
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Function fncSQL_Command(ByVal cnn As NpgsqlConnection, ByVal strSQL As String, ByVal objPrm() As Object) As NpgsqlCommand
        Dim cmd As New NpgsqlCommand(strSQL, cnn)
        For i As Integer = 0 To objPrm.Length - 1
            ' Each name is "p" plus the argument's position, matching @p0, @p1 and so on in the
            ' SQL. A Nothing argument is bound as an empty string rather than as a null.
            cmd.Parameters.AddWithValue("p" & i, If(objPrm(i), ""))
        Next
        Return cmd
    End Function

End Module
