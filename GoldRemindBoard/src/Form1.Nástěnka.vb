Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' Naplní panel detailu pro upomínku v lblDetailNázev: popis, datum vytvoření a plánu, zbývající
    ''' dny, periodu na tlačítku odložení, obrázky priority a průběh. Volá se i s Nothing, Nothing.
    ''' </summary>
    Private Sub lblDetailNázev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDetailNázev.TextChanged
        Dim Upomínka As String = lblDetailNázev.Text
        lblRbPopis.Text = "Popis: " & iniRemind.ReadString(Upomínka, "Description", "")
        Dim Plán As String = iniRemind.ReadString(Upomínka, "Date", "")
        Try
            Plán = CDate(Plán).ToShortDateString
        Catch ex As Exception
        End Try
        lblRbTextA01.Text = "Vytvořeno " & iniRemind.ReadString(Upomínka, "Created", "-?-") & vbCrLf & "Plánováno na " & Plán & vbCrLf & ZbývajícíPočetDnů(Upomínka)
        KryptonButton12.Text = "Odložit o periodu " & iniRemind.ReadInteger(Upomínka, "PeriodM", 0) & "M/" & iniRemind.ReadInteger(Upomínka, "PeriodD", 0) & "D"

        ' Obrázky priority zleva: Žádná, Nízká, Normální, Vysoká, Nejvyšší; zvolená svítí.
        Dim Priorita As String = iniRemind.ReadString(Upomínka, "Priority", "")
        RbPbPriorita1.Image = If(Priorita = "Žádná", My.Resources.pri_zadna, My.Resources.pri_zadna_free)
        RbPbPriorita2.Image = If(Priorita = "Nízká", My.Resources.pri_nizka, My.Resources.pri_nizka_free)
        RbPbPriorita3.Image = If(Priorita = "Normální", My.Resources.pri_normalni, My.Resources.pri_normalni_free)
        RbPbPriorita4.Image = If(Priorita = "Vysoká", My.Resources.pri_vysoka, My.Resources.pri_vysoka_free)
        RbPbPriorita5.Image = If(Priorita = "Nejvyšší", My.Resources.pri_nejvyssi, My.Resources.pri_nejvyssi_free)
        OznačeníProgressu()
        tempdatecontrol.Visible = False ' výběr data tlačítka Odložit patří předchozí upomínce
    End Sub

