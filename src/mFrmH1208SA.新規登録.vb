
' Builds one new record from the form's text boxes and registers it through the shared object
' gobjSiire, returning that registration's Boolean result. The routine first clears the shared
' object, then sets the logged-in staff, the company and the code held in mintSIIRE, and fills
' element 0 of mudtSIIRE field by field. Each field is copied only when its mbln有効 flag (indexes 3
' to 82, skipping 68 to 72) is True, so the enabled flags must be set before this runs. The
' terminal and program ID are stamped last, and then fnc仕入先_新規 is called.
Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

#Region " 固有の宣言 "

#End Region

#Region " 定数 "
    '---< 共通ボタン >---
#End Region

#Region " 新規登録処理 "
    '/*-------------------------------------------------------------------------------*/
    '   機能： 新規時の実行処理
    ' 
    '   戻値： True：OK   False：NG
    '/*-------------------------------------------------------------------------------*/
    Private Function fnc新規登録処理() As Boolean

        ' Clearing first means that any field whose flag is off keeps the value left by this clear
        ' rather than one from an earlier record.
        gobjSiire.sub_Clear_All()

        ' The staff value is set on the shared object itself, not on the record in element 0.
        gobjSiire.mlngTANTO = glngIni担当者

        With gobjSiire.mudtSIIRE(0)

            .mintKAISYA = gintIni会社
            ' The code comes from the form field mintSIIRE, not from a text box, so it must
            ' already hold the new record's code.
            .mintCD = mintSIIRE
            ' Text fields are trimmed and stored as they are, so an empty box stores an empty
            ' string.
            If mbln有効(3) Then .mstrNM = Trim(txtNM.Text)
            If mbln有効(4) Then .mstrKANA = Trim(txtKANA.Text)
            If mbln有効(5) Then .mstrDAIHY = Trim(txtSI5.Text)
            If mbln有効(6) Then .mstrZIPCD = Trim(txtSI6.Text)
            If mbln有効(7) Then .mstrADDR1 = Trim(txtSI7.Text)
            If mbln有効(8) Then .mstrADDR2 = Trim(txtSI8.Text)
            If mbln有効(9) Then .mstrTEL = Trim(txtSI9.Text)
            If mbln有効(10) Then .mstrFAX = Trim(txtSI10.Text)
            If mbln有効(11) Then .mstrMAIL = Trim(txtSI11.Text)
            ' CInt on an empty or non-numeric box throws, and nothing here catches it, so the
            ' registration call below is never reached in that case.
            If mbln有効(12) Then .mintCHIKU = CInt(Trim(txtSI12.Text))
            ' A trailing percent sign is stripped before conversion, so "12.5%" becomes 12.5.
            If mbln有効(13) Then .mdecBUBIK = CDec(Replace(Trim(txtSI13.Text), "%", ""))
            If mbln有効(14) Then .mintSOUGAKU = CInt(Trim(txtSI14.Text))
            If mbln有効(15) Then .mintSIME1 = CInt(Trim(txtSI15.Text))
            If mbln有効(16) Then .mintSIME2 = CInt(Trim(txtSI16.Text))
            If mbln有効(17) Then .mintSIME3 = CInt(Trim(txtSI17.Text))
            If mbln有効(18) Then .mintSIME4 = CInt(Trim(txtSI18.Text))
            If mbln有効(19) Then .mintSIME5 = CInt(Trim(txtSI19.Text))
            If mbln有効(20) Then .mintSIME6 = CInt(Trim(txtSI20.Text))
            If mbln有効(21) Then .mintSAITO_TUKI = CInt(Trim(txtSI21.Text))
            If mbln有効(22) Then .mintSAITO_HI = CInt(Trim(txtSI22.Text))
            If mbln有効(23) Then .mintTAXKUBN = CInt(Trim(txtSI23.Text))
            If mbln有効(24) Then .mintTAXCOMP = CInt(Trim(txtSI24.Text))
            If mbln有効(25) Then .mstrFBANK = Trim(txtSI25.Text)
            If mbln有効(26) Then .mintFBANKCD = CInt(Trim(txtSI26.Text))
            If mbln有効(27) Then .mstrFSTEN = Trim(txtSI27.Text)
            If mbln有効(28) Then .mintFSTENCD = CInt(Trim(txtSI28.Text))
            If mbln有効(29) Then .mintKKUBN = CInt(Trim(txtSI29.Text))
            If mbln有効(30) Then
                ' This is the only numeric field with an empty-text guard: an empty box becomes 0
                ' instead of making CLng throw.
                If txtSI30.Text = "" Then
                    .mlngFKOZA = 0
                Else
                    .mlngFKOZA = CLng(txtSI30.Text.Trim)
                End If
            End If

            If mbln有効(31) Then .mstrFNAME = Trim(txtSI31.Text)
            If mbln有効(32) Then .mstrFNAMEKANA = Trim(txtSI32.Text)
            If mbln有効(33) Then .mintTESU1 = CInt(Trim(txtSI33.Text))
            If mbln有効(34) Then .mintTESU2 = CInt(Trim(txtSI34.Text))
            If mbln有効(35) Then .mintHAKUBN = CInt(Trim(txtSI35.Text))
            If mbln有効(36) Then .mintHAHOU = CInt(Trim(txtSI36.Text))
            If mbln有効(37) Then .mintEOSTESU1 = CInt(Trim(txtSI37.Text))
            If mbln有効(38) Then .mdecEOSTESU2 = CDec(Trim(txtSI38.Text))
            If mbln有効(39) Then .mintOHKBN = CInt(Trim(txtSI39.Text))
            If mbln有効(40) Then .mintWAREK = CInt(Trim(txtSI40.Text))
            If mbln有効(41) Then .mintJDOKUBN = CInt(Trim(txtSI41.Text))
            If mbln有効(42) Then .mintCYCLE1 = CInt(Trim(txtSI42.Text))
            If mbln有効(43) Then .mintCYCLE2 = CInt(Trim(txtSI43.Text))
            If mbln有効(44) Then .mintCYCLE3 = CInt(Trim(txtSI44.Text))
            If mbln有効(45) Then .mintCYCLE4 = CInt(Trim(txtSI45.Text))
            If mbln有効(46) Then .mintCYCLE5 = CInt(Trim(txtSI46.Text))
            If mbln有効(47) Then .mintCYCLE6 = CInt(Trim(txtSI47.Text))
            If mbln有効(48) Then .mintCYCLE7 = CInt(Trim(txtSI48.Text))
            If mbln有効(49) Then .mintNCYCLE1 = CInt(Trim(txtSI49.Text))
            If mbln有効(50) Then .mintNCYCLE2 = CInt(Trim(txtSI50.Text))
            If mbln有効(51) Then .mintNCYCLE3 = CInt(Trim(txtSI51.Text))
            If mbln有効(52) Then .mintNCYCLE4 = CInt(Trim(txtSI52.Text))
            If mbln有効(53) Then .mintNCYCLE5 = CInt(Trim(txtSI53.Text))
            If mbln有効(54) Then .mintNCYCLE6 = CInt(Trim(txtSI54.Text))
            If mbln有効(55) Then .mintNCYCLE7 = CInt(Trim(txtSI55.Text))
            If mbln有効(56) Then .mintHYUDENLINE = CInt(Trim(txtSI56.Text))
            ' Unlike its neighbours, this value is read from txtCYOUAICD rather than from a
            ' numbered txtSI box.
            If mbln有効(57) Then .mintCYOUAI = CInt(Trim(txtCYOUAICD.Text))
            If mbln有効(58) Then .mintSITE1 = CInt(Trim(txtSI58.Text))
            If mbln有効(59) Then .mintSITE2 = CInt(Trim(txtSI59.Text))
            If mbln有効(60) Then .mintSITE3 = CInt(Trim(txtSI60.Text))
            If mbln有効(61) Then .mintSITE4 = CInt(Trim(txtSI61.Text))
            If mbln有効(62) Then .mintSITE5 = CInt(Trim(txtSI62.Text))
            If mbln有効(63) Then .mintSITE6 = CInt(Trim(txtSI63.Text))
            ' Slashes are removed before conversion, so text such as "12/34" is stored as the
            ' integer 1234.
            If mbln有効(64) Then .mintNDATES = CInt(Replace(Trim(txtSI64.Text), "/", ""))
            If mbln有効(65) Then .mintNDATEE = CInt(Replace(Trim(txtSI65.Text), "/", ""))
            If mbln有効(66) Then .mintExComp = CInt(Trim(txtSI66.Text))
            If mbln有効(67) Then .mintEXHasu = CInt(Trim(txtSI67.Text))
            ' This value is read with CLng, so it may exceed the Integer range that CInt allows.
            If mbln有効(73) Then .mlngKUMIAICD = CLng(Trim(txtSI73.Text))
            If mbln有効(74) Then .mintSEISANKUBN = CInt(Trim(txtSI74.Text))
            If mbln有効(75) Then .mintNOUKYOUCD_S = CInt(Trim(txtSI75.Text))
            If mbln有効(76) Then .mintNOUKYOUCD_E = CInt(Trim(txtSI76.Text))
            If mbln有効(77) Then .mintEINOUKUBN = CInt(Trim(txtSI77.Text))
            If mbln有効(78) Then .mdecTESURITU = CDec(Trim(txtSI78.Text))
            If mbln有効(79) Then .mintBUKAIHI = CInt(Trim(txtSI79.Text))
            If mbln有効(80) Then .mintLABELCD = CInt(Trim(txtSI80.Text))
            ' This value is read from txtSANCHICD rather than from a numbered txtSI box.
            If mbln有効(81) Then .mintSANCHI = CInt(Trim(txtSANCHICD.Text))
            If mbln有効(82) Then
                .mintUBUMON = CInt(Trim(txtUbumonCD.Text))
            End If

            ' Terminal and program ID are always written, whatever the flags say.
            .mintTNMTNO = gintIni端末
            .mstrPGMID = gstrPGMID

            ' The Boolean returned by fnc仕入先_新規 becomes this function's own return value.
            fnc新規登録処理 = gobjSiire.fnc仕入先_新規

        End With
    End Function
#End Region


End Class
