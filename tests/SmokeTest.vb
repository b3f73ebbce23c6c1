Public Class SmokeTest
    <Fact>
    Public Sub Shift_JIS_Is_There()
        Assert.Equal(2, System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount("あ"))
    End Sub
End Class
