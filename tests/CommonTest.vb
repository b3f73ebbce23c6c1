Imports System.Linq
''' <summary>
''' 起動（設定・データベース・ヘッダー）と終了時の設定の書き戻し。
''' </summary>
<Collection("UI")>
Public Class CommonTest

    ''' <summary>
    ''' The settings file that closing with F1 is expected to rewrite; the test reads it back as
    ''' text after the form is gone.
    ''' </summary>
    Private Shared ReadOnly mstrIni As String = IO.Path.Combine(Application.StartupPath, "INI", "H1208SA_初期設定.xml")

    <Fact>
    Public Sub Starts_Signed_In_And_F1_Writes_The_Settings_Back()
        Dim f = Ui.Open()
        Dim hp As Object = Ui.Ctl(f, "CntHP")
        ' Skip(3) passes over the first three header entries, so only the store, terminal and
        ' staff label-value pairs and the staff name are compared.
        Assert.Equal({"店舗番号:", "1", "端末番号:", "1", "担当者:", "1", "山田 太郎"}, CType(hp.mcntHP_NAME, String()).Skip(3).ToArray())
        ' gintSTART_Date is held as a yyyymmdd integer, so integer division by 10000 drops month
        ' and day and leaves the year.
        Assert.Equal(Today.Year, gintSTART_Date \ 10000)
        gstrIniCSV_WRITE_PATHLast = "/tmp/last.csv"
        Ui.Key(f, Keys.F1)
        Assert.True(f.IsDisposed Or Not f.Visible)
        Dim strXml As String = IO.File.ReadAllText(mstrIni)
        Assert.Contains("<XmlCSV_WRITE_PATHLast>/tmp/last.csv</XmlCSV_WRITE_PATHLast>", strXml)
        ' The staff number is written zero-padded to five digits, so 1 is stored as 00001.
        Assert.Contains("<Xml担当者>00001</Xml担当者>", strXml)
    End Sub

End Class
