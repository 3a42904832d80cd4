Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Threading
Imports rtbPrint

Imports System.IO.StringReader
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region " Svátky funkce "

    Public Sub HolydayCreator(ByVal HolySlide As Boolean)
        HolyZmenšit()
        KryptonLabel36.Text = "Načítání svátků"
        lbSvátkyLoad.Items.Clear()
        lbSvátkyLoad.Sorted = True
        Dim i As Integer

        '--načítání svátků--

        Dim Dnes As String = Today.Month

        If Dnes < 10 Then
            Dnes = "0" & Today.Month
        Else
            Dnes = Today.Month
        End If

        If Today.Day < 10 Then
            Dnes = Dnes & "0" & Today.Day
        Else
            Dnes = Dnes & Today.Day
        End If

        lbSvátkyLoad.Items.Add(Dnes)

        Dim Záznam As String

        i = 0
        Do Until i > 999 '--nagies získat všechny svátky--
            Try
                Záznam = iniS.ReadString("SN_v2", "no" & i, "EscapeFromThis")
                If Záznam = "EscapeFromThis" Then
                    Exit Do
                End If
                lbSvátkyLoad.Items.Add(Záznam)

            Catch ex As Exception
            End Try
            i = i + 1
        Loop

        lbSvátkyLoad.Sorted = False
        For z = 0 To lbSvátkyLoad.Items.Count
            Try
                If lbSvátkyLoad.Items(0).ToString.Substring(0, 2) < Now.Month Or lbSvátkyLoad.Items(0).ToString.Substring(0, 2) = Now.Month And lbSvátkyLoad.Items(0).ToString.Substring(2, 2) < Now.Day Then
                    lbSvátkyLoad.Items.Add(lbSvátkyLoad.Items(0))
                    lbSvátkyLoad.Items.Remove(lbSvátkyLoad.Items(0))
                End If
            Catch ex As Exception

            End Try
        Next


        Try
            HbNázev01.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 1).ToString.Remove(0, 12)
            HbZbývá01.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 1).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 1).ToString.Substring(10, 1))
            HbPanel01.StateCommon.Back.Color1 = HolydayBarva(HbZbývá01.Text)
            HbPanel01.Visible = True
        Catch ex As Exception
            HbPanel01.Visible = False
        End Try
        Try
            HbNázev02.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 2).ToString.Remove(0, 12)
            HbZbývá02.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 2).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 2).ToString.Substring(10, 1))
            HbPanel02.StateCommon.Back.Color1 = HolydayBarva(HbZbývá02.Text)

            HbPanel02.Visible = True
        Catch ex As Exception
            HbPanel02.Visible = False
        End Try
        Try
            HbNázev03.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 3).ToString.Remove(0, 12)
            HbZbývá03.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 3).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 3).ToString.Substring(10, 1))
            HbPanel03.StateCommon.Back.Color1 = HolydayBarva(HbZbývá03.Text)
            HbPanel03.Visible = True
        Catch ex As Exception
            HbPanel03.Visible = False
        End Try
        Try
            HbNázev04.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 4).ToString.Remove(0, 12)
            HbZbývá04.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 4).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 4).ToString.Substring(10, 1))
            HbPanel04.StateCommon.Back.Color1 = HolydayBarva(HbZbývá04.Text)
            HbPanel04.Visible = True
        Catch ex As Exception
            HbPanel04.Visible = False
        End Try
        Try
            HbNázev05.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 5).ToString.Remove(0, 12)
            HbZbývá05.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 5).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 5).ToString.Substring(10, 1))
            HbPanel05.StateCommon.Back.Color1 = HolydayBarva(HbZbývá05.Text)
            HbPanel05.Visible = True
        Catch ex As Exception
            HbPanel05.Visible = False
        End Try
        Try
            HbNázev06.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 6).ToString.Remove(0, 12)
            HbZbývá06.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 6).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 6).ToString.Substring(10, 1))
            HbPanel06.StateCommon.Back.Color1 = HolydayBarva(HbZbývá06.Text)
            HbPanel06.Visible = True
        Catch ex As Exception
            HbPanel06.Visible = False
        End Try
        Try
            HbNázev07.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 7).ToString.Remove(0, 12)
            HbZbývá07.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 7).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 7).ToString.Substring(10, 1))
            HbPanel07.StateCommon.Back.Color1 = HolydayBarva(HbZbývá07.Text)
            HbPanel07.Visible = True
        Catch ex As Exception
            HbPanel07.Visible = False
        End Try
        Try
            HbNázev08.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 8).ToString.Remove(0, 12)
            HbZbývá08.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 8).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 8).ToString.Substring(10, 1))
            HbPanel08.StateCommon.Back.Color1 = HolydayBarva(HbZbývá08.Text)
            HbPanel08.Visible = True
        Catch ex As Exception
            HbPanel08.Visible = False
        End Try
        Try

            HbNázev09.Text = lbSvátkyLoad.Items(HolydayZobrazenoOd + 9).ToString.Remove(0, 12)
            HbZbývá09.Text = ZbývajícíHolydayPočetDnů(lbSvátkyLoad.Items(HolydayZobrazenoOd + 9).ToString.Substring(0, 4), lbSvátkyLoad.Items(HolydayZobrazenoOd + 9).ToString.Substring(10, 1))
            HbPanel09.StateCommon.Back.Color1 = HolydayBarva(HbZbývá09.Text)
            HbPanel09.Visible = True
        Catch ex As Exception
            HbPanel09.Visible = False
        End Try
        If lbSvátkyLoad.Items.Count = 1 Then
            FlowLayoutPanel2.Visible = False
            KryptonLabel36.Text = "Žádné svátky"
        ElseIf startFin Then
            FlowLayoutPanel2.Visible = True
        End If

        '--animace--
        If HolySlide Then
            timAddIcons_Tick(Nothing, Nothing)                   ' animace přidání ikon svátků.
        End If


        If startFin Then                            'Zalně po spuštění animace přidání svátků zkontolujena animace svátků
            Me.Refresh()
            SlidePriority()
        End If


        '--enabled šipek--
        If lbSvátkyLoad.Items.Count < 11 Then
            btnHolydayNext.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
            btnHolyDayPreview.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
        Else

            If lbSvátkyLoad.Items.Count = HolydayZobrazenoOd + 10 Then
                btnHolydayNext.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
            Else
                btnHolydayNext.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            End If
            If HolydayZobrazenoOd = 0 Then
                btnHolyDayPreview.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.False
            Else
                btnHolyDayPreview.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.True
            End If

        End If

    End Sub

    Public Function ZbývajícíHolydayPočetDnů(ByVal DatumString As String, ByVal ZnačkaNSO As String) As String
        Dim HolydayDatum As DateTime
        Dim intDaysLeft As Integer
        HolydayDatum = DateSerial(Now.Year, DatumString.Substring(0, 2), DatumString.Substring(2, 2))
        intDaysLeft = DateDiff(DateInterval.Day, Today, HolydayDatum)
        If intDaysLeft < 0 Then
            intDaysLeft = DateDiff(DateInterval.Day, Today, DateSerial(Now.Year + 1, DatumString.Substring(0, 2), DatumString.Substring(2, 2)))
        End If
        If intDaysLeft = 0 Then
            If ZnačkaNSO = "N" Then
                Return "Dnešní narozeniny"
            ElseIf ZnačkaNSO = "S" Then
                Return "Dnešní svátek"
            Else
                Return "Dnešní upomínka"
            End If
        ElseIf intDaysLeft = 1 Then
            Return "Zbývá 1 den"
        ElseIf intDaysLeft = 2 Then
            Return "Zbývají 2 dny"
        ElseIf intDaysLeft = 3 Then
            Return "Zbývají 3 dny"
        ElseIf intDaysLeft = 4 Then
            Return "Zbývají 4 dny"
        Else
            Return "Zbývá " & intDaysLeft & " dnů"
        End If
    End Function
    Public Function HolydayBarva(ByVal ZbývajícíDny As String) As Color
        Dim zbývajícíDen As Integer
        Select Case ZbývajícíDny
            Case "Dnešní narozeniny"
                Return Color.FromArgb(255, 100, 255)
            Case "Dnešní svátek"
                Return Color.FromArgb(255, 100, 255)
            Case "Dnešní upomínka"
                Return Color.FromArgb(255, 100, 255)
            Case "Zbývá 1 den"
                Return Color.FromArgb(255, 150, 255)
            Case "Zbývají 2 dny"
                Return Color.FromArgb(255, 150, 255)
            Case "Zbývají 3 dny"
                Return Color.FromArgb(255, 150, 255)
            Case "Zbývají 4 dny"
                Return Color.FromArgb(255, 190, 255)
            Case Else
                zbývajícíDen = Int(ZbývajícíDny.Replace("Zbývá ", "").Replace(" dnů", ""))
                If zbývajícíDen < 7 Then
                    Return Color.FromArgb(255, 190, 255)
                ElseIf zbývajícíDen < 14 Then
                    Return Color.FromArgb(255, 220, 255)
                Else
                    Return Color.FromArgb(255, 250, 255)
                End If
        End Select
    End Function

    Public Function ikonaHolyday(ByVal Písmeno As String) As Image
        If Písmeno = "S" Then
            Return My.Resources.calendar
        ElseIf Písmeno = "N" Then
            Return My.Resources.bithday
        ElseIf Písmeno = "O" Then
            Return My.Resources.star
        Else
            Return My.Resources._16_error
        End If
    End Function


