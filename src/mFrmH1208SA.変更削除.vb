' Holds the edit and delete steps of the supplier maintenance form: each copies values into record
' 0 of the shared gobjSiire object and then calls its change or delete routine. Both first set the
' operator code on gobjTanto, and both identify the row by the company code gintIni会社 together
' with Me.mintSIIRE. Two structures describe items by name: XmlData holds one string per item, and
' 項目 holds item attributes. A further routine hands the postal code and address text boxes to the
' shared postal code form and copies back whatever address text it returns.
Option Strict Off
Option Explicit On


Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field numbers follow the numbering of the txtSI text boxes read in fnc変更処理 (5 to 56, 58 to
    ''' 67, 73 to 80), with named fields standing in for the 帳合先, 生産地 and 販売部門 items.
    ''' </summary>
    Public Structure XmlData
        Public Xml名称 As String
        Public Xml店舗 As String
        Public XmlCD As String
        Public XmlNM As String
        Public XmlKANA As String
        Public Xml仕入5 As String
        Public Xml仕入6 As String
        Public Xml仕入7 As String
        Public Xml仕入8 As String
        Public Xml仕入9 As String
        Public Xml仕入10 As String
        Public Xml仕入11 As String
        Public Xml仕入12 As String
        Public Xml仕入13 As String
        Public Xml仕入14 As String
        Public Xml仕入15 As String
        Public Xml仕入16 As String
        Public Xml仕入17 As String
        Public Xml仕入18 As String
        Public Xml仕入19 As String
        Public Xml仕入20 As String
        Public Xml仕入21 As String
        Public Xml仕入22 As String
        Public Xml仕入23 As String
        Public Xml仕入24 As String
        Public Xml仕入25 As String
        Public Xml仕入26 As String
        Public Xml仕入27 As String
        Public Xml仕入28 As String
        Public Xml仕入29 As String
        Public Xml仕入30 As String
        Public Xml仕入31 As String
        Public Xml仕入32 As String
        Public Xml仕入33 As String
        Public Xml仕入34 As String
        Public Xml仕入35 As String
        Public Xml仕入36 As String
        Public Xml仕入37 As String
        Public Xml仕入38 As String
        Public Xml仕入39 As String
        Public Xml仕入40 As String
        Public Xml仕入41 As String
        Public Xml仕入42 As String
        Public Xml仕入43 As String
        Public Xml仕入44 As String
        Public Xml仕入45 As String
        Public Xml仕入46 As String
        Public Xml仕入47 As String
        Public Xml仕入48 As String
        Public Xml仕入49 As String
        Public Xml仕入50 As String
        Public Xml仕入51 As String
        Public Xml仕入52 As String
        Public Xml仕入53 As String
        Public Xml仕入54 As String
        Public Xml仕入55 As String
        Public Xml仕入56 As String
        Public Xml帳合先 As String
        Public Xml支払58 As String
        Public Xml支払59 As String
        Public Xml支払60 As String
        Public Xml支払61 As String
        Public Xml支払62 As String
        Public Xml支払63 As String
        Public Xml値引期間64 As String
        Public Xml値引期間65 As String
        Public Xml為替端数66 As String
        Public Xml為替少数67 As String
        Public Xml組合員73 As String
        Public Xml生産者74 As String
        Public Xml農協S75 As String
        Public Xml農協E76 As String
        Public Xml営農形態77 As String
        Public Xml手数料78 As String
        Public Xml部会費79 As String
        Public Xmlラベル80 As String
        Public Xml生産地81 As String
        Public Xml販売部門82 As String
    End Structure

    ''' <summary>
    ''' Describes one item with a name, a level, a tag, a line, four positions, an index, a tab stop
    ''' and a home value, plus a new-set string and two memo strings.
    ''' </summary>
    Public Structure 項目
        Public mstrName As String
        Public mintLevel As Integer
        Public mintTag As Integer
        Public mintLine As Integer
        Public mintPos1 As Integer
        Public mintPos2 As Integer
        Public mintPos3 As Integer
        Public mintPos4 As Integer
        Public mintIndex As Integer
        Public mintTabStop As Integer
        Public mintHome As Integer
        Public mstrNewSet As String
        Public mstrMemo1 As String
        Public mstrMemo2 As String
    End Structure


    ''' <summary>
    ''' Every numeric item goes through CInt, CLng or CDec, which throw on empty or non-numeric
    ''' text, so all of these text boxes must already hold valid numbers before this is called; text
    ''' items are only trimmed.
    ''' </summary>
    Private Function fnc変更処理() As Boolean

        ' The operator code is set before the change call, together with the company and supplier
        ' code that pick the row.
        gobjTanto.mlngTANTO = glngIni担当者
        With gobjSiire
            .mudtSIIRE(0).mintKAISYA = gintIni会社
            .mudtSIIRE(0).mintCD = Me.mintSIIRE
            .mudtSIIRE(0).mstrNM = Trim(txtNM.Text)
            .mudtSIIRE(0).mstrKANA = Trim(txtKANA.Text)
            .mudtSIIRE(0).mstrDAIHY = Trim(txtSI5.Text)
            .mudtSIIRE(0).mstrZIPCD = Trim(txtSI6.Text)
            .mudtSIIRE(0).mstrADDR1 = Trim(txtSI7.Text)
            .mudtSIIRE(0).mstrADDR2 = Trim(txtSI8.Text)
            .mudtSIIRE(0).mstrTEL = Trim(txtSI9.Text)
            .mudtSIIRE(0).mstrFAX = Trim(txtSI10.Text)
            .mudtSIIRE(0).mstrMAIL = Trim(txtSI11.Text)
            .mudtSIIRE(0).mintCHIKU = CInt(Trim(txtSI12.Text))
            ' A trailing percent sign is allowed here: "12.5%" is trimmed, the "%" removed, and
            ' CDec gives 12.5.
            .mudtSIIRE(0).mdecBUBIK = CDec(Replace(Trim(txtSI13.Text), "%", ""))
            .mudtSIIRE(0).mintSOUGAKU = CInt(Trim(txtSI14.Text))
            .mudtSIIRE(0).mintSIME1 = CInt(Trim(txtSI15.Text))
            .mudtSIIRE(0).mintSIME2 = CInt(Trim(txtSI16.Text))
            .mudtSIIRE(0).mintSIME3 = CInt(Trim(txtSI17.Text))
            .mudtSIIRE(0).mintSIME4 = CInt(Trim(txtSI18.Text))
            .mudtSIIRE(0).mintSIME5 = CInt(Trim(txtSI19.Text))
            .mudtSIIRE(0).mintSIME6 = CInt(Trim(txtSI20.Text))
            .mudtSIIRE(0).mintSAITO_TUKI = CInt(Trim(txtSI21.Text))
            .mudtSIIRE(0).mintSAITO_HI = CInt(Trim(txtSI22.Text))
            .mudtSIIRE(0).mintTAXKUBN = CInt(Trim(txtSI23.Text))
            .mudtSIIRE(0).mintTAXCOMP = CInt(Trim(txtSI24.Text))
            .mudtSIIRE(0).mstrFBANK = Trim(txtSI25.Text)
            .mudtSIIRE(0).mintFBANKCD = CInt(Trim(txtSI26.Text))
            .mudtSIIRE(0).mstrFSTEN = Trim(txtSI27.Text)
            .mudtSIIRE(0).mintFSTENCD = CInt(Trim(txtSI28.Text))
            .mudtSIIRE(0).mintKKUBN = CInt(Trim(txtSI29.Text))
            .mudtSIIRE(0).mlngFKOZA = CLng(Trim(txtSI30.Text))
            .mudtSIIRE(0).mstrFNAME = Trim(txtSI31.Text)
            .mudtSIIRE(0).mstrFNAMEKANA = Trim(txtSI32.Text)
            .mudtSIIRE(0).mintTESU1 = CInt(Trim(txtSI33.Text))
            .mudtSIIRE(0).mintTESU2 = CInt(Trim(txtSI34.Text))
            .mudtSIIRE(0).mintHAKUBN = CInt(Trim(txtSI35.Text))
            .mudtSIIRE(0).mintHAHOU = CInt(Trim(txtSI36.Text))
            .mudtSIIRE(0).mintEOSTESU1 = CInt(Trim(txtSI37.Text))
            .mudtSIIRE(0).mdecEOSTESU2 = CDec(Trim(txtSI38.Text))
            .mudtSIIRE(0).mintOHKBN = CInt(Trim(txtSI39.Text))
            .mudtSIIRE(0).mintWAREK = CInt(Trim(txtSI40.Text))
            .mudtSIIRE(0).mintJDOKUBN = CInt(Trim(txtSI41.Text))
            .mudtSIIRE(0).mintCYCLE1 = CInt(Trim(txtSI42.Text))
            .mudtSIIRE(0).mintCYCLE2 = CInt(Trim(txtSI43.Text))
            .mudtSIIRE(0).mintCYCLE3 = CInt(Trim(txtSI44.Text))
            .mudtSIIRE(0).mintCYCLE4 = CInt(Trim(txtSI45.Text))
            .mudtSIIRE(0).mintCYCLE5 = CInt(Trim(txtSI46.Text))
            .mudtSIIRE(0).mintCYCLE6 = CInt(Trim(txtSI47.Text))
            .mudtSIIRE(0).mintCYCLE7 = CInt(Trim(txtSI48.Text))
            .mudtSIIRE(0).mintNCYCLE1 = CInt(Trim(txtSI49.Text))
            .mudtSIIRE(0).mintNCYCLE2 = CInt(Trim(txtSI50.Text))
            .mudtSIIRE(0).mintNCYCLE3 = CInt(Trim(txtSI51.Text))
            .mudtSIIRE(0).mintNCYCLE4 = CInt(Trim(txtSI52.Text))
            .mudtSIIRE(0).mintNCYCLE5 = CInt(Trim(txtSI53.Text))
            .mudtSIIRE(0).mintNCYCLE6 = CInt(Trim(txtSI54.Text))
            .mudtSIIRE(0).mintNCYCLE7 = CInt(Trim(txtSI55.Text))
            .mudtSIIRE(0).mintHYUDENLINE = CInt(Trim(txtSI56.Text))
            ' Item 57 is read from txtCYOUAICD rather than a numbered txtSI box, and items 81 and
            ' 82 likewise come from txtSANCHICD and txtUbumonCD below.
            .mudtSIIRE(0).mintCYOUAI = CInt(Trim(txtCYOUAICD.Text))
            .mudtSIIRE(0).mintSITE1 = CInt(Trim(txtSI58.Text))
            .mudtSIIRE(0).mintSITE2 = CInt(Trim(txtSI59.Text))
            .mudtSIIRE(0).mintSITE3 = CInt(Trim(txtSI60.Text))
            .mudtSIIRE(0).mintSITE4 = CInt(Trim(txtSI61.Text))
            .mudtSIIRE(0).mintSITE5 = CInt(Trim(txtSI62.Text))
            .mudtSIIRE(0).mintSITE6 = CInt(Trim(txtSI63.Text))
            ' Slashes are removed before conversion, so a value typed as YYYY/MM/DD becomes the
            ' eight-digit integer YYYYMMDD, which fits within Integer range.
            .mudtSIIRE(0).mintNDATES = CInt(Replace(Trim(txtSI64.Text), "/", ""))
            .mudtSIIRE(0).mintNDATEE = CInt(Replace(Trim(txtSI65.Text), "/", ""))
            .mudtSIIRE(0).mintExComp = CInt(Trim(txtSI66.Text))
            .mudtSIIRE(0).mintEXHasu = CInt(Trim(txtSI67.Text))
            .mudtSIIRE(0).mlngKUMIAICD = CLng(Trim(txtSI73.Text))
            .mudtSIIRE(0).mintSEISANKUBN = CInt(Trim(txtSI74.Text))
            .mudtSIIRE(0).mintNOUKYOUCD_S = CInt(Trim(txtSI75.Text))
            .mudtSIIRE(0).mintNOUKYOUCD_E = CInt(Trim(txtSI76.Text))
            .mudtSIIRE(0).mintEINOUKUBN = CInt(Trim(txtSI77.Text))
            .mudtSIIRE(0).mdecTESURITU = CDec(Trim(txtSI78.Text))
            .mudtSIIRE(0).mintBUKAIHI = CInt(Trim(txtSI79.Text))
            .mudtSIIRE(0).mintLABELCD = CInt(Trim(txtSI80.Text))
            .mudtSIIRE(0).mintSANCHI = CInt(Trim(txtSANCHICD.Text))
            .mudtSIIRE(0).mintUBUMON = CInt(Trim(txtUbumonCD.Text))
            ' Besides the screen values, the terminal number and program id are written into the
            ' record before the change call.
            .mudtSIIRE(0).mintTNMTNO = gintIni端末
            .mudtSIIRE(0).mstrPGMID = gstrPGMID

            .fnc仕入先_変更()
        End With

        ' The value returned by fnc仕入先_変更 is not looked at; this function returns True whenever no
        ' conversion or call throws.
        Return True
    End Function


    ''' <summary>
    ''' Deletion needs only the row key, so record 0 is cleared first and then given just the
    ''' company and supplier code before the delete call.
    ''' </summary>
    Private Function fnc削除処理() As Boolean

        gobjTanto.mlngTANTO = glngIni担当者
        With gobjSiire
            ' This clear comes before the two key assignments, so the key values set below are not
            ' touched by it.
            Call .sub_Clear_All()

            .mudtSIIRE(0).mintKAISYA = gintIni会社
            .mudtSIIRE(0).mintCD = Me.mintSIIRE

            .fnc仕入先_削除()

        End With

        Return True
    End Function

    ''' <summary>
    ''' Opens the shared postal code form in mode 1 (new), passing the postal code and both address
    ''' lines, and after the modal dialog closes copies its two address strings back into txtSI7 and
    ''' txtSI8.
    ''' </summary>
    Private Sub Sub郵便番号新規()

        Dim frm郵便 As H1060MT.frmH1060MT
        frm郵便 = gobjFrm郵便

        frm郵便.intMODE = 1 '新規
        ' Hyphens are removed before conversion, so "123-4567" becomes 1234567; an empty or
        ' non-numeric postal code makes CInt throw before the dialog opens.
        frm郵便.intZip_CD = CInt(Replace(txtSI6.Text, "-", ""))
        frm郵便.strZip_Name_1 = txtSI7.Text
        frm郵便.strZip_Name_2 = txtSI8.Text
        frm郵便.ShowDialog()
        txtSI7.Text = frm郵便.strZip_Name_1
        txtSI8.Text = frm郵便.strZip_Name_2

        ' Only the local reference is cleared; gobjFrm郵便 still refers to the same form object,
        ' which is reused on the next call.
        frm郵便 = Nothing

    End Sub

End Class
