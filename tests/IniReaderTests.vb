Imports Gold_RemindBoard.workIni

Public Class IniReaderTests
    <Fact>
    Public Sub ChybějícíHodnotyDávajíVýchozí()
        Dim ini As New IniReader(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString(), "x.ini"))
        Assert.Equal("d", ini.ReadString("S", "K", "d"))
        Assert.Equal(0, ini.GetSectionNames().Count)
    End Sub
End Class