#Region " Filtry nástěnky "

    ''' <summary>
    ''' Zavře panel detailu a znovu sestaví nástěnku podle RemindTypFiltru a kategorie, jako to dělá
    ''' vstup na kartu 0.
    ''' </summary>
    Public Sub ObnovaNástěnky()
        lblDetailNázev.Text = ""
        Zmenšit()
        ReminderBoardCreator()
        Me.Refresh()
        Delay(150)
        SlidePriority()
    End Sub

    ''' <summary>
    ''' Nastaví filtr a nástěnku sestaví znovu. Zvolený filtr je nezaškrtnutý, ostatní zaškrtnuté,
    ''' jak je v návrháři nastaveno pro výchozí "Vše".
    ''' </summary>
    Sub FiltrUpomínek(ByVal Filtr As String, ByVal Tlačítko As ButtonSpecAny)
        RemindTypFiltru = Filtr
        btnMinulé.Checked = ButtonCheckState.CheckedNormal
        btnDnes.Checked = ButtonCheckState.CheckedNormal
        btnTýden.Checked = ButtonCheckState.CheckedNormal
        btnBudoucí.Checked = ButtonCheckState.CheckedNormal
        btnVše.Checked = ButtonCheckState.CheckedNormal
        Tlačítko.Checked = ButtonCheckState.UncheckedNormal
        ObnovaNástěnky()
    End Sub

    Private Sub btnMinulé_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinulé.Click
        FiltrUpomínek("Minulé", btnMinulé)
    End Sub

    Private Sub btnDnes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDnes.Click
        FiltrUpomínek("Dnes", btnDnes)
    End Sub

    Private Sub btnTýden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTýden.Click
        FiltrUpomínek("Týden", btnTýden)
    End Sub

    Private Sub btnBudoucí_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBudoucí.Click
        FiltrUpomínek("Budoucí", btnBudoucí)
    End Sub

    Private Sub btnVše_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVše.Click
        FiltrUpomínek("Vše", btnVše)
    End Sub

    ''' <summary>
    ''' Kategorie filtruje nástěnku; LoadCategories během plnění seznamu drží startFin False.
    ''' </summary>
    Private Sub cbKategorieFiltr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbKategorieFiltr.TextChanged
        If startFin Then ObnovaNástěnky()
    End Sub

#End Region

#Region " Dlaždice 12-60 "

    Private Sub RbImage12_Click(sender As Object, e As EventArgs) Handles RbImage12.Click, RbPanel12.Click, RbZbývá12.Click, RbNázev12.Click
        ExpandDetails("RbPanel12", RbNázev12.Text)
    End Sub

    Private Sub RbImage13_Click(sender As Object, e As EventArgs) Handles RbImage13.Click, RbPanel13.Click, RbZbývá13.Click, RbNázev13.Click
        ExpandDetails("RbPanel13", RbNázev13.Text)
    End Sub

    Private Sub RbImage14_Click(sender As Object, e As EventArgs) Handles RbImage14.Click, RbPanel14.Click, RbZbývá14.Click, RbNázev14.Click
        ExpandDetails("RbPanel14", RbNázev14.Text)
    End Sub

    Private Sub RbImage15_Click(sender As Object, e As EventArgs) Handles RbImage15.Click, RbPanel15.Click, RbZbývá15.Click, RbNázev15.Click
        ExpandDetails("RbPanel15", RbNázev15.Text)
    End Sub

    Private Sub RbImage16_Click(sender As Object, e As EventArgs) Handles RbImage16.Click, RbPanel16.Click, RbZbývá16.Click, RbNázev16.Click
        ExpandDetails("RbPanel16", RbNázev16.Text)
    End Sub

    Private Sub RbImage17_Click(sender As Object, e As EventArgs) Handles RbImage17.Click, RbPanel17.Click, RbZbývá17.Click, RbNázev17.Click
        ExpandDetails("RbPanel17", RbNázev17.Text)
    End Sub

    Private Sub RbImage18_Click(sender As Object, e As EventArgs) Handles RbImage18.Click, RbPanel18.Click, RbZbývá18.Click, RbNázev18.Click
        ExpandDetails("RbPanel18", RbNázev18.Text)
    End Sub

    Private Sub RbImage19_Click(sender As Object, e As EventArgs) Handles RbImage19.Click, RbPanel19.Click, RbZbývá19.Click, RbNázev19.Click
        ExpandDetails("RbPanel19", RbNázev19.Text)
    End Sub

    Private Sub RbImage20_Click(sender As Object, e As EventArgs) Handles RbImage20.Click, RbPanel20.Click, RbZbývá20.Click, RbNázev20.Click
        ExpandDetails("RbPanel20", RbNázev20.Text)
    End Sub

    Private Sub RbImage21_Click(sender As Object, e As EventArgs) Handles RbImage21.Click, RbPanel21.Click, RbZbývá21.Click, RbNázev21.Click
        ExpandDetails("RbPanel21", RbNázev21.Text)
    End Sub

    Private Sub RbImage22_Click(sender As Object, e As EventArgs) Handles RbImage22.Click, RbPanel22.Click, RbZbývá22.Click, RbNázev22.Click
        ExpandDetails("RbPanel22", RbNázev22.Text)
    End Sub

    Private Sub RbImage23_Click(sender As Object, e As EventArgs) Handles RbImage23.Click, RbPanel23.Click, RbZbývá23.Click, RbNázev23.Click
        ExpandDetails("RbPanel23", RbNázev23.Text)
    End Sub

    Private Sub RbImage24_Click(sender As Object, e As EventArgs) Handles RbImage24.Click, RbPanel24.Click, RbZbývá24.Click, RbNázev24.Click
        ExpandDetails("RbPanel24", RbNázev24.Text)
    End Sub

    Private Sub RbImage25_Click(sender As Object, e As EventArgs) Handles RbImage25.Click, RbPanel25.Click, RbZbývá25.Click, RbNázev25.Click
        ExpandDetails("RbPanel25", RbNázev25.Text)
    End Sub

    Private Sub RbImage26_Click(sender As Object, e As EventArgs) Handles RbImage26.Click, RbPanel26.Click, RbZbývá26.Click, RbNázev26.Click
        ExpandDetails("RbPanel26", RbNázev26.Text)
    End Sub

    Private Sub RbImage27_Click(sender As Object, e As EventArgs) Handles RbImage27.Click, RbPanel27.Click, RbZbývá27.Click, RbNázev27.Click
        ExpandDetails("RbPanel27", RbNázev27.Text)
    End Sub

    Private Sub RbImage28_Click(sender As Object, e As EventArgs) Handles RbImage28.Click, RbPanel28.Click, RbZbývá28.Click, RbNázev28.Click
        ExpandDetails("RbPanel28", RbNázev28.Text)
    End Sub

    Private Sub RbImage29_Click(sender As Object, e As EventArgs) Handles RbImage29.Click, RbPanel29.Click, RbZbývá29.Click, RbNázev29.Click
        ExpandDetails("RbPanel29", RbNázev29.Text)
    End Sub

    Private Sub RbImage30_Click(sender As Object, e As EventArgs) Handles RbImage30.Click, RbPanel30.Click, RbZbývá30.Click, RbNázev30.Click
        ExpandDetails("RbPanel30", RbNázev30.Text)
    End Sub

    Private Sub RbImage31_Click(sender As Object, e As EventArgs) Handles RbImage31.Click, RbPanel31.Click, RbZbývá31.Click, RbNázev31.Click
        ExpandDetails("RbPanel31", RbNázev31.Text)
    End Sub

    Private Sub RbImage32_Click(sender As Object, e As EventArgs) Handles RbImage32.Click, RbPanel32.Click, RbZbývá32.Click, RbNázev32.Click
        ExpandDetails("RbPanel32", RbNázev32.Text)
    End Sub

    Private Sub RbImage33_Click(sender As Object, e As EventArgs) Handles RbImage33.Click, RbPanel33.Click, RbZbývá33.Click, RbNázev33.Click
        ExpandDetails("RbPanel33", RbNázev33.Text)
    End Sub

    Private Sub RbImage34_Click(sender As Object, e As EventArgs) Handles RbImage34.Click, RbPanel34.Click, RbZbývá34.Click, RbNázev34.Click
        ExpandDetails("RbPanel34", RbNázev34.Text)
    End Sub

    Private Sub RbImage35_Click(sender As Object, e As EventArgs) Handles RbImage35.Click, RbPanel35.Click, RbZbývá35.Click, RbNázev35.Click
        ExpandDetails("RbPanel35", RbNázev35.Text)
    End Sub

    Private Sub RbImage36_Click(sender As Object, e As EventArgs) Handles RbImage36.Click, RbPanel36.Click, RbZbývá36.Click, RbNázev36.Click
        ExpandDetails("RbPanel36", RbNázev36.Text)
    End Sub

    Private Sub RbImage37_Click(sender As Object, e As EventArgs) Handles RbImage37.Click, RbPanel37.Click, RbZbývá37.Click, RbNázev37.Click
        ExpandDetails("RbPanel37", RbNázev37.Text)
    End Sub

    Private Sub RbImage38_Click(sender As Object, e As EventArgs) Handles RbImage38.Click, RbPanel38.Click, RbZbývá38.Click, RbNázev38.Click
        ExpandDetails("RbPanel38", RbNázev38.Text)
    End Sub

    Private Sub RbImage39_Click(sender As Object, e As EventArgs) Handles RbImage39.Click, RbPanel39.Click, RbZbývá39.Click, RbNázev39.Click
        ExpandDetails("RbPanel39", RbNázev39.Text)
    End Sub

    Private Sub RbImage40_Click(sender As Object, e As EventArgs) Handles RbImage40.Click, RbPanel40.Click, RbZbývá40.Click, RbNázev40.Click
        ExpandDetails("RbPanel40", RbNázev40.Text)
    End Sub

    Private Sub RbImage41_Click(sender As Object, e As EventArgs) Handles RbImage41.Click, RbPanel41.Click, RbZbývá41.Click, RbNázev41.Click
        ExpandDetails("RbPanel41", RbNázev41.Text)
    End Sub

    Private Sub RbImage42_Click(sender As Object, e As EventArgs) Handles RbImage42.Click, RbPanel42.Click, RbZbývá42.Click, RbNázev42.Click
        ExpandDetails("RbPanel42", RbNázev42.Text)
    End Sub

    Private Sub RbImage43_Click(sender As Object, e As EventArgs) Handles RbImage43.Click, RbPanel43.Click, RbZbývá43.Click, RbNázev43.Click
        ExpandDetails("RbPanel43", RbNázev43.Text)
    End Sub

    Private Sub RbImage44_Click(sender As Object, e As EventArgs) Handles RbImage44.Click, RbPanel44.Click, RbZbývá44.Click, RbNázev44.Click
        ExpandDetails("RbPanel44", RbNázev44.Text)
    End Sub

    Private Sub RbImage45_Click(sender As Object, e As EventArgs) Handles RbImage45.Click, RbPanel45.Click, RbZbývá45.Click, RbNázev45.Click
        ExpandDetails("RbPanel45", RbNázev45.Text)
    End Sub

    Private Sub RbImage46_Click(sender As Object, e As EventArgs) Handles RbImage46.Click, RbPanel46.Click, RbZbývá46.Click, RbNázev46.Click
        ExpandDetails("RbPanel46", RbNázev46.Text)
    End Sub

    Private Sub RbImage47_Click(sender As Object, e As EventArgs) Handles RbImage47.Click, RbPanel47.Click, RbZbývá47.Click, RbNázev47.Click
        ExpandDetails("RbPanel47", RbNázev47.Text)
    End Sub

    Private Sub RbImage48_Click(sender As Object, e As EventArgs) Handles RbImage48.Click, RbPanel48.Click, RbZbývá48.Click, RbNázev48.Click
        ExpandDetails("RbPanel48", RbNázev48.Text)
    End Sub

    Private Sub RbImage49_Click(sender As Object, e As EventArgs) Handles RbImage49.Click, RbPanel49.Click, RbZbývá49.Click, RbNázev49.Click
        ExpandDetails("RbPanel49", RbNázev49.Text)
    End Sub

    Private Sub RbImage50_Click(sender As Object, e As EventArgs) Handles RbImage50.Click, RbPanel50.Click, RbZbývá50.Click, RbNázev50.Click
        ExpandDetails("RbPanel50", RbNázev50.Text)
    End Sub

    Private Sub RbImage51_Click(sender As Object, e As EventArgs) Handles RbImage51.Click, RbPanel51.Click, RbZbývá51.Click, RbNázev51.Click
        ExpandDetails("RbPanel51", RbNázev51.Text)
    End Sub

    Private Sub RbImage52_Click(sender As Object, e As EventArgs) Handles RbImage52.Click, RbPanel52.Click, RbZbývá52.Click, RbNázev52.Click
        ExpandDetails("RbPanel52", RbNázev52.Text)
    End Sub

    Private Sub RbImage53_Click(sender As Object, e As EventArgs) Handles RbImage53.Click, RbPanel53.Click, RbZbývá53.Click, RbNázev53.Click
        ExpandDetails("RbPanel53", RbNázev53.Text)
    End Sub

    Private Sub RbImage54_Click(sender As Object, e As EventArgs) Handles RbImage54.Click, RbPanel54.Click, RbZbývá54.Click, RbNázev54.Click
        ExpandDetails("RbPanel54", RbNázev54.Text)
    End Sub

    Private Sub RbImage55_Click(sender As Object, e As EventArgs) Handles RbImage55.Click, RbPanel55.Click, RbZbývá55.Click, RbNázev55.Click
        ExpandDetails("RbPanel55", RbNázev55.Text)
    End Sub

    Private Sub RbImage56_Click(sender As Object, e As EventArgs) Handles RbImage56.Click, RbPanel56.Click, RbZbývá56.Click, RbNázev56.Click
        ExpandDetails("RbPanel56", RbNázev56.Text)
    End Sub

    Private Sub RbImage57_Click(sender As Object, e As EventArgs) Handles RbImage57.Click, RbPanel57.Click, RbZbývá57.Click, RbNázev57.Click
        ExpandDetails("RbPanel57", RbNázev57.Text)
    End Sub

    Private Sub RbImage58_Click(sender As Object, e As EventArgs) Handles RbImage58.Click, RbPanel58.Click, RbZbývá58.Click, RbNázev58.Click
        ExpandDetails("RbPanel58", RbNázev58.Text)
    End Sub

    Private Sub RbImage59_Click(sender As Object, e As EventArgs) Handles RbImage59.Click, RbPanel59.Click, RbZbývá59.Click, RbNázev59.Click
        ExpandDetails("RbPanel59", RbNázev59.Text)
    End Sub

    Private Sub RbImage60_Click(sender As Object, e As EventArgs) Handles RbImage60.Click, RbPanel60.Click, RbZbývá60.Click, RbNázev60.Click
        ExpandDetails("RbPanel60", RbNázev60.Text)
    End Sub

#End Region

#Region " Priorita a průběh v detailu "

    ''' <summary>
    ''' Zapíše prioritu otevřené upomínky a překreslí panel i dlaždici. Obrázky priority zůstanou
    ''' vypnuté, dokud timEnabledPriority nedoběhne (po dobu posunu ikony dlaždice).
    ''' </summary>
    Sub ZměnaPriority(ByVal Priorita As String)
        iniRemind.Write(lblDetailNázev.Text, "Priority", Priorita)
        RbPbPriorita1.Enabled = False
        RbPbPriorita2.Enabled = False
        RbPbPriorita3.Enabled = False
        RbPbPriorita4.Enabled = False
        RbPbPriorita5.Enabled = False
        ProvedeníZměnPriority(True)
        timEnabledPriority.Enabled = True
    End Sub

    Private Sub RbPbPriorita1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbPbPriorita1.Click
        ZměnaPriority("Žádná")
    End Sub

    Private Sub RbPbPriorita2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbPbPriorita2.Click
        ZměnaPriority("Nízká")
    End Sub

    Private Sub RbPbPriorita3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbPbPriorita3.Click
        ZměnaPriority("Normální")
    End Sub

    Private Sub RbPbPriorita4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbPbPriorita4.Click
        ZměnaPriority("Vysoká")
    End Sub

    Private Sub RbPbPriorita5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbPbPriorita5.Click
        ZměnaPriority("Nejvyšší")
    End Sub

    Private Sub timEnabledPriority_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timEnabledPriority.Tick
        timEnabledPriority.Enabled = False
        RbPbPriorita1.Enabled = True
        RbPbPriorita2.Enabled = True
        RbPbPriorita3.Enabled = True
        RbPbPriorita4.Enabled = True
        RbPbPriorita5.Enabled = True
    End Sub

    ''' <summary>
    ''' Zapíše průběh otevřené upomínky a překreslí panel i dlaždici; s vypnutým průběhem ("---")
    ''' dílky nereagují.
    ''' </summary>
    Sub ZměnaProgressu(ByVal Průběh As String)
        If iniRemind.ReadString(lblDetailNázev.Text, "Progress", "") = "---" Then Exit Sub
        iniRemind.Write(lblDetailNázev.Text, "Progress", Průběh)
        ProvedeníZměnPriority(False)
    End Sub

    Private Sub PbProgress0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbProgress0.Click
        ZměnaProgressu("000")
    End Sub

    Private Sub PbProgress1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbProgress1.Click
        ZměnaProgressu("020")
    End Sub

    Private Sub PbProgress2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbProgress2.Click
        ZměnaProgressu("040")
    End Sub

    Private Sub PbProgress3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbProgress3.Click
        ZměnaProgressu("050")
    End Sub

    Private Sub PbProgress4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbProgress4.Click
        ZměnaProgressu("060")
    End Sub

    Private Sub PbProgress5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbProgress5.Click
        ZměnaProgressu("080")
    End Sub

    Private Sub PbProgress6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbProgress6.Click
        ZměnaProgressu("100")
    End Sub

    ''' <summary>Vypne průběh ("---"), nebo ho znovu zapne od "000".</summary>
    Private Sub PbProgressX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PbProgressX.Click
        If iniRemind.ReadString(lblDetailNázev.Text, "Progress", "") = "---" Then
            iniRemind.Write(lblDetailNázev.Text, "Progress", "000")
        Else
            iniRemind.Write(lblDetailNázev.Text, "Progress", "---")
        End If
        ProvedeníZměnPriority(False)
    End Sub

