Imports System.IO
Imports System.IO.File
Imports System.Drawing.Imaging
Imports Gold_RemindBoard.ArrayFunctions
Imports System.Threading
Imports System.Web
Imports Gold_RemindBoard.Holydays
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports System.Net.Mail
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Postup druhé kontroly aktivace"

    Private Sub timOProgramu_Tick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) _
                           Handles timOProgramu.Tick
        If timOProgramu_ID_mess = 1 Then
            timOProgramu.Enabled = False
            Try
                lblOnlineAktivace.Text = "Stahování klíče"
                Me.Refresh()
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp.txt") Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                My.Computer.Network.DownloadFile( _
                        "http://notes-author.example/aktivace/71355.txt",
                        My.Application.Info.DirectoryPath & "\temp",
                          Nothing, Nothing, False, 99999, True)
                Try
                    nwebbrowser.Url = New Uri(actPointPage)
                Catch ex As Exception
                End Try

                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp") Then
                    My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\temp", "temp.txt")
                End If
                Dim rtbtempas As New RichTextBox
                rtbtempas.LoadFile(My.Application.Info.DirectoryPath & "\temp.txt", RichTextBoxStreamType.PlainText)
                If rtbtempas.Lines(0).Length > 20 Then
                    KryptonMessageBox.Show("Nepodařilo se získat aktivační klíč z internetu" & vbNewLine & "Zkuste to prosím později nebo využijte offline aktivaci", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ini.Write("Activate", "Key", rtbtempas.Lines(0))
                End If
                aktivováno = 1
                btnAktOnline.Enabled = False
                KryptonButton6.Enabled = False
                btnUložitKlíč.Enabled = False
                tbActOverMail.Enabled = False
                tbActOverKlic.Enabled = False
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                Catch ex As Exception
                    'chybné smazání
                End Try
                lblOnlineAktivace.Text = "Ověřování klíče"
                Me.Refresh()
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\temp.txt")
                Catch exx As Exception

                End Try
                KryptonMessageBox.Show("Nepodařilo se získat aktivační klíč z internetu" & vbNewLine & "Zkuste to prosím později nebo využijte offline aktivaci", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                btnAktOnline.Visible = True
            End Try
            timOProgramu.Enabled = True
            timOProgramu.Interval = 1000
            timOProgramu_ID_mess = 2
        ElseIf timOProgramu_ID_mess = 2 Then
            timOProgramu.Interval = 1000
            KontrolaAktivace()
            FinKontrolaAktivace()
            timOProgramu_ID_mess = 20
        ElseIf timOProgramu_ID_mess = 20 Then
            Me.Cursor = Cursors.Default
            timOProgramu.Enabled = False
            timOProgramu.Interval = 2000
            SlideAktiv_img.SlideNext()
            btnAktOnline.Visible = True
        ElseIf timOProgramu_ID_mess = 3 Then
            timOProgramu.Enabled = False
            If aktivováno = -1 Then
                SlideAktiv_img.Images.Add(My.Resources.Gen_ok_2)
                btnAktOnline.Enabled = False
                KryptonButton6.Enabled = False
                btnUložitKlíč.Enabled = False
                tbActOverMail.Enabled = False
                tbActOverKlic.Enabled = False
            Else
                btnUložitKlíč.Enabled = True
                btnAktOnline.Enabled = True
                SlideAktiv_img.Images.Add(My.Resources.Gen_ko_2)
            End If
            SlideAktiv_img.SlideNext()
        End If
    End Sub

    Private Sub btnAktOnline_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btnAktOnline.Click

        btnAktOnline.Visible = False
        lblOnlineAktivace.Text = "Příprava"
        Me.Refresh()
        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        SlideAktiv_img.SlideNext()
        Me.Cursor = Cursors.WaitCursor
        timOProgramu_ID_mess = 1
        timOProgramu.Enabled = True
    End Sub

#End Region


    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        Try
            Process.Start("http://notes-author-web.example/")
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku ""http://notes-author-web.example/"" : " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUložitKlíč.Click
        SlideAktiv_img.Images.Add(My.Resources.Gen_load_2)
        SlideAktiv_img.SlideNext()
        Me.Refresh()
        btnUložitKlíč.Enabled = False
        btnAktOnline.Enabled = False
        Try
            Dim cAKtuální As Boolean = True
            'vyčet z mailu
            Dim KVÝPOČTU As String = ""
            Dim cKOntrola As String = ""
            Dim PermAWVID As String
            tbActOverMail.Text = tbActOverMail.Text.ToUpper
            For i = 0 To 7
                If tbActOverMail.Text.Substring(i, 1) = "A" Or tbActOverMail.Text.Substring(i, 1) = "Z" Then
                    KVÝPOČTU &= 0
                ElseIf tbActOverMail.Text.Substring(i, 1) = "B" Or tbActOverMail.Text.Substring(i, 1) = "O" Then
                    KVÝPOČTU &= 7
                ElseIf tbActOverMail.Text.Substring(i, 1) = "C" Or tbActOverMail.Text.Substring(i, 1) = "N" Then
                    KVÝPOČTU &= 6
                ElseIf tbActOverMail.Text.Substring(i, 1) = "D" Or tbActOverMail.Text.Substring(i, 1) = "P" Then
                    KVÝPOČTU &= 8
                ElseIf tbActOverMail.Text.Substring(i, 1) = "E" Or tbActOverMail.Text.Substring(i, 1) = "Q" Then
                    KVÝPOČTU &= 1
                ElseIf tbActOverMail.Text.Substring(i, 1) = "F" Or tbActOverMail.Text.Substring(i, 1) = "R" Then
                    KVÝPOČTU &= 4
                ElseIf tbActOverMail.Text.Substring(i, 1) = "G" Or tbActOverMail.Text.Substring(i, 1) = "S" Then
                    KVÝPOČTU &= 1
                ElseIf tbActOverMail.Text.Substring(i, 1) = "H" Or tbActOverMail.Text.Substring(i, 1) = "T" Then
                    KVÝPOČTU &= 2
                ElseIf tbActOverMail.Text.Substring(i, 1) = "I" Or tbActOverMail.Text.Substring(i, 1) = "U" Then
                    KVÝPOČTU &= 3
                ElseIf tbActOverMail.Text.Substring(i, 1) = "J" Or tbActOverMail.Text.Substring(i, 1) = "V" Then
                    KVÝPOČTU &= 5
                ElseIf tbActOverMail.Text.Substring(i, 1) = "K" Or tbActOverMail.Text.Substring(i, 1) = "W" Then
                    KVÝPOČTU &= 7
                ElseIf tbActOverMail.Text.Substring(i, 1) = "L" Or tbActOverMail.Text.Substring(i, 1) = "X" Then
                    KVÝPOČTU &= 9
                ElseIf tbActOverMail.Text.Substring(i, 1) = "M" Or tbActOverMail.Text.Substring(i, 1) = "Y" Then
                    KVÝPOČTU &= 5
                Else
                    KVÝPOČTU &= 4
                End If
            Next
            cKOntrola = tbActOverKlic.Text.Replace("-", "")
            cKOntrola = Int(cKOntrola.Remove(0, 2)) / Int(cKOntrola.Substring(0, 2))
            If cKOntrola.Length = 11 Then
                cKOntrola = "0" & cKOntrola
            ElseIf cKOntrola.Length = 10 Then
                cKOntrola = "00" & cKOntrola
            ElseIf cKOntrola.Length = 9 Then
                cKOntrola = "000" & cKOntrola
            End If
            PermAWVID = cKOntrola
            cKOntrola = cKOntrola.Remove(8, 4)
            If cKOntrola = KVÝPOČTU Then
                'vStupní klíč je sstejný z testu OK
                'TEĎ KONTROLA UNI ID
                If oznaceniprogramu = PermAWVID.Substring(8, 4) Or PermAWVID.Substring(8, 4) = "9999" Then
                Else
                    KryptonMessageBox.Show("Klíč není určen pro tento program nebo verzi", _
                                           Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    timOProgramu_ID_mess = 3
                    timOProgramu.Enabled = True
                    Exit Sub
                End If

                If ini.ReadString("Activate", "Key", "") = tbActOverKlic.Text Then
                    'už je vložen toto stejný klíč
                    KryptonMessageBox.Show("Tento klíč je již vložen", _
                                           Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    timOProgramu_ID_mess = 3
                    timOProgramu.Enabled = True
                    Exit Sub
                End If

                cAKtuální = True
                'kontrola probihne immediate
                ini.Write("Activate", "Key", tbActOverKlic.Text)
                aktivováno = -1
            Else
                'zadaný klíč neodvtučuje niněmu z mailu
                cAKtuální = False
                KryptonMessageBox.Show("Chybný aktivační klíč", _
                                       Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            KryptonMessageBox.Show("Chyba ve vstupních datech. Zadejte je prosím znovu.", _
                                   Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        timOProgramu_ID_mess = 3
        timOProgramu.Enabled = True
    End Sub

    Private Sub btnAktualizovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktualizovat.Click
        Try
            Process.Start("http://notes-author.example/download/grb.exe")
        Catch ex As Exception
            KryptonMessageBox.Show("Chyba: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try
            Process.Start("http://notes-author.example/Kontakt.html")
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub tbPrůhlednost_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPrůhlednost.ValueChanged
        If aktivováno <> -1 Then
            Me.Opacity = tbPrůhlednost.Value / 100
            ini.Write("General", "Opac", tbPrůhlednost.Value)
        End If
    End Sub

    Private Sub chbOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOnTop.CheckedChanged
        Me.TopMost = chbOnTop.Checked
        ini.Write("General", "OnTop", chbOnTop.Checked)
    End Sub

    Private Sub chbOnTask_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOnTask.CheckedChanged
        Me.ShowInTaskbar = chbOnTask.Checked
        ini.Write("General", "OnTask", chbOnTask.Checked)
    End Sub

    Private Sub chbGrEff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbGrEff.CheckedChanged
        setGraphicsEffects = chbGrEff.Checked
        ini.Write("General", "GrEff", chbGrEff.Checked)
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then Exit Sub
        If Me.WindowState = FormWindowState.Maximized Then Exit Sub
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        If Me.Size.Width = (My.Computer.Screen.WorkingArea.Width / 2) Then Exit Sub
        ini.Write("General", "LocX", Me.Location.X)
        ini.Write("General", "LocY", Me.Location.Y)
        ini.Write("General", "SizX", Me.Size.Width)
        ini.Write("General", "SizY", Me.Size.Height)
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        KryptonMessageBox.Show("V případě problémů s výkonem doporučeno vypnout." & vbNewLine & _
                               "Tato změna se projeví při příštím startu programu.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub zápisJumplistu()
        Try
            MYjumplist = JumpList.CreateJumpList
            MYjumplist.ClearAllUserTasks()
            Dim appKategory As New JumpListCustomCategory("Úkoly")
            Dim appKategoryCustom As New JumpListCustomCategory("Nejoblíbenější poznámka")
            If ini.ReadString("JumpList", "Item1Name", "") <> "" And My.Computer.FileSystem.FileExists(ini.ReadString("JumpList", "Item1Path", "")) Then
                Dim appTSLink As JumpListLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
                appTSLink.Title = ini.ReadString("JumpList", "Item1Name", "")
                appTSLink.Arguments = """" & ini.ReadString("JumpList", "Item1Path", "") & """"
                appKategoryCustom.AddJumpListItems(appTSLink)
                MYjumplist.AddCustomCategories(appKategoryCustom)
            End If

            Dim appLink As JumpListLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            appLink.Title = "Aktivovat program"
            appLink.Arguments = "actme"

            ' Add this link to the custom category.
            appKategory.AddJumpListItems(appLink)

            Dim appLink2 As JumpListLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            appLink2.Title = "Zálohování poznámek"
            appLink2.Arguments = "backup"

            ' Add this link to the custom category.
            appKategory.AddJumpListItems(appLink2)

            Dim appLink3 As JumpListLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            appLink3.Title = "Manažer poznámek"
            appLink3.Arguments = "manager"

            ' Add this link to the custom category.
            appKategory.AddJumpListItems(appLink3)

            ' Add this category to the jump list.
            MYjumplist.AddCustomCategories(appKategory)

            Dim appKategoryOnline As New JumpListCustomCategory("Online")
            appKategoryOnline.AddJumpListItems(New JumpListLink("http://notes-author.example", "Navštívit web programu"))
            MYjumplist.AddCustomCategories(appKategoryOnline)

            ' Save this list to the system.
            MYjumplist.Refresh()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        If aktivováno = 0 Then
            panStavProgramu.Visible = True
            timStavProgramu.Enabled = True
            KryptonMessageBox.Show("Tato volba je v neaktivované verzi zablokována", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub panStavProgramu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles panStavProgramu.VisibleChanged
        If vyvoláníNeaktivace Then Exit Sub
        If panStavProgramu.Visible = False Then
            SlideAktivace.SlidePrev()
            SlideAktualizace.SlidePrev()
        End If
    End Sub

    Private Sub ButtonSpecAny4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny4.Click
        Try
            Process.Start(WebBrowser2.Url.ToString)
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Dim objectWB As New WebBrowser
            objectWB.Navigate("http://notes-author.example/appRun/GRB 35.html")
        Catch ex As Exception

        End Try
        Try
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Catch ex As Exception
        End Try

        ReminderBoardCreator()
        HolydayCreator(True)
        startFin = True


        FlowLayoutPanel1.Visible = True

        If KryptonLabel36.Text = "Načítání svátků" Then
            FlowLayoutPanel2.Visible = True
        End If
        Me.Refresh()
        Delay(750)
        SlidePriority()

    End Sub

End Class
