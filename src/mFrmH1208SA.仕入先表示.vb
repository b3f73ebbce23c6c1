' Loads one supplier record into this form's text boxes, prepares the form for entering a new
' supplier, and selects all text in a clicked text box. sub仕入先内容表示 copies the first entry of
' gobjSiire.mudtSIIRE into the txtSI fields and then fills lblCYOUAINM, either with a fixed self
' label or with a name looked up through the same gobjSiire object. sub判定_Noget fills the fields
' from the defaults in mudt項目Data and switches the function keys to entry mode when the mode is
' フリー or 新規; in any other mode it reports the code as unregistered. Both methods read txtCD, so it
' must already hold the supplier code.
Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form
#Region "メニューボタン・入力変換(削除するな) "
#Region "Sub 仕入先 内容表示 "
    ''' <summary>
    ''' Fills every supplier text box from the record already held in gobjSiire, applying a fixed
    ''' number format per field, then resolves the display names for the 帳合, 産地 and 担当事業部 codes.
    ''' </summary>
    Private Sub sub仕入先内容表示()
        Dim mudtData As clsSIIRE.mclsSIIRE.Data() = gobjSiire.mudtSIIRE
        ' The index is fixed at 0, so only the first element of mudtSIIRE is ever shown; an empty
        ' array makes the first access throw.
        Dim int仕入参照変更 As Integer = 0
        txtNM.Text = mudtData(int仕入参照変更).mstrNM
        txtKANA.Text = mudtData(int仕入参照変更).mstrKANA
        txtSI5.Text = mudtData(int仕入参照変更).mstrDAIHY
        txtSI6.Text = mudtData(int仕入参照変更).mstrZIPCD
        txtSI7.Text = mudtData(int仕入参照変更).mstrADDR1
        txtSI8.Text = mudtData(int仕入参照変更).mstrADDR2
        txtSI9.Text = mudtData(int仕入参照変更).mstrTEL
        txtSI10.Text = mudtData(int仕入参照変更).mstrFAX
        txtSI11.Text = mudtData(int仕入参照変更).mstrMAIL
        ' "00" pads to two digits, so a value of 3 shows as "03".
        txtSI12.Text = Format(mudtData(int仕入参照変更).mintCHIKU, "00")
        ' The trailing 0 forces two decimals here, so 5.5 shows as "5.50" and 0 shows as "0.00".
        txtSI13.Text = Format(mudtData(int仕入参照変更).mdecBUBIK, "#0.#0")
        txtSI14.Text = Format(mudtData(int仕入参照変更).mintSOUGAKU, "0")
        txtSI15.Text = Format(mudtData(int仕入参照変更).mintSIME1, "00")
        txtSI16.Text = Format(mudtData(int仕入参照変更).mintSIME2, "00")
        txtSI17.Text = Format(mudtData(int仕入参照変更).mintSIME3, "00")
        txtSI18.Text = Format(mudtData(int仕入参照変更).mintSIME4, "00")
        txtSI19.Text = Format(mudtData(int仕入参照変更).mintSIME5, "00")
        txtSI20.Text = Format(mudtData(int仕入参照変更).mintSIME6, "00")
        txtSI21.Text = Format(mudtData(int仕入参照変更).mintSAITO_TUKI, "00")
        txtSI22.Text = Format(mudtData(int仕入参照変更).mintSAITO_HI, "00")
        txtSI23.Text = Format(mudtData(int仕入参照変更).mintTAXKUBN, "0")
        txtSI24.Text = Format(mudtData(int仕入参照変更).mintTAXCOMP, "0")
        txtSI25.Text = mudtData(int仕入参照変更).mstrFBANK
        ' Bank and branch codes are zero-padded to five digits, so 123 shows as "00123".
        txtSI26.Text = Format(mudtData(int仕入参照変更).mintFBANKCD, "00000")
        txtSI27.Text = mudtData(int仕入参照変更).mstrFSTEN
        txtSI28.Text = Format(mudtData(int仕入参照変更).mintFSTENCD, "00000")
        txtSI29.Text = Format(mudtData(int仕入参照変更).mintKKUBN, "0")
        ' The account number is padded to ten digits, so 4567 shows as "0000004567".
        txtSI30.Text = Format(mudtData(int仕入参照変更).mlngFKOZA, "0000000000")
        txtSI31.Text = mudtData(int仕入参照変更).mstrFNAME
        txtSI32.Text = mudtData(int仕入参照変更).mstrFNAMEKANA
        ' The fee is shown with thousands separators, so 1234 becomes "1,234".
        txtSI33.Text = Format(mudtData(int仕入参照変更).mintTESU1, "###,##0")
        txtSI34.Text = Format(mudtData(int仕入参照変更).mintTESU2, "###,##0")
        txtSI35.Text = Format(mudtData(int仕入参照変更).mintHAKUBN, "0")
        txtSI36.Text = Format(mudtData(int仕入参照変更).mintHAHOU, "0")
        txtSI37.Text = Format(mudtData(int仕入参照変更).mintEOSTESU1, "##,###,##0")
        txtSI38.Text = Format(mudtData(int仕入参照変更).mdecEOSTESU2, "#,##0.#0")
        txtSI39.Text = Format(mudtData(int仕入参照変更).mintOHKBN, "00")
        txtSI40.Text = Format(mudtData(int仕入参照変更).mintWAREK, "0")
        txtSI41.Text = Format(mudtData(int仕入参照変更).mintJDOKUBN, "0")
        txtSI42.Text = Format(mudtData(int仕入参照変更).mintCYCLE1, "0")
        txtSI43.Text = Format(mudtData(int仕入参照変更).mintCYCLE2, "0")
        txtSI44.Text = Format(mudtData(int仕入参照変更).mintCYCLE3, "0")
        txtSI45.Text = Format(mudtData(int仕入参照変更).mintCYCLE4, "0")
        txtSI46.Text = Format(mudtData(int仕入参照変更).mintCYCLE5, "0")
        txtSI47.Text = Format(mudtData(int仕入参照変更).mintCYCLE6, "0")
        txtSI48.Text = Format(mudtData(int仕入参照変更).mintCYCLE7, "0")
        txtSI49.Text = Format(mudtData(int仕入参照変更).mintNCYCLE1, "0")
        txtSI50.Text = Format(mudtData(int仕入参照変更).mintNCYCLE2, "0")
        txtSI51.Text = Format(mudtData(int仕入参照変更).mintNCYCLE3, "0")
        txtSI52.Text = Format(mudtData(int仕入参照変更).mintNCYCLE4, "0")
        txtSI53.Text = Format(mudtData(int仕入参照変更).mintNCYCLE5, "0")
        txtSI54.Text = Format(mudtData(int仕入参照変更).mintNCYCLE6, "0")
        txtSI55.Text = Format(mudtData(int仕入参照変更).mintNCYCLE7, "0")
        ' Padded to three digits, so 7 shows as "007".
        txtSI56.Text = Format(mudtData(int仕入参照変更).mintHYUDENLINE, "000")

        txtCYOUAICD.Text = Format(mudtData(int仕入参照変更).mintCYOUAI, "0")

        ' When the 帳合 code equals the code typed in txtCD the record points at itself, so no
        ' lookup is made; CInt throws if txtCD is empty or not numeric.
        If mudtData(int仕入参照変更).mintCYOUAI = CInt(txtCD.Text) Then
            lblCYOUAINM.Text = " 自仕入先　"
        Else
            ' The lookup reuses the shared gobjSiire, so its company and code keys are overwritten
            ' with the 帳合 code and no longer refer to the supplier being shown.
            gobjSiire.mintKAISYA = gintIni会社
            gobjSiire.mintCD = mudtData(int仕入参照変更).mintCYOUAI
            ' If the check fails the label is not touched and keeps whatever text it held before.
            If (gobjSiire.fncSIIRE_Check = True) Then
                lblCYOUAINM.Text = gobjSiire.mstrSIIRE_Name
            End If
        End If

        txtSI58.Text = Format(mudtData(int仕入参照変更).mintSITE1, "0")
        txtSI59.Text = Format(mudtData(int仕入参照変更).mintSITE2, "0")
        txtSI60.Text = Format(mudtData(int仕入参照変更).mintSITE3, "0")
        txtSI61.Text = Format(mudtData(int仕入参照変更).mintSITE4, "0")
        txtSI62.Text = Format(mudtData(int仕入参照変更).mintSITE5, "0")
        txtSI63.Text = Format(mudtData(int仕入参照変更).mintSITE6, "0")
        ' The eight-digit number is split with slashes, so 12345678 shows as "1234/56/78".
        txtSI64.Text = Format(mudtData(int仕入参照変更).mintNDATES, "0000/00/00")
        txtSI65.Text = Format(mudtData(int仕入参照変更).mintNDATEE, "0000/00/00")
        txtSI66.Text = Format(mudtData(int仕入参照変更).mintExComp, "0")
        txtSI67.Text = Format(mudtData(int仕入参照変更).mintEXHasu, "0")
        txtSI73.Text = Format(mudtData(int仕入参照変更).mlngKUMIAICD, "0")
        txtSI74.Text = Format(mudtData(int仕入参照変更).mintSEISANKUBN, "0")
        txtSI75.Text = Format(mudtData(int仕入参照変更).mintNOUKYOUCD_S, "0")
        txtSI76.Text = Format(mudtData(int仕入参照変更).mintNOUKYOUCD_E, "0")
        txtSI77.Text = Format(mudtData(int仕入参照変更).mintEINOUKUBN, "0")
        txtSI78.Text = Format(mudtData(int仕入参照変更).mdecTESURITU, "0.00")
        txtSI79.Text = Format(mudtData(int仕入参照変更).mintBUKAIHI, "0")
        txtSI80.Text = Format(mudtData(int仕入参照変更).mintLABELCD, "0")

        txtSANCHICD.Text = Format(mudtData(int仕入参照変更).mintSANCHI, "0")
        ' Runs after txtSANCHICD is set, since the name lookup works from the code just written.
        SubSanchi_NM_Get()

        '担当事業部のラベルへコード設定
        txtUbumonCD.Text = Format(mudtData(int仕入参照変更).mintUBUMON, "0")
        ' Must run after txtUbumonCD is set, in the same way as the 産地 lookup above.
        SubUBumon_NM_Get()
    End Sub