#End Region

#Region " Odložení, smazání a úprava "

    ''' <summary>
    ''' Posune datum o PeriodD dnů a potom o PeriodM měsíců (jako "O periodu" na nástěnce v liště);
    ''' nulovou periodu odmítne.
    ''' </summary>
    Private Sub KryptonButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton12.Click
        If iniRemind.ReadInteger(lblDetailNázev.Text, "PeriodD", 0) + iniRemind.ReadInteger(lblDetailNázev.Text, "PeriodM", 0) = 0 Then
            KryptonMessageBox.Show("Nelze odložit o periodu (0D/0M)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim tempdate As Date = CDate(iniRemind.ReadString(lblDetailNázev.Text, "Date", ""))
        tempdate = tempdate.AddDays(iniRemind.ReadInteger(lblDetailNázev.Text, "PeriodD", 0))
        tempdate = tempdate.AddMonths(iniRemind.ReadInteger(lblDetailNázev.Text, "PeriodM", 0))
        iniRemind.Write(lblDetailNázev.Text, "Date", CStr(tempdate))
        ObnovaNástěnky()
    End Sub

    ''' <summary>První stisk ukáže tempdatecontrol s datem upomínky, druhý zapíše vybrané datum.</summary>
    Private Sub KryptonButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton18.Click
        If tempdatecontrol.Visible = False Then
            tempdatecontrol.Value = CDate(iniRemind.ReadString(lblDetailNázev.Text, "Date", ""))
            tempdatecontrol.Visible = True
            Exit Sub
        End If
        iniRemind.Write(lblDetailNázev.Text, "Date", CStr(tempdatecontrol.Value.Date))
        ObnovaNástěnky()
    End Sub

    Private Sub KryptonButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton19.Click
        iniRemind.DeleteSection(lblDetailNázev.Text)
        ObnovaNástěnky()
    End Sub

    ''' <summary>
    ''' Otevře upomínku v editoru: vstup na kartu 1 editor vyprázdní, zadaný název ji pak načte.
    ''' </summary>
    Private Sub KryptonButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton20.Click
        Dim Upomínka As String = lblDetailNázev.Text
        lblDetailNázev.Text = ""
        Zmenšit()
        XtraTabControl1.SelectedTabPageIndex = 1
        tbEditNázev.Text = Upomínka
    End Sub

#End Region

#Region " Panel svátků "

    ''' <summary>
    ''' Otevře lblHbPan01 pod dlaždicí svátku jako ExpandDetails u upomínek; druhý klik na týž
    ''' záznam panel zavře.
    ''' </summary>
    Public Sub HolyExpandDetails(ByVal VolajícíPanel As String, ByVal Záznam As String)
        If lblHolyNázev.Text = Záznam Then
            lblHolyNázev.Text = ""
            HolyZmenšit()
        Else
            If setGraphicsEffects = False Then
                lblHbPan01.BringToFront()
            Else
                HolyZmenšit()
            End If
            lblHolyNázev.Text = Záznam
            For I = 0 To Me.FlowLayoutPanel2.Controls.Count - 1
                If Me.FlowLayoutPanel2.Controls(I).Name = VolajícíPanel Then
                    Me.FlowLayoutPanel2.Controls.SetChildIndex(Me.lblHbPan01, I)
                End If
            Next
            If setGraphicsEffects = True Then
                lblHbPan01.Size = New Size(256, 9)
                Me.Refresh()
                lblHbPan01.Size = New Size(256, 18)
                Me.Refresh()
            End If
            lblHbPan01.Size = New Size(256, 27)
            Me.Refresh()
        End If
    End Sub

    Private Sub HbImage01_Click(sender As Object, e As EventArgs) Handles HbImage01.Click, HbPanel01.Click, HbZbývá01.Click, HbNázev01.Click
        HolyExpandDetails("HbPanel01", lbSvátkyLoad.Items(HolydayZobrazenoOd + 1))
    End Sub

    Private Sub HbImage02_Click(sender As Object, e As EventArgs) Handles HbImage02.Click, HbPanel02.Click, HbZbývá02.Click, HbNázev02.Click
        HolyExpandDetails("HbPanel02", lbSvátkyLoad.Items(HolydayZobrazenoOd + 2))
    End Sub

    Private Sub HbImage03_Click(sender As Object, e As EventArgs) Handles HbImage03.Click, HbPanel03.Click, HbZbývá03.Click, HbNázev03.Click
        HolyExpandDetails("HbPanel03", lbSvátkyLoad.Items(HolydayZobrazenoOd + 3))
    End Sub

    Private Sub HbImage04_Click(sender As Object, e As EventArgs) Handles HbImage04.Click, HbPanel04.Click, HbZbývá04.Click, HbNázev04.Click
        HolyExpandDetails("HbPanel04", lbSvátkyLoad.Items(HolydayZobrazenoOd + 4))
    End Sub

    Private Sub HbImage05_Click(sender As Object, e As EventArgs) Handles HbImage05.Click, HbPanel05.Click, HbZbývá05.Click, HbNázev05.Click
        HolyExpandDetails("HbPanel05", lbSvátkyLoad.Items(HolydayZobrazenoOd + 5))
    End Sub

    Private Sub HbImage06_Click(sender As Object, e As EventArgs) Handles HbImage06.Click, HbPanel06.Click, HbZbývá06.Click, HbNázev06.Click
        HolyExpandDetails("HbPanel06", lbSvátkyLoad.Items(HolydayZobrazenoOd + 6))
    End Sub

    Private Sub HbImage07_Click(sender As Object, e As EventArgs) Handles HbImage07.Click, HbPanel07.Click, HbZbývá07.Click, HbNázev07.Click
        HolyExpandDetails("HbPanel07", lbSvátkyLoad.Items(HolydayZobrazenoOd + 7))
    End Sub

    Private Sub HbImage08_Click(sender As Object, e As EventArgs) Handles HbImage08.Click, HbPanel08.Click, HbZbývá08.Click, HbNázev08.Click
        HolyExpandDetails("HbPanel08", lbSvátkyLoad.Items(HolydayZobrazenoOd + 8))
    End Sub

    Private Sub HbImage09_Click(sender As Object, e As EventArgs) Handles HbImage09.Click, HbPanel09.Click, HbZbývá09.Click, HbNázev09.Click
        HolyExpandDetails("HbPanel09", lbSvátkyLoad.Items(HolydayZobrazenoOd + 9))
    End Sub

    ''' <summary>
    ''' Záznam MMDDRRRR, dvě mezery, typ (S/N/O), mezera, jméno: panel ukáže nejbližší datum, typ a
    ''' u narozenin s rokem věk.
    ''' </summary>
    Private Sub lblHolyNázev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHolyNázev.TextChanged
        Dim Záznam As String = lblHolyNázev.Text
        If Záznam.Length < 12 Then Exit Sub
        Dim Typ As String = Záznam.Substring(10, 1)
        lblHbTyp.Text = If(Typ = "S", "Svátek", If(Typ = "N", "Narozeniny", "Ostatní"))
        Dim Datum As Date = DateSerial(Today.Year, Záznam.Substring(0, 2), Záznam.Substring(2, 2))
        If Datum < Today Then Datum = DateSerial(Today.Year + 1, Záznam.Substring(0, 2), Záznam.Substring(2, 2))
        lblHbPopis.Text = CStr(Datum)
        Dim Rok As String = Záznam.Substring(4, 4)
        If Typ = "N" And IsNumeric(Rok) And Rok <> "0000" Then
            Dim Věk As Integer = Datum.Year - CInt(Rok)
            lblHbNarKolik.Text = Věk & If(Věk = 1, " rok", If(Věk >= 2 And Věk <= 4, " roky", " let"))
        Else
            lblHbNarKolik.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Stránkuje po 9 záznamech v mezích, které hlídá "enabled šipek" v HolydayCreator (poslední
    ''' stránka začíná na Count - 10).
    ''' </summary>
    Private Sub btnHolydayNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHolydayNext.Click
        HolydayZobrazenoOd = Math.Min(HolydayZobrazenoOd + 9, lbSvátkyLoad.Items.Count - 10)
        StránkováníSvátků()
    End Sub

    Private Sub btnHolyDayPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHolyDayPreview.Click
        HolydayZobrazenoOd = Math.Max(HolydayZobrazenoOd - 9, 0)
        StránkováníSvátků()
    End Sub

    ''' <summary>
    ''' Překreslí svátky s ikonami nové stránky; na ně je posune až timSlideNextInterval po pauze,
    ''' jako po spuštění (Shown čeká 750 ms).
    ''' </summary>
    Sub StránkováníSvátků()
        lblHolyNázev.Text = ""
        startFin = False
        HolydayCreator(True)
        startFin = True
        timSlideNextInterval.Enabled = True
    End Sub

    Private Sub timSlideNextInterval_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSlideNextInterval.Tick
        timSlideNextInterval.Enabled = False
        SlidePriority()
    End Sub

#End Region
End Class

