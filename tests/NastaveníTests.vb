Imports Gold_RemindBoard
Imports Microsoft.WindowsAPICodePack.Taskbar

Public Class NastaveníTests
    Private Shared Sub Obsluha(ByVal f As Form1, ByVal název As String)
        GetType(Form1).GetMethod(název, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
    End Sub

    Private Shared Function Nastavení() As Gold_RemindBoard.workIni.IniReader
        Return New Gold_RemindBoard.workIni.IniReader(Path.Combine(Pomoc.Program, "set.ini"))
    End Function

    ''' <summary>Spustí okno a nechá hned proběhnout kontrolu aktualizace a aktivace (zde bez sítě).</summary>
    Private Shared Function Spusť() As Form1
        Dim f As New Form1()
        f.Show()
        f.timAktualizace.Interval = 10
        Pomoc.Čekej(2500)
        Return f
    End Function

    <Fact>
    Public Sub MožnostiOkna_ZapíšouSeADalšíStartJeNačte()
        Pomoc.Připrav()
        Dim f As Form1 = Spusť()
        f.XtraTabControl1.SelectedTabPageIndex = 3
        f.tbPrůhlednost.Value = 80
        f.chbOnTop.Checked = True
        f.chbOnTask.Checked = False
        f.chbGrEff.Checked = False
        Assert.Equal(0.8, f.Opacity, 2)
        Assert.True(f.TopMost)
        Assert.False(f.ShowInTaskbar)
        Dim ini = Nastavení()
        Assert.Equal({"80", "True", "False", "False"}, {"Opac", "OnTop", "OnTask", "GrEff"}.Select(Function(k) ini.ReadString("General", k, "")).ToArray())
        f.Close()

        Dim g As New Form1()
        g.Show()
        Pomoc.Čekej(500)
        Assert.Equal(0.8, g.Opacity, 2)
        Assert.True(g.TopMost)
        Assert.False(g.ShowInTaskbar)
        Assert.False(g.chbGrEff.Checked)
        g.Close()
    End Sub

    <Fact>
    Public Sub VolbaPozadí_SeznamStylůPoužitíŽádnýStylAStažení()
        Pomoc.Připrav()
        Dim složka As String = Path.Combine(Pomoc.Program, "Layout")
        Directory.CreateDirectory(složka)
        Dim styl As String = Path.Combine(složka, "test-styl.png")
        Dim stažený As String = Path.Combine(složka, "test-stazeny.png")
        Using b As New Bitmap(20, 10)
            b.Save(styl, Imaging.ImageFormat.Png)
        End Using
        Dim port As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Dim server As New Net.HttpListener()
        server.Prefixes.Add("http://127.0.0.1:" & port & "/")
        server.Start()
        Dim obsluha = Threading.Tasks.Task.Run(
            Sub()
                Try
                    Do
                        Dim c = server.GetContext()
                        If c.Request.Url.AbsolutePath = "/test-stazeny.png" Then
                            Dim data As Byte() = File.ReadAllBytes(styl)
                            c.Response.OutputStream.Write(data, 0, data.Length)
                        Else
                            c.Response.StatusCode = 404
                        End If
                        c.Response.Close()
                    Loop
                Catch ex As Exception
                End Try
            End Sub)
        Dim f As New Form1()
        Try
            f.Show()
            Pomoc.Čekej(500)
            f.XtraTabControl1.SelectedTabPageIndex = 3
            Assert.Equal("-Žádný styl-", f.cbLayouts.Items(0))
            Assert.Contains("test-styl.png", f.cbLayouts.Items.Cast(Of String))
            Assert.Equal("-Žádný styl-", f.cbLayouts.Text)

            f.cbLayouts.Text = "test-styl.png"
            f.LayoutCorX.Value = 3
            f.btnVP01.PerformClick()
            Dim ini = Nastavení()
            Assert.Equal({"test-styl.png", "3", "0"}, {"Layout", "LayoutX", "LayoutY"}.Select(Function(k) ini.ReadString("Settings", k, "")).ToArray())
            Assert.NotNull(f.StateCommon.Back.Image)
            Assert.NotNull(f.KryptonPanel2.StateCommon.Image)

            f.cbLayouts.Text = "-Žádný styl-"
            f.btnVP01.PerformClick()
            Assert.Equal("-Žádný styl-", ini.ReadString("Settings", "Layout", ""))
            Assert.Null(f.StateCommon.Back.Image)

            f.tbUrlLayout.Text = "http://127.0.0.1:" & port & "/test-stazeny.png"
            Assert.Equal("", Pomoc.Zprávy(Sub() f.btnVP00.PerformClick()))
            Assert.True(File.Exists(stažený))
            Assert.Equal("test-stazeny.png", f.cbLayouts.Text)
            f.tbUrlLayout.Text = "http://127.0.0.1:" & port & "/neni.png"
            Assert.StartsWith("Styl se nepodařilo stáhnout", Pomoc.Zprávy(Sub() f.btnVP00.PerformClick()))
            Assert.False(File.Exists(Path.Combine(složka, "neni.png")))
        Finally
            f.Close()
            f.Dispose()
            server.Stop()
            File.Delete(styl)
            File.Delete(stažený)
        End Try
    End Sub

    <Fact>
    Public Sub Nápověda_BezStránkyOtevřeníVProhlížečiOhlásíChybu()
        Pomoc.Připrav()
        Dim f As New Form1()
        f.Show()
        Pomoc.Čekej(500)
        f.XtraTabControl1.SelectedTabPageIndex = 4
        Assert.StartsWith("Nelze otevřít webovou stránku", Pomoc.Zprávy(Sub() Obsluha(f, "ButtonSpecAny4_Click")))
        f.Close()
    End Sub

    <Fact>
    Public Sub KontrolaAktualizace_NovějšíStaršíANečitelnáVerze()
        Pomoc.Připrav()
        Dim f As Form1 = Spusť()
        Assert.Equal("Kontrolu nelze dokončit", f.lblAktualizovat.Text)
        f.XtraTabControl1.SelectedTabPageIndex = 5
        Pomoc.Čekej(1500)
        Assert.Equal("Kontrolu nelze dokončit", f.lblAktualizovat.Text)
        For Each případ In {Tuple.Create("353", "Novější verze uvolněna", True),
                            Tuple.Create("352", "Program je aktuální", False),
                            Tuple.Create("1000", "Novější verze uvolněna", True),
                            Tuple.Create("351", "Program je aktuální", False),
                            Tuple.Create("35300000000", "Kontrolu nelze dokončit", False)}
            ' Stav, do kterého okno uvede výběr záložky, a odpověď serveru.
            f.lblAktualizovat.Text = "Probíhá hledání nové verze"
            f.netverze = případ.Item1
            GetType(Form1).GetMethod("bgwAktualizace_RunWorkerCompleted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, Nothing})
            Pomoc.Čekej(1300)
            Assert.Equal(případ.Item2, f.lblAktualizovat.Text)
            Assert.Equal(případ.Item3, f.btnAktualizovat.Visible)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub Neaktivováno_OkénkoStavuVyřešitZavřítAMinimalizace()
        Pomoc.Připrav()
        Dim f As Form1 = Spusť()
        Assert.Equal(0, CInt(f.aktivováno))
        Assert.True(f.panStavProgramu.Visible)
        Obsluha(f, "ButtonSpecAny1_Click")
        Assert.False(f.panStavProgramu.Visible)
        Assert.Equal("Tato volba je v neaktivované verzi zablokována", Pomoc.Zprávy(Sub() f.KryptonButton2.PerformClick()))
        Assert.Equal(FormWindowState.Normal, f.WindowState)
        Assert.True(f.panStavProgramu.Visible)
        f.btnVyřešit.PerformClick()
        Assert.Equal(5, f.XtraTabControl1.SelectedTabPageIndex)
        Assert.False(f.panStavProgramu.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Aktivace_OdmítneChybnýANečitelnýKlíčIOnlineBezServeru()
        Pomoc.Připrav()
        Dim f As Form1 = Spusť()
        f.XtraTabControl1.SelectedTabPageIndex = 5
        f.timOProgramu.Interval = 100
        For Each případ In {Tuple.Create("eeeeeeee@x.cz", "01-2222-2222-0000", "Chybný aktivační klíč"),
                            Tuple.Create("", "klíč", "Chyba ve vstupních datech. Zadejte je prosím znovu.")}
            Pomoc.Čekej(1500)
            Assert.True(f.btnUložitKlíč.Enabled)
            f.tbActOverMail.Text = případ.Item1
            f.tbActOverKlic.Text = případ.Item2
            Assert.Equal(případ.Item3, Pomoc.Zprávy(Sub() f.btnUložitKlíč.PerformClick()))
        Next
        Pomoc.Čekej(500)
        Assert.StartsWith("Nepodařilo se získat aktivační klíč z internetu", Pomoc.Zprávy(Sub()
                                                                                              f.btnAktOnline.PerformClick()
                                                                                              Pomoc.Čekej(1500)
                                                                                          End Sub))
        Assert.Equal(0, CInt(f.aktivováno))
        Assert.Equal("", Nastavení().ReadString("Activate", "Key", ""))
        f.Close()
    End Sub

    <Fact>
    Public Sub JumpList_PřiStartuDostaneOblíbenouPoznámku()
        Dim soubor As String = Path.Combine(Pomoc.Program, "Tests.dll")
        Pomoc.Připrav("[JumpList]" & vbLf & "Item1Name=Nákup" & vbLf & "Item1Path=" & soubor & vbLf)
        JumpList.Current = Nothing
        Dim f As New Form1()
        f.Show()
        Pomoc.Čekej(500)
        Assert.Equal({"Nejoblíbenější poznámka", "Úkoly", "Online"}, JumpList.Current.CustomCategories.Select(Function(k) k.Name).ToArray())
        Dim odkaz As JumpListLink = JumpList.Current.CustomCategories(0).Items.Single()
        Assert.Equal("Nákup", odkaz.Title)
        Assert.Equal("""" & soubor & """", odkaz.Arguments)
        f.Close()
    End Sub
End Class
