Imports Gold_RemindBoard

''' <summary>Hlavní program (002): start, nástěnka, svátky a karty.</summary>
Public Class HlavníProgramTests
    Private Shared Function Spusť() As Form1
        Dim f As New Form1()
        f.Show()
        Pomoc.Čekej(1500)
        Return f
    End Function

    Private Shared Function Upomínka(ByVal název As String, ByVal dny As Integer, Optional ByVal další As String = "") As String
        Return "[" & název & "]" & vbLf & "Date=" & Pomoc.Datum(dny) & vbLf & další
    End Function

    Private Shared Function Svátek(ByVal i As Integer, ByVal dny As Integer, ByVal typ As String) As String
        Return "no" & i & "=" & Today.AddDays(dny).ToString("MMdd") & "0000  " & typ & " Jméno" & dny & vbLf
    End Function

    <Fact>
    Public Sub StartPoužijeUloženéOknoAZavřeníHoUloží()
        Pomoc.Připrav("[General]" & vbLf & "LocX=200" & vbLf & "LocY=120" & vbLf & "SizX=900" & vbLf & "SizY=500" & vbLf & "Opac=90" & vbLf)
        Dim f As Form1 = Spusť()
        Assert.Equal(New Point(200, 120), f.Location)
        Assert.Equal(New Size(900, 500), f.Size)
        Assert.Equal(0.9, f.Opacity, 2)
        Assert.Equal(0, f.XtraTabControl1.SelectedTabPageIndex)
        f.Location = New Point(210, 130)
        f.Close()
        Dim ini As New workIni.IniReader(Path.Combine(Pomoc.Program, "set.ini"))
        Assert.Equal({210, 130, 900, 500}, {ini.ReadInteger("General", "LocX", 0), ini.ReadInteger("General", "LocY", 0), ini.ReadInteger("General", "SizX", 0), ini.ReadInteger("General", "SizY", 0)})
    End Sub

    <Fact>
    Public Sub NástěnkaUkážeDlaždiceAPřestavíSePoNávratuNaKartu()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", Upomínka("Zítra", 1, "Priority=Vysoká" & vbLf) & Upomínka("Včera", -1))
        Dim f As Form1 = Spusť()
        Assert.Equal({"Včera", "Zítra"}, {f.RbNázev01.Text, f.RbNázev02.Text})
        Assert.Equal({"Před 1 dnem", "Zbývá 1 den"}, {f.RbZbývá01.Text, f.RbZbývá02.Text})
        Assert.Equal(Color.FromArgb(233, 192, 255), f.RbPanel02.StateCommon.Back.Color1)
        Assert.Equal(2, f.RbImage02.Images.Count)
        Assert.False(f.RbPanel03.Visible)
        File.AppendAllText(Path.Combine(data, "data.ini"), Upomínka("Dnes", 0))
        f.XtraTabControl1.SelectedTabPageIndex = 1
        f.XtraTabControl1.SelectedTabPageIndex = 0
        Pomoc.Čekej(300)
        Assert.Equal({"Včera", "Dnes", "Dnešní plán", "Zítra"}, {f.RbNázev01.Text, f.RbNázev02.Text, f.RbZbývá02.Text, f.RbNázev03.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub SvátkyOdDneškaPřesKonecRokuAŽádné()
        Dim data As String = Pomoc.Připrav()
        Dim svátky As String = "[SN_v2]" & vbLf & Svátek(0, -1, "N")
        For i As Integer = 1 To 8
            svátky &= Svátek(i, i - 1, "S")
        Next
        Pomoc.Zapiš(data, "dataS.ini", svátky)
        Dim f As Form1 = Spusť()
        Assert.Equal({"Jméno0", "Dnešní svátek"}, {f.HbNázev01.Text, f.HbZbývá01.Text})
        Assert.Equal(Color.FromArgb(255, 100, 255), f.HbPanel01.StateCommon.Back.Color1)
        Assert.Equal("Jméno-1", f.HbNázev09.Text)
        Assert.Matches("^Zbývá 36[45] dnů$", f.HbZbývá09.Text)
        f.Close()
        Pomoc.Zapiš(data, "dataS.ini", "")
        f = Spusť()
        Assert.Equal("Žádné svátky", f.KryptonLabel36.Text)
        Assert.False(f.HbPanel01.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub KartySeOtevřouAKontrolyBezSítěToŘeknou()
        Pomoc.Připrav()
        Dim f As Form1 = Spusť()
        For i As Integer = 1 To 5
            f.XtraTabControl1.SelectedTabPageIndex = i
            Pomoc.Čekej(200)
            Assert.Same(f.XtraTabControl1.TabPages(i), f.XtraTabControl1.SelectedTab)
        Next
        Dim konec As Date = Now.AddSeconds(20)
        Do While f.lblAktualizovat.Text <> "Kontrolu nelze dokončit" And Now < konec
            Pomoc.Čekej(100)
        Loop
        Assert.Equal("Kontrolu nelze dokončit", f.lblAktualizovat.Text)
        Assert.Equal(0, f.aktivováno)
        Assert.True(f.btnUložitKlíč.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub PravidlaZněníBarevAAktivace()
        Dim data As String = Pomoc.Připrav("[General]" & vbLf & "P100Green=True" & vbLf & "[Activate]" & vbLf & "Key=1234-5678-9012-3456" & vbLf)
        Pomoc.Zapiš(data, "data.ini", Upomínka("M2", -2) & Upomínka("M1", -1) & Upomínka("P5", 5) & Upomínka("P2", 2) &
                    Upomínka("H", 0, "Priority=Nízká" & vbLf & "Progress=100" & vbLf) & Upomínka("N", 0, "Priority=Nízká" & vbLf))
        Dim f As Form1 = Spusť()
        Assert.Equal({"Před 2 dny", "Před 1 dnem", "Zbývá 5 dnů", "Zbývají 2 dny"}, {"M2", "M1", "P5", "P2"}.Select(Function(n) f.ZbývajícíPočetDnů(n)))
        Dim dnes As String = Today.ToString("MMdd")
        Assert.Equal({"Dnešní narozeniny", "Dnešní svátek", "Dnešní upomínka", "Zbývá 1 den", "Zbývají 3 dny", "Zbývá 10 dnů"},
                     {f.ZbývajícíHolydayPočetDnů(dnes, "N"), f.ZbývajícíHolydayPočetDnů(dnes, "S"), f.ZbývajícíHolydayPočetDnů(dnes, "O"),
                      f.ZbývajícíHolydayPočetDnů(Today.AddDays(1).ToString("MMdd"), "S"), f.ZbývajícíHolydayPočetDnů(Today.AddDays(3).ToString("MMdd"), "S"),
                      f.ZbývajícíHolydayPočetDnů(Today.AddDays(10).ToString("MMdd"), "S")})
        Assert.Equal({150, 150, 190, 190, 220, 250}, {"Zbývá 1 den", "Zbývají 3 dny", "Zbývají 4 dny", "Zbývá 6 dnů", "Zbývá 13 dnů", "Zbývá 14 dnů"}.Select(Function(t) CInt(f.HolydayBarva(t).G)))
        Assert.Equal(Color.PaleGreen, f.ZbarveníPanelu("H"))
        Assert.Equal(Color.FromArgb(192, 192, 255), f.ZbarveníPanelu("N"))
        f.KontrolaAktivace()
        Assert.Equal(0, f.aktivováno)
        f.Close()
    End Sub
End Class
