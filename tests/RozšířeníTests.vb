Imports Gold_RemindBoard_2_GG

''' <summary>Rozšíření (001): nástěnka v oznamovací oblasti.</summary>
Public Class RozšířeníTests
    ''' <summary>Zavolá soukromou obsluhu události formuláře, jak ji volá WinForms.</summary>
    Private Shared Sub Obsluha(ByVal f As Form1, ByVal název As String)
        GetType(Form1).GetMethod(název, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Spustí rozšíření a nechá Timer1 (jinak za minutu) hned sestavit nástěnku.</summary>
    Private Shared Function Nástěnka() As Form1
        Dim f As New Form1()
        f.Show()
        f.Timer1.Interval = 10
        Pomoc.Čekej(400)
        Return f
    End Function

    Private Shared Function Upomínka(ByVal název As String, ByVal dny As Integer, Optional ByVal další As String = "") As String
        Return "[" & název & "]" & vbLf & "Date=" & Pomoc.Datum(dny) & vbLf & další
    End Function

    Private Shared Function Svátek(ByVal dny As Integer, ByVal typ As String, ByVal jméno As String) As String
        Return Today.AddDays(dny).ToString("MMdd") & "0000  " & typ & " " & jméno
    End Function

    <Fact>
    Public Sub NástěnkaUkážePětNejstaršíchSBarvouPriority()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", Upomínka("E", -1) & Upomínka("A", -9, "Priority=Vysoká" & vbLf) & Upomínka("C", -5) &
                    Upomínka("B", -7) & Upomínka("D", -3) & Upomínka("F", 0))
        Dim f As Form1 = Nástěnka()
        Assert.True(f.Visible)
        Assert.Equal({"A", "B", "C", "D", "E"}, {f.KryptonHeader1.Text, f.KryptonHeader2.Text, f.KryptonHeader3.Text, f.KryptonHeader4.Text, f.KryptonHeader5.Text})
        Assert.Equal(Color.FromArgb(223, 192, 255), f.KryptonHeader1.StateCommon.Back.Color1)
        Assert.Equal(Color.FromArgb(237, 237, 237), f.KryptonHeader2.StateCommon.Back.Color1)
        Assert.Equal(Color.Red, f.KryptonButton1.StateCommon.Content.ShortText.Color1)
        f.Close()
    End Sub

    <Fact>
    Public Sub NástěnkaBereJenNesplněnéDoDneška()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", Upomínka("Zítra", 1) & Upomínka("Hotová", -2, "Progress=100" & vbLf) &
                    Upomínka("Rozdělaná", -2, "Progress=080" & vbLf) & Upomínka("Dnes", 0))
        Dim f As Form1 = Nástěnka()
        Assert.Equal("Rozdělaná", f.KryptonHeader1.Text)
        Assert.Equal("Dnes", f.KryptonHeader2.Text)
        Assert.False(f.KryptonHeader3.Visible)
        Assert.NotEqual(Color.Red, f.KryptonButton1.StateCommon.Content.ShortText.Color1)
        f.Close()
    End Sub

    <Fact>
    Public Sub SvátkyOdDneškaSeSprávnýmZněním()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "dataS.ini", "[SN_v2]" & vbLf & "no0=" & Svátek(10, "S", "Eva") & vbLf & "no1=" & Svátek(0, "S", "Petr") & vbLf &
                    "no2=" & Svátek(2, "N", "Jana") & vbLf)
        Dim f As Form1 = Nástěnka()
        Assert.Equal("Petr", f.KryptonHeader7.Values.Heading)
        Assert.Equal("má dnes svátek", f.KryptonHeader7.Values.Description)
        Assert.Equal("narozeniny za 2 dny", f.KryptonHeader8.Values.Description)
        Assert.Equal("svátek za 10 dnů", f.KryptonHeader9.Values.Description)
        f.Close()
    End Sub

    <Fact>
    Public Sub SvátkyPřetečouPřesKonecRoku()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "dataS.ini", "[SN_v2]" & vbLf & "no0=" & Svátek(-1, "N", "Včera") & vbLf & "no1=" & Svátek(1, "S", "Zítra") & vbLf)
        Dim f As Form1 = Nástěnka()
        Assert.Equal("Zítra", f.KryptonHeader7.Values.Heading)
        Assert.Equal("Včera", f.KryptonHeader8.Values.Heading)
        Assert.Matches("^narozeniny za 36[45] dnů$", f.KryptonHeader8.Values.Description)
        ' 29. únor v roce, který ho nemá, připadne na 1. březen.
        Pomoc.Zapiš(data, "dataS.ini", "[SN_v2]" & vbLf & "no0=02290000  N Přestupný" & vbLf)
        Obsluha(f, "Timer1_Tick")
        Assert.Equal("Přestupný", f.KryptonHeader7.Values.Heading)
        Assert.Matches("^(narozeniny za \d+ dn|má dnes narozeniny)", f.KryptonHeader7.Values.Description)
        f.Close()
    End Sub

    <Fact>
    Public Sub OdloženíSkrýváNástěnkuAIkonaJiPřepíná()
        Pomoc.Připrav()
        Dim f As Form1 = Nástěnka()
        Obsluha(f, "cmi2Hodiny_Click")
        Assert.False(f.Visible)
        Assert.Equal(7200000, f.Timer1.Interval)
        Assert.True(f.Timer1.Enabled)
        Obsluha(f, "NotifyIcon1_Click")
        Assert.True(f.Visible)
        Obsluha(f, "NotifyIcon1_Click")
        Assert.False(f.Visible)
        Assert.Equal(1800000, f.Timer1.Interval)
        Obsluha(f, "cmiZítra_Click")
        Assert.Equal((1440 - Now.Hour * 60 - Now.Minute) * 60000, f.Timer1.Interval)
        f.Timer1.Interval = 10
        Pomoc.Čekej(300)
        Assert.True(f.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub NabídkaUpomínkySplníOdložíASmaže()
        Dim data As String = Pomoc.Připrav()
        Dim datum As Date = Today.AddDays(-3)
        Pomoc.Zapiš(data, "data.ini", Upomínka("A", -5) & Upomínka("B", -3, "PeriodD=3" & vbLf & "PeriodM=1" & vbLf) & Upomínka("C", -1))
        Dim ini As New workIni.IniReader(Path.Combine(data, "data.ini"))
        Dim f As Form1 = Nástěnka()
        Assert.Equal("Průběh nastaven na 100%- splněno", Pomoc.Zprávy(Sub() Obsluha(f, "KryptonContextMenuItem18_Click")))
        Assert.Equal("100", ini.ReadString("A", "Progress", ""))
        Pomoc.Čekej(800)
        Assert.Equal("B", f.KryptonHeader1.Text)
        Obsluha(f, "KryptonContextMenuItem8_Click")
        Assert.Equal(datum.AddDays(3).AddMonths(1), CDate(ini.ReadString("B", "Date", "")))
        Pomoc.Čekej(800)
        Assert.Equal("C", f.KryptonHeader1.Text)
        Obsluha(f, "KryptonContextMenuItem5_Click")
        Assert.DoesNotContain("C", ini.GetSectionNames())
        f.Close()
    End Sub

    <Fact>
    Public Sub OPeriodě_NulováPeriodaJeOdmítnuta()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", Upomínka("A", 0))
        Dim f As Form1 = Nástěnka()
        Assert.Equal("Nelze odložit o periodu (0D/0M)", Pomoc.Zprávy(Sub() Obsluha(f, "KryptonContextMenuItem8_Click")))
        Assert.Equal(Pomoc.Datum(0), New workIni.IniReader(Path.Combine(data, "data.ini")).ReadString("A", "Date", ""))
        f.Close()
    End Sub

    <Fact>
    Public Sub HlavníProgramChybíAUkončeníZavře()
        Pomoc.Připrav()
        Dim exe As String = Path.Combine(Pomoc.Program, "Gold! RemindBoard.exe")
        File.Move(exe, exe & ".x")
        Try
            Dim f As Form1 = Nástěnka()
            ' Položky nabídky hlavičky, jak je klepnutí vyvolá.
            Dim Položka = Function(p As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem) New Action(
                Sub() CType(p.GetType().GetField("ClickEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(p), EventHandler)(p, EventArgs.Empty))
            Assert.Equal("", Pomoc.Zprávy(Položka(f.cmiZítra)))
            Assert.False(f.Visible)
            f.Show()
            Assert.Equal("Nepodařilo se spustit hlavní program", Pomoc.Zprávy(Položka(f.cmiHlavní)))
            Assert.False(f.Visible)
            Assert.True(f.Timer1.Enabled)
            Obsluha(f, "cmiUkončit_Click")
            Assert.True(f.IsDisposed)
        Finally
            File.Move(exe & ".x", exe)
        End Try
    End Sub

    <Fact>
    Public Sub NačteníAZavřeníPoužijeNastavení()
        Dim data As String = Pomoc.Připrav("[GeneralGG]" & vbLf & "Opac=10" & vbLf & "OnTop=True" & vbLf)
        Directory.CreateDirectory(Path.Combine(data, "data.ini"))
        Dim f As Form1 = Nástěnka()
        Assert.False(f.KH1.Enabled)
        Assert.False(f.KH5.Enabled)
        Assert.Equal(0.2, f.Opacity, 2)
        Assert.True(f.TopMost)
        f.Close()
        Dim ini As New workIni.IniReader(Path.Combine(Pomoc.Program, "set.ini"))
        Assert.Equal(f.Location.X, ini.ReadInteger("GeneralGG", "LocX", -1))
        Assert.Equal(f.Size.Width, ini.ReadInteger("GeneralGG", "Wid", -1))
    End Sub
End Class
