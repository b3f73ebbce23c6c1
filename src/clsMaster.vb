Option Strict Off
Option Explicit On

Imports Npgsql

'************************************************************
'機能：名称マスタ（担当者・郵便番号・その他名称・部門・店舗）
'************************************************************
Namespace clsTANTO
    ''' <summary>
    ''' Loads one staff record. Set mcnnMate, mintKAISYA and mlngCD first, then call fncTANTO_Check.
    ''' </summary>
    Public Class mclsTANTO
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As cls共通処理.mcls共通処理
        Public mintKAISYA As Integer
        Public mlngCD As Long
        Public mstrTANTO_Name As String
        Public mintPassWord As Integer
        Public mintLevel As Integer
        Public mlngTANTO As Long

        Public Function fncTANTO_Check() As Boolean
            ' Parameters are bound by position, so @p0 is the company and @p1 the code. If no row
            ' matches, the function returns False and the name, password and level keep their
            ' earlier values.
            Dim dr As DataRow = fncSQL_Row(mcnnMate, "SELECT tanto_nm, password, level FROM m_tanto WHERE kaisya = @p0 AND tanto_cd = @p1", mintKAISYA, mlngCD)
            If dr Is Nothing Then Return False
            mstrTANTO_Name = dr(0)
            mintPassWord = dr(1)
            mintLevel = dr(2)
            Return True
        End Function
    End Class
End Namespace

Namespace clsZIPMF
    Public Class mclsZIPMF
        Public Structure Data
            Public mintCD As Integer
            Public mstrNM1 As String
            Public mstrNM2 As String
        End Structure

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As cls共通処理.mcls共通処理
        ''' <summary>
        ''' A one-element array used in both directions: mintCD is the lookup key going in, and NM1
        ''' and NM2 are filled coming out.
        ''' </summary>
        Public mudtZIPMF(0) As Data

        Public Function fnc郵便番号_get() As Boolean
            ' A missing zip code returns False without clearing the names left by a previous
            ' lookup.
            Dim dr As DataRow = fncSQL_Row(mcnnMate, "SELECT nm1, nm2 FROM m_zip WHERE zip_cd = @p0", mudtZIPMF(0).mintCD)
            If dr Is Nothing Then Return False
            mudtZIPMF(0).mstrNM1 = dr(0)
            mudtZIPMF(0).mstrNM2 = dr(1)
            Return True
        End Function
    End Class
End Namespace

Namespace clsSNAME
    Public Class mclsSNAME
        Public Structure Data
            Public mintKAISYA As Integer
            Public mintMAIN As Integer
            Public mlngSUB As Long
            Public mdecVALUE2 As Decimal
        End Structure

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As cls共通処理.mcls共通処理
        ''' <summary>
        ''' Two lookups run on the same table with the same key columns. fncその他名_get takes its key
        ''' from mudtSIIRE(0)'s counterpart mudtSNAME(0) and writes value2 back into it, while
        ''' fncSname_Check uses the class fields and fills mstrSname_Name.
        ''' </summary>
        Public mudtSNAME(0) As Data
        Public mintKaisya As Integer
        Public mintMain As Integer
        Public mlngSub As Long
        Public mstrSname_Name As String

        Public Function fncその他名_get() As Boolean
            ' With works on the array element in place, so the value2 written below stays in
            ' mudtSNAME(0).
            With mudtSNAME(0)
                Dim dr As DataRow = fncSQL_Row(mcnnMate, "SELECT value2 FROM m_sname WHERE kaisya = @p0 AND main = @p1 AND sub = @p2", .mintKAISYA, .mintMAIN, .mlngSUB)
                If dr Is Nothing Then Return False
                .mdecVALUE2 = dr(0)
            End With
            Return True
        End Function

        Public Function fncSname_Check() As Boolean
            Dim dr As DataRow = fncSQL_Row(mcnnMate, "SELECT sname FROM m_sname WHERE kaisya = @p0 AND main = @p1 AND sub = @p2", mintKaisya, mintMain, mlngSub)
            If dr Is Nothing Then Return False
            mstrSname_Name = dr(0)
            Return True
        End Function
    End Class
End Namespace

Namespace clsBUMON
    Public Class mclsBUMON
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As cls共通処理.mcls共通処理
        Public mintKaisya As Integer
        Public mintCd As Integer
        Public mstrBumon_Name As String

        Public Function fncBumon_Check() As Boolean
            ' Follows the same pattern: company and department code go in, the name comes out, and
            ' the result is False when no row matches.
            Dim dr As DataRow = fncSQL_Row(mcnnMate, "SELECT bumon_nm FROM m_bumon WHERE kaisya = @p0 AND bumon_cd = @p1", mintKaisya, mintCd)
            If dr Is Nothing Then Return False
            mstrBumon_Name = dr(0)
            Return True
        End Function
    End Class
End Namespace

Namespace clsTENPO
    Public Class mclsTENPO
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As cls共通処理.mcls共通処理
    End Class
End Namespace
