Imports Gold_RemindBoard

Public Class HlavníProgramTests
    <Fact>
    Public Sub StartUkážeNástěnku()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", "[Zítra]" & vbLf & "Date=" & Pomoc.Datum(1) & vbLf & "Priority=Vysoká" & vbLf & "[Včera]" & vbLf & "Date=" & Pomoc.Datum(-1) & vbLf)
        Dim f As New Form1()
        f.Show()
        Pomoc.Čekej(2000)
        Assert.Equal("Včera", f.RbNázev01.Text)
        Assert.Equal("Zítra", f.RbNázev02.Text)
        Assert.Equal("Zbývá 1 den", f.RbZbývá02.Text)
        Assert.False(f.RbPanel03.Visible)
        f.Close()
    End Sub
End Class
