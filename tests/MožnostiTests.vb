Imports System.Drawing
Imports System.Drawing.Printing
Imports Gold_RemindBoard

''' <summary>Záložka Možnosti programu: výpis a tisk upomínek, umístění dat, nastavení rozšíření.</summary>
Public Class MožnostiTests
    Private Shared Function Otevři() As Form1
        Dim f As New Form1()
        f.Show()
        Pomoc.Čekej(1500)
        f.XtraTabControl1.SelectedTabPageIndex = 2
        Pomoc.Čekej(200)
        Return f
    End Function

    Private Shared Function SetIni(ByVal sekce As String, ByVal klíč As String) As String
        Return New workIni.IniReader(Path.Combine(Pomoc.Program, "set.ini")).ReadString(sekce, klíč, "-")
    End Function

    ''' <summary>Vytiskne PrintDocument1 jako PrintDocument.Print (bez tiskárny) a vrátí počet stránek.</summary>
    Private Shared Function Stránky(ByVal f As Form1) As Integer
        Dim Volej = Sub(název As String, args As Object) GetType(PrintDocument).GetMethod(název, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.PrintDocument1, {args})
        Volej("OnBeginPrint", New PrintEventArgs())
        Dim počet As Integer = 0
        Dim strana As PrintPageEventArgs
        Do
            strana = New PrintPageEventArgs(Graphics.FromImage(New Bitmap(827, 1169)), New Rectangle(100, 100, 627, 969), New Rectangle(0, 0, 827, 1169), New PageSettings())
            Volej("OnPrintPage", strana)
            počet += 1
        Loop While strana.HasMorePages And počet < 100
        Return počet
    End Function

    <Fact>
    Public Sub Výpis_VšechnyUpomínkyBarvouNaVíceStránkách()
        Dim data As String = Pomoc.Připrav()
        Dim obsah As String = ""
        For i As Integer = 1 To 60
            obsah &= "[Upomínka " & i & "]" & vbLf & "Date=" & Pomoc.Datum(i) & vbLf & "Priority=Vysoká" & vbLf & "Progress=40" & vbLf & "Description=Popis " & i & vbLf
        Next
        Pomoc.Zapiš(data, "data.ini", obsah)
        Dim f As Form1 = Otevři()
        f.KryptonColorButton1.SelectedColor = Color.DarkRed
        f.KryptonButton75.PerformClick()
        For i As Integer = 1 To 60
            Assert.Contains("Upomínka " & i & vbLf & "   Datum: " & Pomoc.Datum(i) & "   Priorita: Vysoká   Průběh: 40 %" & vbLf & "   Popis: Popis " & i & vbLf, f.rtbBox.Text)
        Next
        Assert.Equal(Color.DarkRed.ToArgb(), f.rtbBox.ForeColor.ToArgb())
        Assert.True(f.KryptonButton74.Enabled And f.KryptonButton76.Enabled And f.KryptonButton77.Enabled)
        ' 240 řádků se na stránku nevejde; druhý tisk začíná znovu od začátku.
        Dim první As Integer = Stránky(f)
        Assert.InRange(první, 3, 10)
        Assert.Equal(první, Stránky(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub Umístění_PřesunNahrazeníANapojení()
        Dim data As String = Pomoc.Připrav()
        Pomoc.Zapiš(data, "data.ini", "[Moje]" & vbLf & "Date=" & Pomoc.Datum(1) & vbLf)
        Pomoc.Zapiš(data, "dataS.ini", "[Test]" & vbLf & "a=1" & vbLf)
        Dim nová As String = data & "-nová"
        Dim jiná As String = data & "-jiná"
        Directory.CreateDirectory(jiná)
        Pomoc.Zapiš(jiná, "data.ini", "[Jiná]" & vbLf & "Date=" & Pomoc.Datum(2) & vbLf)
        Dim f As Form1 = Otevři()
        Assert.Equal(data, f.lblAktualPath.Text)
        f.KryptonRadioButton2.Checked = True
        Assert.True(f.KryptonButton73.Enabled)

        ' Přesun do prázdné složky: soubory se přesunou a program čte ty nové.
        f.tbNewPath.Text = nová
        f.KryptonButton72.PerformClick()
        Assert.False(File.Exists(Path.Combine(data, "data.ini")) Or File.Exists(Path.Combine(data, "dataS.ini")))
        Assert.True(File.Exists(Path.Combine(nová, "dataS.ini")))
        Assert.Equal(nová, SetIni("DataPath", Pomoc.Uživatel))
        Assert.Equal(nová, f.lblAktualPath.Text)
        f.KryptonButton75.PerformClick()
        Assert.StartsWith("Moje" & vbLf, f.rtbBox.Text)

        ' Složka s vlastními daty: nejdřív dotaz, Napojit použije tamní soubory.
        f.tbNewPath.Text = jiná
        f.KryptonButton72.PerformClick()
        Assert.True(f.KryptonLabel53.Visible And f.KryptonButton71.Visible And f.KryptonButton70.Visible)
        Assert.Equal(nová, SetIni("DataPath", Pomoc.Uživatel))
        f.KryptonButton70.PerformClick()
        Assert.Equal(jiná, SetIni("DataPath", Pomoc.Uživatel))
        Assert.False(f.KryptonLabel53.Visible)
        f.KryptonButton75.PerformClick()
        Assert.StartsWith("Jiná" & vbLf, f.rtbBox.Text)
        Assert.True(File.Exists(Path.Combine(nová, "data.ini")))

        ' Zpět do "nová", kde soubory jsou: Nahradit je přepíše současnými.
        f.tbNewPath.Text = nová
        f.KryptonButton72.PerformClick()
        f.KryptonButton71.PerformClick()
        Assert.Equal(nová, SetIni("DataPath", Pomoc.Uživatel))
        Assert.Contains("[Jiná]", File.ReadAllText(Path.Combine(nová, "data.ini")))
        Assert.False(File.Exists(Path.Combine(jiná, "data.ini")))
        f.Close()
    End Sub

    <Fact>
    Public Sub Rozšíření_HodnotyGeneralGGASpuštěníPřiStartu()
        Pomoc.Připrav("[GeneralGG]" & vbLf & "Opac=60" & vbLf & "OnTop=True" & vbLf)
        Dim klíč As String = "Software\Microsoft\Windows\CurrentVersion\Run"
        Dim f As Form1 = Otevři()
        Try
            ' Vstup do záložky plní ovládací prvky rozšíření, ne okna hlavního programu.
            Assert.Equal(60, f.KryptonTrackBar1.Value)
            Assert.True(f.KryptonCheckBox1.Checked)
            Assert.Equal(1.0, f.Opacity)
            Assert.False(f.TopMost)
            Assert.Equal("-", SetIni("General", "Opac"))
            f.KryptonTrackBar1.Value = 45
            f.KryptonCheckBox1.Checked = False
            Assert.Equal("45", SetIni("GeneralGG", "Opac"))
            Assert.Equal("False", SetIni("GeneralGG", "OnTop"))

            f.chStartup.Checked = True
            Assert.Equal(Path.Combine(Pomoc.Program, "GoldRemindBoard2GG.exe"), CStr(My.Computer.Registry.LocalMachine.OpenSubKey(klíč).GetValue("Gold! RemindBoard")).Replace("\", "/"))
            ' Vstupní kód záložky hodnotu přečte zpět.
            f.KryptonLabel44.Text = ""
            f.XtraTabControl1.SelectedTabPageIndex = 0
            f.XtraTabControl1.SelectedTabPageIndex = 2
            Assert.True(f.chStartup.Checked)
            Assert.Equal("True", f.KryptonLabel44.Text)
            f.chStartup.Checked = False
            Assert.Null(My.Computer.Registry.LocalMachine.OpenSubKey(klíč).GetValue("Gold! RemindBoard"))
            Assert.Equal("False", f.KryptonLabel44.Text)
        Finally
            My.Computer.Registry.LocalMachine.CreateSubKey(klíč).DeleteValue("Gold! RemindBoard", False)
            f.Close()
        End Try
    End Sub
End Class
