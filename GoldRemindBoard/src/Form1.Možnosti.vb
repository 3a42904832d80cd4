Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    '--- Výpis upomínek -----------------------------------------------------------------------

    ''' <summary>
    ''' Vypíše do rtbBox všechny upomínky z data.ini (název, datum, priorita, průběh, popis) barvou
    ''' z tlačítka Barva a povolí tlačítka tisku.
    ''' </summary>
    Private Sub KryptonButton75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton75.Click
        Dim Výpis As New System.Text.StringBuilder
        For Each Upomínka As String In iniRemind.GetSectionNames()
            Výpis.AppendLine(Upomínka)
            Výpis.AppendLine("   Datum: " & iniRemind.ReadString(Upomínka, "Date", "") & "   Priorita: " & iniRemind.ReadString(Upomínka, "Priority", "Nezadáno") & "   Průběh: " & iniRemind.ReadString(Upomínka, "Progress", "0") & " %")
            Výpis.AppendLine("   Popis: " & iniRemind.ReadString(Upomínka, "Description", ""))
            Výpis.AppendLine()
        Next
        rtbBox.ForeColor = KryptonColorButton1.SelectedColor
        rtbBox.Text = Výpis.ToString
        KryptonButton74.Enabled = True
        KryptonButton76.Enabled = True
        KryptonButton77.Enabled = True
    End Sub

    Private Sub KryptonButton76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton76.Click
        Try
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            KryptonMessageBox.Show("Nastavení stránky nelze otevřít: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton77.Click
        Try
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            KryptonMessageBox.Show("Náhled tisku nelze zobrazit: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton74.Click
        ' Náhled pod Mono nechá dokumentu svůj PreviewPrintController; tisk jde vždy na tiskárnu.
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
        Try
            If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
        Catch ex As Exception
            KryptonMessageBox.Show("Tisk se nezdařil: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' checkPrint drží pozici prvního dosud nevytištěného znaku výpisu.
    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        checkPrint = rtbBox.Print(checkPrint, rtbBox.TextLength, e)
        e.HasMorePages = checkPrint < rtbBox.TextLength
    End Sub

    '--- Umístění datových souborů -------------------------------------------------------------

    Private Sub rbVýchozí_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVýchozí.CheckedChanged
        If rbVýchozí.Checked Then tbNewPath.Text = My.Application.Info.DirectoryPath & "\" & My.User.Name
    End Sub

    Private Sub KryptonRadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonRadioButton2.CheckedChanged
        KryptonButton73.Enabled = KryptonRadioButton2.Checked
        If KryptonRadioButton2.Checked Then tbNewPath.Text = ""
    End Sub

    Private Sub KryptonButton73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton73.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then tbNewPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' Přesune data.ini a dataS.ini do nového umístění; když tam datové soubory už jsou, nabídne
    ''' Nahradit / Napojit.
    ''' </summary>
    Private Sub KryptonButton72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton72.Click
        If tbNewPath.Text = "" Then
            KryptonMessageBox.Show("Zvolte nové umístění datových souborů", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If tbNewPath.Text = lblAktualPath.Text Then Exit Sub
        If My.Computer.FileSystem.FileExists(tbNewPath.Text & "\data.ini") Or My.Computer.FileSystem.FileExists(tbNewPath.Text & "\dataS.ini") Then
            KryptonLabel53.Visible = True
            KryptonButton71.Visible = True
            KryptonButton70.Visible = True
            Exit Sub
        End If
        ZměnaUmístění(True)
    End Sub

    Private Sub KryptonButton71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton71.Click
        ZměnaUmístění(True)
    End Sub

    Private Sub KryptonButton70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton70.Click
        ZměnaUmístění(False)
    End Sub

    ''' <summary>
    ''' Přesunout = True: přesune datové soubory do tbNewPath (tamní přepíše). Pak zapíše [DataPath]
    ''' a napojí iniRemind a iniS na soubory v novém umístění jako Form1_Load.
    ''' </summary>
    Private Sub ZměnaUmístění(ByVal Přesunout As Boolean)
        Dim Původní As String = ini.ReadString("DataPath", My.User.Name, My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Try
            My.Computer.FileSystem.CreateDirectory(tbNewPath.Text)
            For Each Soubor As String In {"\data.ini", "\dataS.ini"}
                If Přesunout And My.Computer.FileSystem.FileExists(Původní & Soubor) Then My.Computer.FileSystem.MoveFile(Původní & Soubor, tbNewPath.Text & Soubor, True)
            Next
        Catch ex As Exception
            KryptonMessageBox.Show("Datové soubory se nepodařilo přesunout: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ini.Write("DataPath", My.User.Name, tbNewPath.Text)
        iniRemind = New workIni.IniReader(ini.ReadString("DataPath", My.User.Name, My.Application.Info.DirectoryPath & "\" & My.User.Name) & "\data.ini")
        iniS = New workIni.IniReader(ini.ReadString("DataPath", My.User.Name, My.Application.Info.DirectoryPath & "\" & My.User.Name) & "\dataS.ini")
        lblAktualPath.Text = tbNewPath.Text
        KryptonLabel53.Visible = False
        KryptonButton71.Visible = False
        KryptonButton70.Visible = False
    End Sub

    '--- Rozšíření -----------------------------------------------------------------------------

    ' Hodnoty [GeneralGG] čte rozšíření při svém startu; startFin brání zápisu už při sestavení formuláře.
    Private Sub KryptonCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckBox1.CheckedChanged
        If startFin Then ini.Write("GeneralGG", "OnTop", KryptonCheckBox1.Checked)
    End Sub

    Private Sub KryptonTrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonTrackBar1.ValueChanged
        If startFin Then ini.Write("GeneralGG", "Opac", KryptonTrackBar1.Value)
    End Sub

    ''' <summary>
    ''' Zapíše nebo odebere spuštění rozšíření při startu počítače (hodnota "Gold! RemindBoard" v klíči
    ''' Run). Když to nejde, ukáže linkAutoRunError a vrátí volbu podle KryptonLabel44.
    ''' </summary>
    Private Sub chStartup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chStartup.CheckedChanged
        If startFin = False Then Exit Sub
        Try
            If chStartup.Checked Then
                My.Computer.Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run").SetValue("Gold! RemindBoard", My.Application.Info.DirectoryPath & "\GoldRemindBoard2GG.exe")
            Else
                My.Computer.Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run").DeleteValue("Gold! RemindBoard", False)
            End If
            KryptonLabel44.Text = chStartup.Checked
            linkAutoRunError.Visible = False
        Catch ex As Exception
            linkAutoRunError.Visible = True
            startFin = False
            chStartup.Checked = KryptonLabel44.Text
            startFin = True
        End Try
    End Sub

    Private Sub linkAutoRunError_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkAutoRunError.LinkClicked
        KryptonMessageBox.Show("Spuštění rozšíření při startu počítače nelze nastavit ani zjistit." & vbNewLine & _
                               "Program nemá přístup k registru HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Run." & vbNewLine & _
                               "Spusťte program jako správce a volbu nastavte znovu.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Private Sub KryptonButton69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton69.Click
        ' Path.Combine: spuštěný program pod Mono hledá knihovny ve složce své cesty, "\" za ni nebere.
        Try
            Process.Start(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "GoldRemindBoard2GG.exe"))
        Catch ex As Exception
            KryptonMessageBox.Show("Vyskytl se problém při spouštění rozšíření: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
