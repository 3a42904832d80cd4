Imports System.IO
Imports System.Windows.Forms
Imports Gold_RemindBoard.workIni
Imports Microsoft.Win32
Imports System.Net.Mail
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraTab

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        timOProgramu.Enabled = False
        Me.Cursor = Cursors.Default
        If XtraTabControl1.SelectedTabPageIndex <> 1 Then
            FlowLayoutPanel1.Visible = False
            FlowLayoutPanel2.Visible = False
        End If
        Me.Refresh()
        SlideAktual_img.Images.Clear()
        SlideAktual_img.Images.Add(My.Resources.Gen_load_2)

        SlideAktiv_img.Images.Clear()
        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        If XtraTabControl1.SelectedTabPageIndex = 5 Then
            lblAktualizovat.Text = "Probíhá hledání nové verze"
            btnAktualizovat.Visible = False
            btnAktOnline.Visible = True
            btnAktOnline.Enabled = False
            KryptonButton6.Enabled = False
            btnUložitKlíč.Enabled = False
            tbActOverMail.Enabled = False
            tbActOverKlic.Enabled = False
            panStavProgramu.Visible = False
            If btnUložitKlíč.Enabled = False Then
                SlideAktual_img.Images.Clear()
                SlideAktual_img.Images.Add(My.Resources.Gen_load_2)

                SlideAktiv_img.Images.Clear()
                SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
                Me.Refresh()
            End If
            Try
                bgwAktualizace.RunWorkerAsync()
            Catch ex As Exception
            End Try

        ElseIf XtraTabControl1.SelectedTabPageIndex = 4 Then
            WebBrowser2.Url = New Uri("http://remindboard.example/onlinehelp/grb35.html")
        ElseIf XtraTabControl1.SelectedTabPageIndex = 3 Then

            tbPrůhlednost.Value = ini.ReadInteger("General", "Opac", 100)
            Try
                My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Layout")
            Catch ex As Exception

            End Try
            cbLayouts.Items.Clear()
            cbLayouts.Items.Add("-Žádný styl-")
            For a = 1 To My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath & "\Layout").Count Step 1
                cbLayouts.Items.Add(My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath & "\Layout")(a - 1)).Name)
            Next
            cbLayouts.Text = ini.ReadString("Settings", "Layout", "-Žádný styl-")
        ElseIf XtraTabControl1.SelectedTabPageIndex = 1 Then
            tbEditNázev.Text = Nothing
            tbEditPopis.Text = Nothing
            tbEditPlán.Value = Today
            tbEditPriorita.Text = "Nezadáno"
            tbeditvytvořeno.Text = "-?-"
            numPerDen.Text = 0
            numPerMon.Text = 0
            tbEditNázev.Items.Clear()
            lblEditLast.Text = "Saved"
            chbOddělovač.Checked = ini.ReadString("General", "Sep", "True")
            chbZelenýProgress.Checked = ini.ReadString("General", "P100Green", "False")
            LoadSvátky()
            For i As Integer = 0 To iniRemind.GetSectionNames.Count - 1 Step 1
                tbEditNázev.Items.Add(iniRemind.GetSectionNames(i))
            Next
            iniRemind.ReadString(lblDetailNázev.Text, "Category", Nothing)
        ElseIf XtraTabControl1.SelectedTabPageIndex = 2 Then
            Try
                KryptonTrackBar1.Value = ini.ReadInteger("GeneralGG", "Opac", 100)
            Catch ex As Exception
                KryptonTrackBar1.Value = 100
            End Try
            KryptonCheckBox1.Checked = ini.ReadString("GeneralGG", "OnTop", "False")

            Try
                Dim CestaAutoRun As String = CStr(My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True).GetValue("Gold! RemindBoard", "nothing"))
                If My.Computer.FileSystem.FileExists(CestaAutoRun) Then
                    startFin = False
                    chStartup.Checked = True
                    KryptonLabel44.Text = "True"
                    startFin = True
                Else
                    chStartup.Checked = False
                    KryptonLabel44.Text = "False"
                End If
            Catch ex As Exception

                linkAutoRunError.Visible = True
                chStartup.Checked = False
            End Try
            lblAktualPath.Text = ini.ReadString("DataPath", My.User.Name, My.Application.Info.DirectoryPath & "\" & My.User.Name)


        ElseIf XtraTabControl1.SelectedTabPageIndex = 0 Then
            KryptonLabel36.Text = "Načítání svátků"
            startFin = False
            ReminderBoardCreator()
            HolydayCreator(False)
            startFin = True
            FlowLayoutPanel1.Visible = True
            If KryptonLabel36.Text = "Načítání svátků" Then FlowLayoutPanel2.Visible = True
            Me.Refresh()
            Delay(150)
            SlidePriority()

            LoadCategories()
        End If
    End Sub

    Public Sub LoadCategories()
        Dim VybranýFiltr As String = cbKategorieFiltr.Text
        cbKategorieFiltr.Items.Clear()
        cbKategorie.Items.Clear()
        Dim tempIni As New IniReader(My.Application.Info.DirectoryPath & "\kat.temp")
        For i As Long = 0 To iniRemind.GetSectionNames.Count - 1 Step 1
            tempIni.Write(iniRemind.ReadString(iniRemind.GetSectionNames(i), "Category", "nq47"), "cat", "add")
        Next
        cbKategorie.Sorted = True
        cbKategorieFiltr.Sorted = True
        For i As Long = 0 To tempIni.GetSectionNames.Count - 1 Step 1
            cbKategorie.Items.Add(tempIni.GetSectionNames(i))
            cbKategorieFiltr.Items.Add(tempIni.GetSectionNames(i))
        Next
        cbKategorie.Sorted = False
        cbKategorieFiltr.Sorted = False
        cbKategorieFiltr.Items.Add("Vše")
        Try
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\kat.temp")
        Catch ex As Exception

        End Try
        startFin = False
        cbKategorieFiltr.Text = VybranýFiltr
        startFin = True
    End Sub

    Public Sub KontrolaAktualizace()
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") Then
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            End If
            My.Computer.Network.DownloadFile("http://remindboard.example/aktual/vergrb.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 99999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") Then
                My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt")
            End If
            Try
                FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
                netverze = LineInput(1)
                FileClose(1)
            Catch ex As Exception
                FileClose(1)
                netverze = "0.01"
            End Try

        Catch ex As Exception
            netverze = "0.01"
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            Catch ex1 As Exception

            End Try
        End Try
    End Sub
    Public Sub KontrolaAktivace()
        Dim retezec As String = ini.ReadString("Activate", "Key", "0100-1000-0000-1111")
        Try
            retezec = retezec.Replace("-", "")
            retezec = Microsoft.VisualBasic.Int(retezec.Remove(0, 2)) / Microsoft.VisualBasic.Int(retezec.Substring(0, 2))
            If retezec.Length = 11 Then
                retezec = "0" & retezec
            ElseIf retezec.Length = 10 Then
                retezec = "00" & retezec
            ElseIf retezec.Length = 9 Then
                retezec = "000" & retezec
            End If
            retezec = retezec.Substring(8, 4)

            If retezec = oznaceniprogramu Or retezec = "9999" Then
                aktivováno = 1
            Else : aktivováno = 0
            End If
        Catch ex As Exception
            aktivováno = 0
        End Try


    End Sub

    Private Sub bgwAktualizace_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwAktualizace.DoWork
        KontrolaAktivace()
        KontrolaAktualizace()

    End Sub
    Public Sub FinKontrolaAktivace()
        If aktivováno = 1 Then
            SlideAktivace.Images.Add(My.Resources.Gen_ok_2)
            SlideAktiv_img.Images.Add(My.Resources.Gen_ok_2)
        Else
            SlideAktivace.Images.Add(My.Resources.Gen_ko_2)
            SlideAktiv_img.Images.Add(My.Resources.Gen_ko_2)
        End If
        timStavProgramu.Enabled = True

        Dim [static] As Boolean = False
        If Aktualizovat = 1 Then [static] = True
        If aktivováno = 0 Then
            [static] = True
            KryptonButton6.Enabled = True
            tbActOverMail.Enabled = True
            tbActOverKlic.Enabled = True
        End If
        If [static] = True Then
            btnVyřešit.Enabled = True
            If XtraTabControl1.SelectedTabPageIndex <> 5 Then
                panStavProgramu.Visible = True
            End If
        End If


    End Sub
    Private Sub bgwAktualizace_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwAktualizace.RunWorkerCompleted
        If netverze.Length > 10 Then
            netverze = "0.01"
            btnAktualizovat.Text = "Kontrolu nelze dokončit"
        ElseIf netverze = "0.01" Then
            btnAktualizovat.Text = "Kontrolu nelze dokončit"
        ElseIf Val(netverze) > Val(pcverze) Then
            Aktualizovat = 1
            SlideAktualizace.Images.Add(My.Resources.Gen_ko_2)
            SlideAktual_img.Images.Add(My.Resources.Gen_ko_2)
            btnAktualizovat.Text = "Novější verze uvolněna"
        ElseIf Val(netverze) <= Val(pcverze) Then
            Aktualizovat = 0
            SlideAktualizace.Images.Add(My.Resources.Gen_ok_2)
            SlideAktual_img.Images.Add(My.Resources.Gen_ok_2)
            btnAktualizovat.Text = "Program je aktuální"

        End If
        FinKontrolaAktivace()
    End Sub


    Private Sub timAktualizace_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timAktualizace.Tick
        Try
            timAktualizace.Enabled = False
            bgwAktualizace.RunWorkerAsync()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub timStavProgramu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timStavProgramu.Tick
        timStavProgramu.Enabled = False
        SlideAktualizace.SlideNext()
        SlideAktiv_img.SlideNext()
        SlideAktivace.SlideNext()
        SlideAktual_img.SlideNext()
        If aktivováno = 0 Then
            btnAktOnline.Enabled = True
            btnUložitKlíč.Enabled = True
        End If
        If SlideAktiv_img.Images.Count = 3 Then
            SlideAktiv_img.Images.RemoveAt(2)
        End If
        If lblAktualizovat.Text = "Probíhá hledání nové verze" Then
            If btnAktualizovat.Text = "Novější verze uvolněna" Then
                lblAktualizovat.Text = btnAktualizovat.Text
                btnAktualizovat.Visible = True
                btnAktualizovat.Text = "Aktualizovat"
            ElseIf btnAktualizovat.Text = "Program je aktuální" Then
                btnAktualizovat.Visible = False
                lblAktualizovat.Text = "Program je aktuální"
            Else
                btnAktualizovat.Visible = False
                lblAktualizovat.Text = "Kontrolu nelze dokončit"
            End If
        End If

    End Sub
End Class
