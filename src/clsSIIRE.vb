Option Strict Off
Option Explicit On

Imports System.Reflection
Imports Npgsql

Namespace clsSIIRE

    '************************************************************
    '機能：仕入先マスタ（m_siire）
    '   列名は Data の項目名から型の接頭辞（mint, mstr, mdec, mlng）を除いた小文字。
    '************************************************************
    Public Class mclsSIIRE

        ''' <summary>
        ''' The column name for each field is its name minus the four-letter prefix, and each must
        ''' exist in m_siire. The update and delete code takes the first two entries of mfldData,
        ''' company and code, as the record key.
        ''' </summary>
        Public Structure Data
            Public mintKAISYA As Integer
            Public mintCD As Integer
            Public mstrNM As String
            Public mstrKANA As String
            Public mstrDAIHY As String
            Public mstrZIPCD As String
            Public mstrADDR1 As String
            Public mstrADDR2 As String
            Public mstrTEL As String
            Public mstrFAX As String
            Public mstrMAIL As String
            Public mintCHIKU As Integer
            Public mdecBUBIK As Decimal
            Public mintSOUGAKU As Integer
            Public mintSIME1 As Integer
            Public mintSIME2 As Integer
            Public mintSIME3 As Integer
            Public mintSIME4 As Integer
            Public mintSIME5 As Integer
            Public mintSIME6 As Integer
            Public mintSAITO_TUKI As Integer
            Public mintSAITO_HI As Integer
            Public mintTAXKUBN As Integer
            Public mintTAXCOMP As Integer
            Public mstrFBANK As String
            Public mintFBANKCD As Integer
            Public mstrFSTEN As String
            Public mintFSTENCD As Integer
            Public mintKKUBN As Integer
            Public mlngFKOZA As Long
            Public mstrFNAME As String
            Public mstrFNAMEKANA As String
            Public mintTESU1 As Integer
            Public mintTESU2 As Integer
            Public mintHAKUBN As Integer
            Public mintHAHOU As Integer
            Public mintEOSTESU1 As Integer
            Public mdecEOSTESU2 As Decimal
            Public mintOHKBN As Integer
            Public mintWAREK As Integer
            Public mintJDOKUBN As Integer
            Public mintCYCLE1 As Integer
            Public mintCYCLE2 As Integer
            Public mintCYCLE3 As Integer
            Public mintCYCLE4 As Integer
            Public mintCYCLE5 As Integer
            Public mintCYCLE6 As Integer
            Public mintCYCLE7 As Integer
            Public mintNCYCLE1 As Integer
            Public mintNCYCLE2 As Integer
            Public mintNCYCLE3 As Integer
            Public mintNCYCLE4 As Integer
            Public mintNCYCLE5 As Integer
            Public mintNCYCLE6 As Integer
            Public mintNCYCLE7 As Integer
            Public mintHYUDENLINE As Integer
            Public mintCYOUAI As Integer
            Public mintSITE1 As Integer
            Public mintSITE2 As Integer
            Public mintSITE3 As Integer
            Public mintSITE4 As Integer
            Public mintSITE5 As Integer
            Public mintSITE6 As Integer
            Public mintNDATES As Integer
            Public mintNDATEE As Integer
            Public mintExComp As Integer
            Public mintEXHasu As Integer
            Public mlngKUMIAICD As Long
            Public mintSEISANKUBN As Integer
            Public mintNOUKYOUCD_S As Integer
            Public mintNOUKYOUCD_E As Integer
            Public mintEINOUKUBN As Integer
            Public mdecTESURITU As Decimal
            Public mintBUKAIHI As Integer
            Public mintLABELCD As Integer
            Public mintSANCHI As Integer
            Public mintUBUMON As Integer
            Public mintTNMTNO As Integer
            Public mstrPGMID As String
        End Structure

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As cls共通処理.mcls共通処理
        ''' <summary>
        ''' The single working record: the get, insert, update and delete methods all read or write
        ''' element 0.
        ''' </summary>
        Public mudtSIIRE(0) As Data
        ''' <summary>
        ''' One flag per item row, sized by mintMax_項目 so that the row constants can index it.
        ''' </summary>
        Public mbln有効(mintMax_項目) As Boolean
        Public mlngTANTO As Long
        Public mintKAISYA As Integer
        Public mintCD As Integer
        Public mstrSIIRE_Name As String

        Private Shared ReadOnly mfldData() As FieldInfo = GetType(Data).GetFields()

        Private Shared Function fnc列名(ByVal fld As FieldInfo) As String
            ' Drops the first four characters, the type prefix: mintKAISYA gives kaisya and
            ' mstrPGMID gives pgmid. Every field name must be longer than four characters, or
            ' Substring throws.
            Return fld.Name.Substring(4).ToLower()
        End Function

        '会社・コードの仕入先を mudtSIIRE(0) に読む
        Public Function fnc仕入先_get() As Boolean
            ' The key comes from mudtSIIRE(0), so set its company and code before calling. With no
            ' match the function returns False and leaves the record unchanged.
            Dim dr As DataRow = fncSQL_Row(mcnnMate, "SELECT * FROM m_siire WHERE kaisya = @p0 AND cd = @p1", mudtSIIRE(0).mintKAISYA, mudtSIIRE(0).mintCD)
            If dr Is Nothing Then Return False
            ' The structure is boxed first because FieldInfo.SetValue on a value type changes only
            ' the boxed copy it receives. Setting every field on one box and unboxing it once
            ' keeps all the changes.
            Dim obj As ValueType = mudtSIIRE(0)
            For Each fld As FieldInfo In mfldData
                ' Each column is found by name and converted to the field's type, so SELECT * must
                ' return a column for every field.
                fld.SetValue(obj, Convert.ChangeType(dr(fnc列名(fld)), fld.FieldType))
            Next
            mudtSIIRE(0) = obj
            Return True
        End Function

        Public Function fnc仕入先_新規() As Boolean
            ' tanto is the first column, but its value is bound last. With N fields the values
            ' read "@pN, @p0, @p1, …", and fnc値 appends mlngTANTO at index N. Example with 3
            ' fields a, b, c: the columns are tanto, a, b, c and the values @p3, @p0, @p1, @p2.
            Dim strCol As String = "tanto"
            Dim strVal As String = "@p" & mfldData.Length
            For i As Integer = 0 To mfldData.Length - 1
                strCol &= ", " & fnc列名(mfldData(i))
                strVal &= ", @p" & i
            Next
            ' Success means exactly one row was inserted.
            Return fncSQL_Exec(mcnnMate, "INSERT INTO m_siire (" & strCol & ") VALUES (" & strVal & ")", fnc値(mlngTANTO)) = 1
        End Function

        Public Function fnc仕入先_変更() As Boolean
            Dim strSet As String = ""
            ' The loop starts at 2 so the two key fields are not updated; they remain @p0 and @p1
            ' in the WHERE clause. fnc値 still supplies every value, so each @p number matches its
            ' field index.
            For i As Integer = 2 To mfldData.Length - 1
                strSet &= IIf(strSet = "", "", ", ") & fnc列名(mfldData(i)) & " = @p" & i
            Next
            ' Returns True only when exactly one row matched the key.
            Return fncSQL_Exec(mcnnMate, "UPDATE m_siire SET " & strSet & " WHERE kaisya = @p0 AND cd = @p1", fnc値()) = 1
        End Function

        Public Function fnc仕入先_削除() As Boolean
            ' Deletes by the key held in mudtSIIRE(0) and returns True only when exactly one row
            ' was removed.
            Return fncSQL_Exec(mcnnMate, "DELETE FROM m_siire WHERE kaisya = @p0 AND cd = @p1", mudtSIIRE(0).mintKAISYA, mudtSIIRE(0).mintCD) = 1
        End Function

        'mudtSIIRE(0) の値を項目順に並べる（追加の値は最後に付ける）
        Private Function fnc値(ByVal ParamArray objAdd() As Object) As Object()
            ' Values follow the order of mfldData, so value i binds to @p i. Any extras passed in
            ' objAdd follow, starting at index N.
            Dim objVal As New List(Of Object)
            For Each fld As FieldInfo In mfldData
                objVal.Add(fld.GetValue(mudtSIIRE(0)))
            Next
            objVal.AddRange(objAdd)
            Return objVal.ToArray()
        End Function

        Public Sub sub_Clear_All()
            ' Assigning a new Data resets every field to its default, with strings becoming
            ' Nothing. fncSQL_Command binds a Nothing argument as an empty string.
            mudtSIIRE(0) = New Data
        End Sub

        Public Function fncSIIRE_Check() As Boolean
            ' Looks up by the class fields mintKAISYA and mintCD rather than by mudtSIIRE(0). It
            ' can therefore check another supplier without touching the working record.
            Dim dr As DataRow = fncSQL_Row(mcnnMate, "SELECT nm FROM m_siire WHERE kaisya = @p0 AND cd = @p1", mintKAISYA, mintCD)
            If dr Is Nothing Then Return False
            mstrSIIRE_Name = dr(0)
            Return True
        End Function

        Public Function fncSIIRE帳合_Check() As Boolean
            ' Runs the same lookup as fncSIIRE_Check, so it reads and writes the same fields.
            Return fncSIIRE_Check()
        End Function

    End Class

End Namespace
