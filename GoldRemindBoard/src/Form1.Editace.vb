Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>Upomínka načtená do editoru ("" = nová); podle ní TextChanged pozná přejmenování.</summary>
    Dim NačtenáUpomínka As String = ""
    ''' <summary>Typ záznamu svátků: N narozeniny, S svátek, O ostatní.</summary>
    Dim TypSvátku As String = "O"

#Region " Editace upomínky "

    ''' <summary>
    ''' Název vybraný ze seznamu (i nastavený tlačítkem Upravit) načte upomínku do polí, psaný
    ''' název ne; změněný název načtené upomínky ukáže volby Zachovat obě / Nahradit původní.
    ''' </summary>
    Private Sub tbEditNázev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditNázev.TextChanged, tbEditNázev.SelectedIndexChanged
        Dim Název As String = tbEditNázev.Text
        lblEditLast.Visible = False
        If Název = "" Then
            NačtenáUpomínka = ""
        ElseIf Název <> NačtenáUpomínka And CStr(tbEditNázev.SelectedItem) = Název And iniRemind.GetSectionNames.Contains(Název) Then
            NačtenáUpomínka = Název
            tbEditPopis.Text = iniRemind.ReadString(Název, "Description", "")
            Try
                tbEditPlán.Value = CDate(iniRemind.ReadString(Název, "Date", ""))
            Catch ex As Exception
            End Try
            tbEditPriorita.Text = iniRemind.ReadString(Název, "Priority", "Nezadáno")
            numPerDen.Value = iniRemind.ReadInteger(Název, "PeriodD", 0)
            numPerMon.Value = iniRemind.ReadInteger(Název, "PeriodM", 0)
            cbKategorie.Text = iniRemind.ReadString(Název, "Category", "")
            tbeditvytvořeno.Text = iniRemind.ReadString(Název, "Created", "-?-")
        End If
        btnNahradit.Visible = NačtenáUpomínka <> "" And Název <> NačtenáUpomínka
    End Sub

    Private Sub btnNahradit_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNahradit.VisibleChanged
        lblDošloKeZměně.Visible = btnNahradit.Visible
        btnZachovat.Visible = btnNahradit.Visible
        btnZrušit.Visible = btnNahradit.Visible
        btnUložit.Enabled = Not btnNahradit.Visible
    End Sub

    ''' <summary>
    ''' Zapíše pole editoru do sekce data.ini podle názvu. Původní (když není "") se smaže a jeho
    ''' průběh přejde na nový název.
    ''' </summary>
    Private Sub UložUpomínku(ByVal Původní As String)
        Dim Název As String = tbEditNázev.Text.Trim
        If Název = "" Then
            KryptonMessageBox.Show("Zadejte název upomínky.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If Původní <> "" Then
            Dim Průběh As String = iniRemind.ReadString(Původní, "Progress", "")
            If Průběh <> "" Then iniRemind.Write(Název, "Progress", Průběh)
            iniRemind.DeleteSection(Původní)
        End If
        Dim Kategorie As String = cbKategorie.Text
        iniRemind.Write(Název, "Date", CStr(tbEditPlán.Value.Date))
        iniRemind.Write(Název, "Priority", tbEditPriorita.Text)
        iniRemind.Write(Název, "PeriodD", numPerDen.Value)
        iniRemind.Write(Název, "PeriodM", numPerMon.Value)
        iniRemind.Write(Název, "Category", If(Kategorie = "", "nq47", Kategorie))
        iniRemind.Write(Název, "Description", tbEditPopis.Text)
        iniRemind.Write(Název, "Created", If(tbeditvytvořeno.Text = "-?-", CStr(Today), tbeditvytvořeno.Text))
        tbeditvytvořeno.Text = iniRemind.ReadString(Název, "Created", "-?-")
        NačtenáUpomínka = Název
        tbEditNázev.Items.Clear()
        tbEditNázev.Items.AddRange(iniRemind.GetSectionNames.ToArray)
        tbEditNázev.Text = Název
        btnNahradit.Visible = False
        LoadCategories()
        cbKategorie.Text = Kategorie
        lblEditLast.Text = "Uloženo"
        lblEditLast.Visible = True
    End Sub

    Private Sub btnUložit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUložit.Click
        UložUpomínku("")
    End Sub

    Private Sub btnZachovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZachovat.Click
        UložUpomínku("")
    End Sub

    Private Sub btnNahradit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNahradit.Click
        UložUpomínku(NačtenáUpomínka)
    End Sub

    ''' <summary>Vyprázdní editor jako vstup na kartu.</summary>
    Private Sub btnZrušit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZrušit.Click
        XtraTabControl1_SelectedPageChanged(Nothing, Nothing)
    End Sub

    Private Sub KryptonLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel2.LinkClicked
        KryptonMessageBox.Show("Název označuje upomínku na nástěnce a musí být vyplněn." & vbNewLine & _
                               "Výběrem existujícího názvu ze seznamu se upomínka načte k úpravě.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub KryptonLinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel3.LinkClicked
        KryptonMessageBox.Show("Krátký popis (nejvýše 35 znaků) se zobrazí v detailu upomínky.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub KryptonLinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel4.LinkClicked
        KryptonMessageBox.Show("Perioda udává, o kolik měsíců a dnů posune upomínku tlačítko ""Odložit o periodu""." & vbNewLine & _
                               "Při nulové periodě nelze upomínku o periodu odložit.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub chbZelenýProgress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbZelenýProgress.CheckedChanged
        ini.Write("General", "P100Green", chbZelenýProgress.Checked)
    End Sub

    Private Sub chbOddělovač_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOddělovač.CheckedChanged
        ini.Write("General", "Sep", chbOddělovač.Checked)
    End Sub

#End Region

#Region " Svátky a narozeniny "

    ''' <summary>
    ''' Naplní seznam lbSvátky záznamy dataS.ini [SN_v2] no0, no1, … až po první chybějící klíč.
    ''' </summary>
    Sub LoadSvátky()
        lbSvátky.Items.Clear()
        For i As Integer = 0 To 999
            Dim Záznam As String = iniS.ReadString("SN_v2", "no" & i, "EscapeFromThis")
            If Záznam = "EscapeFromThis" Then Exit For
            lbSvátky.Items.Add(Záznam)
        Next
    End Sub

    ''' <summary>Přepíše [SN_v2] podle lbSvátky: klíče no0, no1, … bez mezery.</summary>
    Sub ZapišSvátky()
        iniS.DeleteSection("SN_v2")
        For i As Integer = 0 To lbSvátky.Items.Count - 1
            iniS.Write("SN_v2", "no" & i, lbSvátky.Items(i))
        Next
    End Sub

    ''' <summary>
    ''' Záznam z polí: MMDD, rok narození (0000 mimo narozeniny), dvě mezery, typ, mezera, jméno;
    ''' Nothing (se zprávou), když chybí jméno.
    ''' </summary>
    Function ZáznamSvátku() As String
        If tbJméno.Text.Trim = "" Then
            KryptonMessageBox.Show("Zadejte jméno.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return Nothing
        End If
        Return tbDate.Value.ToString("MMdd") & If(TypSvátku = "N", CInt(numRoky.Value).ToString("0000"), "0000") & "  " & TypSvátku & " " & tbJméno.Text.Trim
    End Function

    ''' <summary>Vybraný záznam přenese do polí.</summary>
    Private Sub lbSvátky_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSvátky.SelectedIndexChanged
        KryptonButton66.Enabled = lbSvátky.SelectedIndex >= 0
        If lbSvátky.SelectedIndex < 0 Then Exit Sub
        Dim Záznam As String = lbSvátky.SelectedItem
        Try
            tbDate.Value = New Date(2000, Záznam.Substring(0, 2), Záznam.Substring(2, 2)) ' přestupný rok kvůli 29.2.
            numRoky.Value = Záznam.Substring(4, 4)
        Catch ex As Exception
        End Try
        rbNar.Checked = Záznam.Substring(10, 1) = "N"
        rbSva.Checked = Záznam.Substring(10, 1) = "S"
        rbOst.Checked = Not rbNar.Checked And Not rbSva.Checked
        tbJméno.Text = Záznam.Remove(0, 12)
    End Sub

    Private Sub KryptonButton67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton67.Click
        Dim Záznam As String = ZáznamSvátku()
        If Záznam Is Nothing Then Exit Sub
        lbSvátky.Items.Add(Záznam)
        ZapišSvátky()
    End Sub

    Private Sub KryptonButton66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton66.Click
        Dim Záznam As String = ZáznamSvátku()
        If Záznam Is Nothing Or lbSvátky.SelectedIndex < 0 Then Exit Sub
        lbSvátky.Items.RemoveAt(lbSvátky.SelectedIndex)
        lbSvátky.Items.Add(Záznam)
        ZapišSvátky()
    End Sub

    Private Sub KryptonButton65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton65.Click
        If lbSvátky.SelectedIndex < 0 Then Exit Sub
        lbSvátky.Items.RemoveAt(lbSvátky.SelectedIndex)
        ZapišSvátky()
    End Sub

    ''' <summary>Zvolené jméno z kalendáře ("Jméno MMDD") přenese do tbJméno a tbDate.</summary>
    Private Sub ButtonSpecAny2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny2.Click
        Dim Položka As String = KryptonComboBox1.Text
        If Položka = "" Then Exit Sub
        tbJméno.Text = Položka.Remove(Položka.Length - 5)
        tbDate.Value = New Date(2000, Položka.Substring(Položka.Length - 4, 2), Položka.Substring(Položka.Length - 2)) ' přestupný rok kvůli 29.2.
    End Sub

    Private Sub rbNar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNar.CheckedChanged
        If rbNar.Checked Then TypSvátku = "N"
        numRoky.Visible = rbNar.Checked
    End Sub

    Private Sub rbSva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSva.CheckedChanged
        If rbSva.Checked Then TypSvátku = "S"
    End Sub

    Private Sub rbOst_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOst.CheckedChanged
        If rbOst.Checked Then TypSvátku = "O"
    End Sub

#End Region
End Class