#End Region

#Region "Sub 判定_Noget 仕入先の情報を変数に格納"
    ''' <summary>
    ''' Decides from the current mode whether the typed supplier code may start a new entry;
    ''' intSIIRE is the code being checked and is kept in mintSIIRE only when entry starts.
    ''' </summary>
    Private Sub sub判定_Noget(ByVal intSIIRE As Integer)

        ' フリー is folded into 新規 below, so after this branch the form is always in new-entry mode.
        If mint処理区分 = フリー Or mint処理区分 = 新規 Then
            lbl2CD.Text = ""
            mint処理区分 = 新規
            Tab仕入.Enabled = True

            ' The mudt項目Data index equals the txtSI number it fills, so element 33 feeds txtSI33;
            ' CInt throws if a default string is empty or not numeric.
            txtSI33.Text = Format(CInt(mudt項目Data(33).mstrNewSet), "0")
            txtSI34.Text = Format(CInt(mudt項目Data(34).mstrNewSet), "0")
            txtSI14.Text = Format(CInt(mudt項目Data(14).mstrNewSet), "0")
            txtSI23.Text = Format(CInt(mudt項目Data(23).mstrNewSet), "0")
            txtSI24.Text = Format(CInt(mudt項目Data(24).mstrNewSet), "0")
            txtSI21.Text = Format(CInt(mudt項目Data(21).mstrNewSet), "0")
            txtSI22.Text = Format(CInt(mudt項目Data(22).mstrNewSet), "0")
            txtSI35.Text = Format(CInt(mudt項目Data(35).mstrNewSet), "0")
            txtSI36.Text = Format(CInt(mudt項目Data(36).mstrNewSet), "0")
            txtSI39.Text = Format(CInt(mudt項目Data(39).mstrNewSet), "0")
            txtSI40.Text = Format(CInt(mudt項目Data(40).mstrNewSet), "0")
            txtSI41.Text = Format(CInt(mudt項目Data(41).mstrNewSet), "0")
            ' Because of CInt and the "0" format, a decimal default is rounded to a whole number,
            ' unlike the "#0.#0" format used when a record is displayed.
            txtSI13.Text = Format(CInt(mudt項目Data(13).mstrNewSet), "0")

            txtSI37.Text = Format(CInt(mudt項目Data(37).mstrNewSet), "0")
            txtSI38.Text = Format(CInt(mudt項目Data(38).mstrNewSet), "0")
            txtSI56.Text = Format(CInt(mudt項目Data(56).mstrNewSet), "0")

            txtSI15.Text = Format(CInt(mudt項目Data(15).mstrNewSet), "0")
            txtSI16.Text = Format(CInt(mudt項目Data(16).mstrNewSet), "0")
            txtSI17.Text = Format(CInt(mudt項目Data(17).mstrNewSet), "0")
            txtSI18.Text = Format(CInt(mudt項目Data(18).mstrNewSet), "0")
            txtSI19.Text = Format(CInt(mudt項目Data(19).mstrNewSet), "0")
            txtSI20.Text = Format(CInt(mudt項目Data(20).mstrNewSet), "0")

            txtSI42.Text = Format(CInt(mudt項目Data(42).mstrNewSet), "0")
            txtSI43.Text = Format(CInt(mudt項目Data(43).mstrNewSet), "0")
            txtSI44.Text = Format(CInt(mudt項目Data(44).mstrNewSet), "0")
            txtSI45.Text = Format(CInt(mudt項目Data(45).mstrNewSet), "0")
            txtSI46.Text = Format(CInt(mudt項目Data(46).mstrNewSet), "0")
            txtSI47.Text = Format(CInt(mudt項目Data(47).mstrNewSet), "0")
            txtSI48.Text = Format(CInt(mudt項目Data(48).mstrNewSet), "0")

            txtSI49.Text = Format(CInt(mudt項目Data(49).mstrNewSet), "0")
            txtSI50.Text = Format(CInt(mudt項目Data(50).mstrNewSet), "0")
            txtSI51.Text = Format(CInt(mudt項目Data(51).mstrNewSet), "0")
            txtSI52.Text = Format(CInt(mudt項目Data(52).mstrNewSet), "0")
            txtSI53.Text = Format(CInt(mudt項目Data(53).mstrNewSet), "0")
            txtSI54.Text = Format(CInt(mudt項目Data(54).mstrNewSet), "0")
            txtSI55.Text = Format(CInt(mudt項目Data(55).mstrNewSet), "0")

            '帳合の代入
            txtCYOUAICD.Text = txtCD.Text

            ' The new supplier starts as its own 帳合, so the self label is set directly without a
            ' lookup.
            lblCYOUAINM.Text = " 自仕入先　"


            txtSI58.Text = Format(CInt(mudt項目Data(58).mstrNewSet), "0")
            txtSI59.Text = Format(CInt(mudt項目Data(59).mstrNewSet), "0")
            txtSI60.Text = Format(CInt(mudt項目Data(60).mstrNewSet), "0")
            txtSI61.Text = Format(CInt(mudt項目Data(61).mstrNewSet), "0")
            txtSI62.Text = Format(CInt(mudt項目Data(62).mstrNewSet), "0")
            txtSI63.Text = Format(CInt(mudt項目Data(63).mstrNewSet), "0")
            ' The date defaults use "0" here, not the "0000/00/00" pattern used when a record is
            ' displayed.
            txtSI64.Text = Format(CInt(mudt項目Data(64).mstrNewSet), "0")
            txtSI65.Text = Format(CInt(mudt項目Data(65).mstrNewSet), "0")

            txtSI66.Text = Format(CInt(mudt項目Data(66).mstrNewSet), "0")
            txtSI67.Text = Format(CInt(mudt項目Data(67).mstrNewSet), "0")

            txtSI73.Text = Format(CInt(mudt項目Data(73).mstrNewSet), "0")
            txtSI74.Text = Format(CInt(mudt項目Data(74).mstrNewSet), "0")
            txtSI75.Text = Format(CInt(mudt項目Data(75).mstrNewSet), "0")
            txtSI76.Text = Format(CInt(mudt項目Data(76).mstrNewSet), "0")
            txtSI77.Text = Format(CInt(mudt項目Data(77).mstrNewSet), "0")
            ' CInt rounds before formatting, so a default of "2.5" becomes 2 and shows as "2.00";
            ' the two decimals are always zero.
            txtSI78.Text = Format(CInt(mudt項目Data(78).mstrNewSet), "0.00")
            txtSI79.Text = Format(CInt(mudt項目Data(79).mstrNewSet), "0")
            txtSI80.Text = Format(CInt(mudt項目Data(80).mstrNewSet), "0")

            ' The 産地 and 担当事業部 defaults sit past the txtSI range, at elements 81 and 82.
            txtSANCHICD.Text = Format(CInt(mudt項目Data(81).mstrNewSet), "0")
            txtUbumonCD.Text = Format(CInt(mudt項目Data(82).mstrNewSet), "0")


            ' The Fkey flags must be set before subFkey_Function applies them. Only F中止 and F実行
            ' stay enabled during entry.
            Call sub処理区分画面設定()
            Fkey(F中止) = True
            Fkey(F実行) = True

            Fkey(F終了) = False
            Fkey(Fフリー) = False
            Fkey(F新規) = False
            Fkey(F変更) = False
            Fkey(F削除) = False
            Fkey(F出力) = False
            Fkey(F検索) = False
            Fkey(F担当) = False
            Fkey(F設定) = False
            ' Clears any error left by an earlier call that took the unregistered branch.
            mblnERR_On = False
            ' Locks the code box so the code being registered cannot change mid-entry.
            txtCD.Enabled = False


            Call subFkey_Function()

            txtCD.Focus()
            CntFP.mcntFPstrMsg = ""
            CntFP.cntsubFP_Disp(5)

            ' Stored last, and only on this branch, so mintSIIRE keeps its old value when the code
            ' is rejected.
            mintSIIRE = intSIIRE
        Else

            ' In any mode other than フリー or 新規 the code is treated as unregistered and the fields
            ' are left as they are.
            lbl2CD.Text = intSIIRE & " は未登録です。"

            MsgBox("仕入先は未登録です。", MsgBoxStyle.OkOnly, "注意")
            ' The flag set here stays on until a later call reaches the entry branch and clears
            ' it.
            mblnERR_On = True
            txtCD.Text = ""
            txtCD.Focus()
        End If
    End Sub
#End Region

#Region "TextBox・・・マウスクリック時に全選択 "
    ''' <summary>
    ''' There is no Handles clause, so this runs only for text boxes it is attached to at run time;
    ''' CType throws if the sender is not a TextBox.
    ''' </summary>
    Private Sub subTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        CType(sender, TextBox).SelectAll()
    End Sub
#End Region
#End Region
End Class
