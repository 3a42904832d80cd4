Imports Gold_RemindBoard_2_GG

Public Class RozšířeníTests
    ''' <summary>Zavolá soukromou obsluhu události formuláře, jak ji volá WinForms.</summary>
    Private Shared Sub Obsluha(ByVal f As Form1, ByVal název As String)
        GetType(Form1).GetMethod(název, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub OPeriodě_NulováPeriodaJeOdmítnuta()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", "[A]" & vbLf & "Date=" & Pomoc.Datum(0) & vbLf)
        Dim f As New Form1()
        f.Show()
        f.Timer1.Interval = 10
        Pomoc.Čekej(500)
        Assert.Equal("A", f.KryptonHeader1.Values.Heading)
        Assert.Equal("Nelze odložit o periodu (0D/0M)", Pomoc.Zprávy(Sub() Obsluha(f, "KryptonContextMenuItem8_Click")))
        Assert.Equal(Pomoc.Datum(0), New Gold_RemindBoard_2_GG.workIni.IniReader(Path.Combine(data, "data.ini")).ReadString("A", "Date", ""))
        f.Close()
    End Sub
End Class
