Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.XtraEditors.Controls

Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' Naplní dlaždice RbPanel01–60 upomínkami z data.ini seřazenými podle data (řadí skrytý
    ''' templistbox1 podle klíče yyyyMMdd-Název jako v rozšíření), podle RemindTypFiltru a
    ''' kategorie v cbKategorieFiltr. Nepoužité dlaždice skryje.
    ''' </summary>
    Public Sub ReminderBoardCreator()
        templistbox1.Items.Clear()
        templistbox1.Sorted = True
        Dim Datum As Date
        For Each Upomínka As String In iniRemind.GetSectionNames()
            Try
                Datum = CDate(iniRemind.ReadString(Upomínka, "Date", ""))
            Catch ex As Exception
                Continue For
            End Try
            If RemindTypFiltru = "Minulé" And Datum >= Today Then Continue For
            If RemindTypFiltru = "Dnes" And Datum <> Today Then Continue For
            If RemindTypFiltru = "Týden" And (Datum < Today Or Datum > Today.AddDays(7)) Then Continue For
            If RemindTypFiltru = "Budoucí" And Datum <= Today Then Continue For
            If cbKategorieFiltr.Text <> "" And cbKategorieFiltr.Text <> "Vše" And iniRemind.ReadString(Upomínka, "Category", "nq47") <> cbKategorieFiltr.Text Then Continue For
            templistbox1.Items.Add(Datum.ToString("yyyyMMdd") & "-" & Upomínka)
        Next

        ' Oddělovač panToday1 stojí před první dlaždicí s dnešním nebo pozdějším datem.
        Dim Dnes As String = Today.ToString("yyyyMMdd")
        Dim PředDneškem As Integer = 0
        For i As Integer = 1 To 60
            Dim Panel As KryptonGroup = Me.Controls.Find("RbPanel" & i.ToString("00"), True)(0)
            Dim Název As KryptonLabel = Me.Controls.Find("RbNázev" & i.ToString("00"), True)(0)
            If i <= templistbox1.Items.Count Then
                Dim Upomínka As String = templistbox1.Items(i - 1).ToString.Remove(0, 9)
                If templistbox1.Items(i - 1).ToString.Substring(0, 8) < Dnes Then PředDneškem = i
                Název.Text = Upomínka
                CType(Me.Controls.Find("RbZbývá" & i.ToString("00"), True)(0), KryptonLabel).Text = ZbývajícíPočetDnů(Upomínka)
                Panel.StateCommon.Back.Color1 = ZbarveníPanelu(Upomínka)
                CType(Me.Controls.Find("RbImage" & i.ToString("00"), True)(0), ImageSlider).Images.Add(IkonaPriorit(Upomínka))
                Panel.Visible = True
            Else
                Název.Text = ""
                Panel.Visible = False
            End If
        Next
        panNačítáníNení.Visible = templistbox1.Items.Count = 0
        If templistbox1.Items.Count = 0 Then KryptonLabel34.Text = "Žádné upomínky"
        panToday1.Visible = ini.ReadBoolean("General", "Sep", True) And templistbox1.Items.Count > 0
        Dim Pozice As Integer = 0
        If PředDneškem > 0 Then Pozice = FlowLayoutPanel1.Controls.GetChildIndex(Me.Controls.Find("RbPanel" & PředDneškem.ToString("00"), True)(0)) + 1
        If FlowLayoutPanel1.Controls.GetChildIndex(panToday1) < Pozice Then Pozice -= 1
        FlowLayoutPanel1.Controls.SetChildIndex(panToday1, Pozice)
    End Sub

    ''' <summary>
    ''' Zavře panel detailu svátku lblHbPan01, jako Zmenšit zavírá lblRbPan01.
    ''' </summary>
    Public Sub HolyZmenšit()
        If lblHbPan01.Size.Height = 0 Then
            lblHbPan01.BringToFront()
        Else
            If setGraphicsEffects = True Then
                lblHbPan01.Size = New Size(256, 18)
                Me.Refresh()
                lblHbPan01.Size = New Size(256, 9)
                Me.Refresh()
            End If
            lblHbPan01.Size = New Size(256, 0)
            lblHbPan01.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Přidá zobrazeným svátkům ikonu jejich typu; SlidePriority je pak posune z ImgFree na ikonu.
    ''' </summary>
    Private Sub timAddIcons_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timAddIcons.Tick
        timAddIcons.Enabled = False
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 1 Then HbImage01.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 1).ToString.Substring(10, 1)))
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 2 Then HbImage02.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 2).ToString.Substring(10, 1)))
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 3 Then HbImage03.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 3).ToString.Substring(10, 1)))
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 4 Then HbImage04.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 4).ToString.Substring(10, 1)))
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 5 Then HbImage05.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 5).ToString.Substring(10, 1)))
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 6 Then HbImage06.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 6).ToString.Substring(10, 1)))
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 7 Then HbImage07.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 7).ToString.Substring(10, 1)))
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 8 Then HbImage08.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 8).ToString.Substring(10, 1)))
        If lbSvátkyLoad.Items.Count > HolydayZobrazenoOd + 9 Then HbImage09.Images.Add(ikonaHolyday(lbSvátkyLoad.Items(HolydayZobrazenoOd + 9).ToString.Substring(10, 1)))
    End Sub
End Class