#End Region


#Region "Neplacená verze"

    Private Sub timNeaktivováno_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timNeaktivováno.Tick
        timNeaktivováno.Enabled = False
        SlideAktualizace.SlideNext()
        SlideAktivace.SlideNext()
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        NeaktivovánoZobrazitStav()

        If aktivováno = 0 Then

        Else

        End If


    End Sub

    Public Sub NeaktivovánoZobrazitStav()

        If aktivováno = 0 Then
            vyvoláníNeaktivace = True
            panStavProgramu.Visible = False
            SlideAktualizace.Images.Clear()
            SlideAktivace.Images.Clear()
            SlideAktualizace.Images.Add(My.Resources.Gen_load_2)
            SlideAktivace.Images.Add(My.Resources.Gen_load_2)

            If Aktualizovat = 1 Then
                SlideAktualizace.Images.Add(My.Resources.Gen_ko_2)
            ElseIf Aktualizovat = 0 Then
                SlideAktualizace.Images.Add(My.Resources.Gen_ok_2)
            End If

            SlideAktivace.Images.Add(My.Resources.Gen_ko_2)

            timNeaktivováno.Enabled = True

            Me.Refresh()
            panStavProgramu.Visible = True

            vyvoláníNeaktivace = False

            ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Tuto akci lze použít pouze u aktivované verze." & vbNewLine & "Zvolte ""Vyřešit objevené problémy"" a aktivujte zdarma tento program." _
                                                                    , Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If

    End Sub

#End Region

    Public Sub Delay(ByVal dblMilisecs As Double)
        Dim time2 As DateTime
        time2 = Now.AddMilliseconds(dblMilisecs)
        Do Until Now > time2
            Application.DoEvents()
        Loop
    End Sub

End Class
