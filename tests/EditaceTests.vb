Imports Gold_RemindBoard

Public Class EditaceTests
    Private Shared Sub Obsluha(ByVal f As Form1, ByVal název As String)
        GetType(Form1).GetMethod(název, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Spustí hlavní okno a přejde na kartu Editace.</summary>
    Private Shared Function Editace() As Form1
        Dim f As New Form1()
        f.Show()
        Pomoc.Čekej(1000)
        f.XtraTabControl1.SelectedTabPageIndex = 1
        Pomoc.Čekej(200)
        Return f
    End Function

    <Fact>
    Public Sub NováUpomínkaSeUložíAUkážeNaNástěnce()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", "[Nájem]" & vbLf & "Date=" & Pomoc.Datum(5) & vbLf & "Priority=Nízká" & vbLf)
        Dim f As Form1 = Editace()
        Assert.Equal("Zadejte název upomínky.", Pomoc.Zprávy(Sub() f.btnUložit.PerformClick()))
        Dim ini As New workIni.IniReader(Path.Combine(data, "data.ini"))
        Assert.Equal({"Nájem"}, ini.GetSectionNames())
        Dim Psaní = CType(GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.tbEditNázev), TextBox)
        Psaní.Text = "Nájem" ' jako psaní do pole (vnitřní TextBox v Mono): začátek nového názvu je název existující upomínky
        Assert.Equal("-?-", f.tbeditvytvořeno.Text)
        Psaní.Text = "Nájem garáž"
        f.tbEditPopis.Text = "Zaplatit"
        f.tbEditPlán.Value = Today.AddDays(2)
        f.tbEditPriorita.Text = "Vysoká"
        f.numPerDen.Controls.OfType(Of TextBox).First().Text = "3" ' jako psaní do pole
        f.numPerMon.Value = 1
        f.cbKategorie.Text = "Domov"
        f.btnUložit.PerformClick()
        Assert.True(f.lblEditLast.Visible)
        Assert.Equal({Pomoc.Datum(2), "Vysoká", "3", "1", "Domov", "Zaplatit", Pomoc.Datum(0)},
                     {"Date", "Priority", "PeriodD", "PeriodM", "Category", "Description", "Created"}.Select(Function(k) ini.ReadString("Nájem garáž", k, "")))
        Assert.Equal({Pomoc.Datum(5), "Nízká", ""}, {"Date", "Priority", "Description"}.Select(Function(k) ini.ReadString("Nájem", k, "")))
        Assert.Contains("Domov", f.cbKategorie.Items.Cast(Of String))
        f.XtraTabControl1.SelectedTabPageIndex = 0
        Pomoc.Čekej(300)
        Assert.Equal("Nájem garáž", f.RbNázev01.Text)
        Assert.Contains("Domov", f.cbKategorieFiltr.Items.Cast(Of String))
        f.lblDetailNázev.Text = "Nájem garáž"
        Assert.Equal("Popis: Zaplatit", f.lblRbPopis.Text)
        Assert.StartsWith("Vytvořeno " & Pomoc.Datum(0), f.lblRbTextA01.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub PřejmenováníZachováNeboNahradíPůvodní()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", "[A]" & vbLf & "Date=" & Pomoc.Datum(1) & vbLf & "Priority=Nízká" & vbLf & "PeriodD=5" & vbLf &
                    "Progress=050" & vbLf & "Description=popis A" & vbLf & "Created=01.01.2026" & vbLf)
        Dim f As Form1 = Editace()
        f.tbEditNázev.SelectedIndex = f.tbEditNázev.Items.IndexOf("A")
        Assert.Equal({"popis A", "Nízká", "01.01.2026"}, {f.tbEditPopis.Text, f.tbEditPriorita.Text, f.tbeditvytvořeno.Text})
        Assert.Equal(Today.AddDays(1), f.tbEditPlán.Value.Date)
        Assert.Equal(5D, f.numPerDen.Value)
        Assert.False(f.btnNahradit.Visible)
        f.tbEditNázev.Text = "B"
        Assert.True(f.lblDošloKeZměně.Visible And f.btnZachovat.Visible And f.btnNahradit.Visible And f.btnZrušit.Visible)
        Assert.False(f.btnUložit.Enabled)
        f.btnZachovat.PerformClick()
        Dim ini As New workIni.IniReader(Path.Combine(data, "data.ini"))
        Assert.Equal({"A", "B"}, ini.GetSectionNames())
        Assert.Equal("01.01.2026", ini.ReadString("B", "Created", ""))
        Assert.False(f.btnNahradit.Visible Or f.lblDošloKeZměně.Visible)
        f.tbEditNázev.Text = "A"
        f.tbEditNázev.Text = "C"
        f.btnNahradit.PerformClick()
        Assert.Equal({"B", "C"}, ini.GetSectionNames())
        Assert.Equal({"050", "popis A"}, {ini.ReadString("C", "Progress", ""), ini.ReadString("C", "Description", "")})
        f.tbEditNázev.Text = "D"
        f.btnZrušit.PerformClick()
        Assert.Equal({"", "-?-"}, {f.tbEditNázev.Text, f.tbeditvytvořeno.Text})
        Assert.False(f.btnZrušit.Visible)
        Assert.Equal({"B", "C"}, ini.GetSectionNames())
        f.Close()
    End Sub

    <Fact>
    Public Sub OdkazyNápovědyPopíšíPole()
        Pomoc.Připrav()
        Dim f As Form1 = Editace()
        Dim texty As String() = Pomoc.Zprávy(Sub()
                                                 Obsluha(f, "KryptonLinkLabel2_LinkClicked")
                                                 Obsluha(f, "KryptonLinkLabel3_LinkClicked")
                                                 Obsluha(f, "KryptonLinkLabel4_LinkClicked")
                                             End Sub).Split("|"c)
        Assert.Equal(3, texty.Length)
        Assert.StartsWith("Název", texty(0))
        Assert.Contains("popis", texty(1))
        Assert.StartsWith("Perioda", texty(2))
        f.Close()
    End Sub

    <Fact>
    Public Sub ZvýrazněníSeZapíšeAPlatíNaNástěnce()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", "[A]" & vbLf & "Date=" & Pomoc.Datum(1) & vbLf)
        Dim f As Form1 = Editace()
        Assert.True(f.chbOddělovač.Checked)
        f.chbOddělovač.Checked = False
        f.chbZelenýProgress.Checked = True
        Dim ini As New workIni.IniReader(Path.Combine(Pomoc.Program, "set.ini"))
        Assert.Equal({"False", "True"}, {ini.ReadString("General", "Sep", ""), ini.ReadString("General", "P100Green", "")})
        f.XtraTabControl1.SelectedTabPageIndex = 0
        Pomoc.Čekej(300)
        Assert.False(f.panToday1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub SeznamSvátkůAHledáníVKalendáři()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "dataS.ini", "[SN_v2]" & vbLf & "no0=06240000  S Jan" & vbLf & "no1=03011990  N Bedřich" & vbLf)
        Dim f As Form1 = Editace()
        Assert.Equal({"03011990  N Bedřich", "06240000  S Jan"}, f.lbSvátky.Items.Cast(Of String))
        f.KryptonComboBox1.SelectedItem = "Horymír 0229"
        Obsluha(f, "ButtonSpecAny2_Click")
        Assert.Equal("Horymír", f.tbJméno.Text)
        Assert.Equal("29.02.", f.tbDate.Value.ToString("dd.MM."))
        Assert.False(f.numRoky.Visible)
        f.rbNar.Checked = True
        Assert.True(f.numRoky.Visible)
        Assert.False(f.rbOst.Checked Or f.rbSva.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub ZáznamySvátkůBezMezerVČíslování()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "dataS.ini", "[SN_v2]" & vbLf & "no0=06240000  S Jan" & vbLf & "no1=03011990  N Bedřich" & vbLf & "no2=01010000  O Výročí" & vbLf)
        Dim f As Form1 = Editace()
        Dim iniS As New workIni.IniReader(Path.Combine(data, "dataS.ini"))
        Dim Záznamy = Function() Enumerable.Range(0, 5).Select(Function(i) iniS.ReadString("SN_v2", "no" & i, "-")).ToArray()
        f.tbDate.Value = New Date(2000, 12, 14)
        f.rbNar.Checked = True
        f.numRoky.Value = 1990
        f.tbJméno.Text = "Jana"
        f.KryptonButton67.PerformClick()
        Assert.Contains("12141990  N Jana", Záznamy())
        Assert.Equal("-", Záznamy()(4))
        f.lbSvátky.SelectedItem = "06240000  S Jan"
        Assert.Equal({"Jan", "24.06."}, {f.tbJméno.Text, f.tbDate.Value.ToString("dd.MM.")})
        Assert.True(f.rbSva.Checked)
        f.tbJméno.Text = "Jan Novák"
        f.KryptonButton66.PerformClick()
        Assert.Contains("06240000  S Jan Novák", Záznamy())
        Assert.DoesNotContain("06240000  S Jan", Záznamy())
        f.lbSvátky.SelectedItem = "03011990  N Bedřich"
        f.KryptonButton65.PerformClick()
        Assert.Equal({"01010000  O Výročí", "06240000  S Jan Novák", "12141990  N Jana", "-", "-"}, Záznamy())
        f.tbJméno.Text = " "
        Assert.Equal("Zadejte jméno.", Pomoc.Zprávy(Sub() f.KryptonButton67.PerformClick()))
        Assert.Equal(3, Záznamy().Count(Function(z) z <> "-"))
        f.HolydayCreator(False)
        Assert.Contains("Jana", {f.HbNázev01.Text, f.HbNázev02.Text, f.HbNázev03.Text})
        f.Close()
    End Sub
End Class
