Imports Gold_RemindBoard.workIni

Public Class IniReaderTests
    <Fact>
    Public Sub VýchozíHodnotyZápisAMazáníSekcí()
        Dim cesta As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString(), "x.ini")
        Dim ini As New IniReader(cesta)
        Assert.Equal("d", ini.ReadString("S", "K", "d"))
        ini.Write("B", "K", "1")
        ini.Write("A", "K", True)
        ini.Write("B", "L", 7)
        ini.Write("B", "K", "2")
        Assert.Equal({"B", "A"}, ini.GetSectionNames())
        Assert.Equal("2", ini.ReadString("B", "K", ""))
        Assert.Equal(7, ini.ReadInteger("B", "L", 0))
        Assert.Equal(5, ini.ReadInteger("B", "K2", 5))
        Assert.Equal(9L, ini.ReadLong("A", "K", 9))
        Assert.True(ini.ReadBoolean("A", "K", False))
        ini.DeleteSection("B")
        Assert.Equal("A", ini.GetSectionNames()(0))
        Assert.Equal("d", ini.ReadString("B", "L", "d"))
    End Sub
End Class
