Imports Gold_RemindBoard

''' <summary>Filtry nástěnky, panel detailu upomínky a panel svátků hlavního programu.</summary>
Public Class NástěnkaTests
    ''' <summary>Zavolá soukromou obsluhu události formuláře, jak ji volá WinForms.</summary>
    Private Shared Sub Obsluha(ByVal f As Form1, ByVal název As String)
        GetType(Form1).GetMethod(název, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
    End Sub

    Private Shared Function Sekce(ByVal název As String, ParamArray klíče() As String) As String
        Return "[" & název & "]" & vbLf & String.Join(vbLf, klíče) & vbLf
    End Function

    Private Shared Function Okno() As Form1
        Dim f As New Form1()
        f.Show()
        Pomoc.Čekej(1500)
        Return f
    End Function

    ''' <summary>Názvy viditelných dlaždic v pořadí.</summary>
    Private Shared Function Názvy(ByVal f As Form1) As String
        Return String.Join(",", Enumerable.Range(1, 60).Select(Function(i) f.Controls.Find("RbNázev" & i.ToString("00"), True)(0).Text).Where(Function(t) t <> ""))
    End Function

    Private Shared Function Čti(ByVal data As String, ByVal sekce As String, ByVal klíč As String) As String
        Return New workIni.IniReader(Path.Combine(data, "data.ini")).ReadString(sekce, klíč, Nothing)
    End Function

    <Fact>
    Public Sub Filtry_HraniceDnůAKategorie()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", Sekce("Včera", "Date=" & Pomoc.Datum(-1), "Category=Práce") & Sekce("Dnes", "Date=" & Pomoc.Datum(0)) &
                    Sekce("Týden", "Date=" & Pomoc.Datum(7), "Category=Práce") & Sekce("Později", "Date=" & Pomoc.Datum(8)))
        Dim f As Form1 = Okno()
        Assert.Equal("Včera,Dnes,Týden,Později", Názvy(f))
        Assert.False(f.panNačítáníNení.Visible)
        For Each filtr In {"btnMinulé:Včera", "btnDnes:Dnes", "btnTýden:Dnes,Týden", "btnBudoucí:Týden,Později", "btnVše:Včera,Dnes,Týden,Později"}
            Obsluha(f, filtr.Split(":"c)(0) & "_Click")
            Assert.Equal(filtr.Split(":"c)(1), Názvy(f))
        Next
        Assert.Equal(ComponentFactory.Krypton.Toolkit.ButtonCheckState.UncheckedNormal, f.btnVše.Checked)
        Assert.Equal(ComponentFactory.Krypton.Toolkit.ButtonCheckState.CheckedNormal, f.btnMinulé.Checked)
        f.cbKategorieFiltr.Text = "Práce"
        Assert.Equal("Včera,Týden", Názvy(f))
        ' Návrat na kartu 0 znovu načte kategorie a výběr i filtr podrží.
        f.XtraTabControl1.SelectedTabPageIndex = 1
        f.XtraTabControl1.SelectedTabPageIndex = 0
        Assert.Equal("Práce", f.cbKategorieFiltr.Text)
        Assert.Equal("Včera,Týden", Názvy(f))
        ' Filtr, který nenechá nic, ukáže před prázdnou nástěnkou hlášení.
        Obsluha(f, "btnDnes_Click")
        Assert.Equal("", Názvy(f))
        Assert.True(f.panNačítáníNení.Visible)
        Assert.Equal("Žádné upomínky", f.KryptonLabel34.Text)
        Assert.True(f.KryptonGroup6.Panel.Controls.GetChildIndex(f.panNačítáníNení) < f.KryptonGroup6.Panel.Controls.GetChildIndex(f.FlowLayoutPanel1))
        f.cbKategorieFiltr.Text = "Vše"
        Obsluha(f, "btnVše_Click")
        Assert.Equal("Včera,Dnes,Týden,Později", Názvy(f))
        Assert.False(f.panNačítáníNení.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Dlaždice12Až60_OtevřouAZavřouDetail()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", String.Concat(Enumerable.Range(1, 60).Select(Function(i) Sekce("U" & i.ToString("00"), "Date=" & Pomoc.Datum(i)))))
        Dim f As Form1 = Okno()
        For Each dlaždice In {"12", "60"}
            Obsluha(f, "RbImage" & dlaždice & "_Click")
            Assert.Equal("U" & dlaždice, f.lblDetailNázev.Text)
            Assert.Equal(112, f.lblRbPan01.Height)
            Assert.Equal(f.FlowLayoutPanel1.Controls.GetChildIndex(f.Controls.Find("RbPanel" & dlaždice, True)(0)) + 1, f.FlowLayoutPanel1.Controls.GetChildIndex(f.lblRbPan01))
        Next
        Obsluha(f, "RbImage60_Click")
        Pomoc.Čekej(300)
        Assert.Equal("", f.lblDetailNázev.Text)
        Assert.Equal(0, f.lblRbPan01.Height)
        f.Close()
    End Sub

    <Fact>
    Public Sub Detail_UkážeÚdajeUpomínky()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", Sekce("A", "Date=" & Pomoc.Datum(3), "Created=01.02.2026", "Description=Koupit mléko", "PeriodM=1", "PeriodD=14", "Priority=Vysoká", "Progress=050"))
        Dim f As Form1 = Okno()
        Obsluha(f, "RbImage01_Click")
        Assert.Equal("Popis: Koupit mléko", f.lblRbPopis.Text)
        Assert.Equal("Vytvořeno 01.02.2026" & vbCrLf & "Plánováno na " & Today.AddDays(3).ToShortDateString & vbCrLf & "Zbývají 3 dny", f.lblRbTextA01.Text)
        Assert.Equal("Odložit o periodu 1M/14D", f.KryptonButton12.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Priorita_ZapíšeVPořadíObrázkůAZnovuPovolí()
        Dim data As String = Pomoc.Připrav("[General]" & vbLf & "GrEff=False" & vbLf)
        Pomoc.Zapiš(data, "data.ini", Sekce("A", "Date=" & Pomoc.Datum(0), "Priority=Nízká"))
        Dim f As Form1 = Okno()
        Obsluha(f, "RbImage01_Click")
        Dim pořadí() As String = {"Žádná", "Nízká", "Normální", "Vysoká", "Nejvyšší"}
        For i As Integer = 1 To 5
            Obsluha(f, "RbPbPriorita" & i & "_Click")
            Assert.Equal(pořadí(i - 1), Čti(data, "A", "Priority"))
        Next
        Assert.Equal(Drawing.Color.FromArgb(255, 192, 254), f.RbPanel01.StateCommon.Back.Color1)
        Assert.False(f.RbPbPriorita3.Enabled)
        Pomoc.Čekej(300)
        Assert.True(f.RbPbPriorita3.Enabled)
        Assert.False(f.timEnabledPriority.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub Průběh_DílkyAVypínač()
        Dim data As String = Pomoc.Připrav("[General]" & vbLf & "P100Green=True" & vbLf)
        Pomoc.Zapiš(data, "data.ini", Sekce("A", "Date=" & Pomoc.Datum(0), "Priority=Nízká", "Progress=000"))
        Dim f As Form1 = Okno()
        Obsluha(f, "RbImage01_Click")
        Dim hodnoty() As String = {"000", "020", "040", "050", "060", "080", "100"}
        For i As Integer = 0 To 6
            Obsluha(f, "PbProgress" & i & "_Click")
            Assert.Equal(hodnoty(i), Čti(data, "A", "Progress"))
        Next
        Assert.Equal(Drawing.Color.PaleGreen, f.RbPanel01.StateCommon.Back.Color1)
        Obsluha(f, "PbProgressX_Click")
        Assert.Equal("---", Čti(data, "A", "Progress"))
        Obsluha(f, "PbProgress2_Click")
        Assert.Equal("---", Čti(data, "A", "Progress"))
        Obsluha(f, "PbProgressX_Click")
        Assert.Equal("000", Čti(data, "A", "Progress"))
        Assert.Equal(Drawing.Color.FromArgb(192, 192, 255), f.RbPanel01.StateCommon.Back.Color1)
        f.Close()
    End Sub

    <Fact>
    Public Sub OdložitOPeriodu_KonecMěsíceANulováPerioda()
        Dim rok As Integer = Today.Year + 1
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", Sekce("A", "Date=" & CStr(New Date(rok, 1, 30)), "PeriodD=1", "PeriodM=1") & Sekce("B", "Date=" & Pomoc.Datum(0)))
        Dim f As Form1 = Okno()
        ' Nejdřív den (31.1.), potom měsíc: poslední den února.
        Obsluha(f, "RbImage02_Click")
        f.KryptonButton12.PerformClick()
        Assert.Equal(CStr(New Date(rok, 2, Date.DaysInMonth(rok, 2))), Čti(data, "A", "Date"))
        Assert.Equal(0, f.lblRbPan01.Height)
        Obsluha(f, "RbImage01_Click")
        Assert.Equal("Nelze odložit o periodu (0D/0M)", Pomoc.Zprávy(Sub() f.KryptonButton12.PerformClick()))
        Assert.Equal(Pomoc.Datum(0), Čti(data, "B", "Date"))
        f.Close()
    End Sub

    <Fact>
    Public Sub OdložitSmazatUpravit()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", Sekce("A", "Date=" & Pomoc.Datum(2)) & Sekce("B", "Date=" & Pomoc.Datum(5)))
        Dim f As Form1 = Okno()
        Obsluha(f, "RbImage01_Click")
        f.KryptonButton18.PerformClick()
        Assert.True(f.tempdatecontrol.Visible)
        Assert.Equal(Today.AddDays(2), f.tempdatecontrol.Value.Date)
        f.tempdatecontrol.Value = Today.AddDays(10)
        f.KryptonButton18.PerformClick()
        Assert.Equal(Pomoc.Datum(10), Čti(data, "A", "Date"))
        Assert.Equal("B,A", Názvy(f))
        Obsluha(f, "RbImage01_Click")
        f.KryptonButton19.PerformClick()
        Assert.Equal("A", Názvy(f))
        Assert.DoesNotContain("B", New workIni.IniReader(Path.Combine(data, "data.ini")).GetSectionNames())
        Obsluha(f, "RbImage01_Click")
        f.KryptonButton20.PerformClick()
        Assert.Equal(1, f.XtraTabControl1.SelectedTabPageIndex)
        Assert.Equal("A", f.tbEditNázev.Text)
        Assert.Equal(Today.AddDays(10), f.tbEditPlán.Value.Date)
        f.Close()
    End Sub

    <Fact>
    Public Sub Svátky_PanelZáznamu()
        Dim data As String = Pomoc.Připrav()
        Dim narozeniny As String = Today.AddDays(3).ToString("MMdd") & "1990  N Jan"
        Pomoc.Zapiš(data, "dataS.ini", Sekce("SN_v2", "no0=" & narozeniny, "no1=" & Today.AddDays(5).ToString("MMdd") & "0000  S Eva"))
        Dim f As Form1 = Okno()
        Obsluha(f, "HbImage01_Click")
        Assert.Equal(narozeniny, f.lblHolyNázev.Text)
        Assert.Equal(27, f.lblHbPan01.Height)
        Assert.Equal(f.FlowLayoutPanel2.Controls.GetChildIndex(f.HbPanel01) + 1, f.FlowLayoutPanel2.Controls.GetChildIndex(f.lblHbPan01))
        Assert.Equal("Narozeniny|" & (Today.AddDays(3).Year - 1990) & " let|" & Pomoc.Datum(3), f.lblHbTyp.Text & "|" & f.lblHbNarKolik.Text & "|" & f.lblHbPopis.Text)
        Obsluha(f, "HbImage02_Click")
        Assert.Equal("Svátek||" & Pomoc.Datum(5), f.lblHbTyp.Text & "|" & f.lblHbNarKolik.Text & "|" & f.lblHbPopis.Text)
        Obsluha(f, "HbImage02_Click")
        Assert.Equal(0, f.lblHbPan01.Height)
        ' 29. únor: nejbližší 29. únor, v roce bez něj 1. březen.
        Dim Příští As Date = Today
        Do Until Příští.ToString("MMdd") = "0229" Or Příští.ToString("MMdd") = "0301" And Not Date.IsLeapYear(Příští.Year)
            Příští = Příští.AddDays(1)
        Loop
        Pomoc.Zapiš(data, "dataS.ini", Sekce("SN_v2", "no0=02292000  N Přestupný"))
        f.HolydayCreator(False)
        Obsluha(f, "HbImage01_Click")
        Assert.Equal("Přestupný|" & CStr(Příští) & "|" & (Příští.Year - 2000) & " let", f.HbNázev01.Text & "|" & f.lblHbPopis.Text & "|" & f.lblHbNarKolik.Text)
        Assert.Contains(If(Příští = Today, "Dnešní", " " & (Příští - Today).Days & " "), f.HbZbývá01.Text & " ")
        f.Close()
    End Sub

    <Fact>
    Public Sub Svátky_StránkováníVMezích()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "dataS.ini", Sekce("SN_v2", Enumerable.Range(1, 14).Select(Function(i) "no" & (i - 1) & "=" & Today.AddDays(i).ToString("MMdd") & "0000  S S" & i.ToString("00")).ToArray()))
        Dim f As Form1 = Okno()
        Dim Stav As Func(Of String) = Function() f.HbNázev01.Text & "-" & f.HbNázev09.Text & " " & f.btnHolyDayPreview.Enabled.ToString() & "/" & f.btnHolydayNext.Enabled.ToString()
        Assert.Equal("S01-S09 False/True", Stav())
        Obsluha(f, "btnHolydayNext_Click")
        Assert.Equal("S06-S14 True/False", Stav())
        Assert.True(f.timSlideNextInterval.Enabled)
        Pomoc.Čekej(1000)
        Assert.False(f.timSlideNextInterval.Enabled)
        Obsluha(f, "btnHolyDayPreview_Click")
        Assert.Equal("S01-S09 False/True", Stav())
        f.Close()
    End Sub
End Class
