' Drives the reminder board's tiles and the one shared detail panel lblRbPan01, which opens under
' whichever tile is clicked. Reminder data are read from iniRemind by reminder name (keys
' Priority, Progress, Date), and the green-when-complete option comes from ini's
' General/P100Green. The Czech priority strings pick the tile colour, the detail colour and the
' icon, and the Date gives a Czech countdown text. A tile click calls ExpandDetails, which stores
' the reminder name in lblDetailNázev, moves the detail panel to sit after the tile in
' FlowLayoutPanel1 and then calls Zvětšit, which reads that name back for its colours, so the
' label must be set first. Zmenšit and Zvětšit collapse and grow the panel, stepping through
' in-between heights only when setGraphicsEffects is True.
Imports ComponentFactory.Krypton.Toolkit
Imports Microsoft.Win32
Imports System.Drawing.Image

Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' Calls SlideNext on all 60 RbImage tiles and then on the 9 HbImage controls, in numeric
    ''' order. A new tile control only takes part if it is added here by hand.
    ''' </summary>
    Public Sub SlidePriority()
        Me.RbImage01.SlideNext()
        Me.RbImage02.SlideNext()
        Me.RbImage03.SlideNext()
        Me.RbImage04.SlideNext()
        Me.RbImage05.SlideNext()
        Me.RbImage06.SlideNext()
        Me.RbImage07.SlideNext()
        Me.RbImage08.SlideNext()
        Me.RbImage09.SlideNext()
        Me.RbImage10.SlideNext()
        Me.RbImage11.SlideNext()
        Me.RbImage12.SlideNext()
        Me.RbImage13.SlideNext()
        Me.RbImage14.SlideNext()
        Me.RbImage15.SlideNext()
        Me.RbImage16.SlideNext()
        Me.RbImage17.SlideNext()
        Me.RbImage18.SlideNext()
        Me.RbImage19.SlideNext()
        Me.RbImage20.SlideNext()
        Me.RbImage21.SlideNext()
        Me.RbImage22.SlideNext()
        Me.RbImage23.SlideNext()
        Me.RbImage24.SlideNext()
        Me.RbImage25.SlideNext()
        Me.RbImage26.SlideNext()
        Me.RbImage27.SlideNext()
        Me.RbImage28.SlideNext()
        Me.RbImage29.SlideNext()
        Me.RbImage30.SlideNext()
        Me.RbImage31.SlideNext()
        Me.RbImage32.SlideNext()
        Me.RbImage33.SlideNext()
        Me.RbImage34.SlideNext()
        Me.RbImage35.SlideNext()
        Me.RbImage36.SlideNext()
        Me.RbImage37.SlideNext()
        Me.RbImage38.SlideNext()
        Me.RbImage39.SlideNext()
        Me.RbImage40.SlideNext()
        Me.RbImage41.SlideNext()
        Me.RbImage42.SlideNext()
        Me.RbImage43.SlideNext()
        Me.RbImage44.SlideNext()
        Me.RbImage45.SlideNext()
        Me.RbImage46.SlideNext()
        Me.RbImage47.SlideNext()
        Me.RbImage48.SlideNext()
        Me.RbImage49.SlideNext()
        Me.RbImage50.SlideNext()
        Me.RbImage51.SlideNext()
        Me.RbImage52.SlideNext()
        Me.RbImage53.SlideNext()
        Me.RbImage54.SlideNext()
        Me.RbImage55.SlideNext()
        Me.RbImage56.SlideNext()
        Me.RbImage57.SlideNext()
        Me.RbImage58.SlideNext()
        Me.RbImage59.SlideNext()
        Me.RbImage60.SlideNext()

        Me.HbImage01.SlideNext()
        Me.HbImage02.SlideNext()
        Me.HbImage03.SlideNext()
        Me.HbImage04.SlideNext()
        Me.HbImage05.SlideNext()
        Me.HbImage06.SlideNext()
        Me.HbImage07.SlideNext()
        Me.HbImage08.SlideNext()
        Me.HbImage09.SlideNext()
    End Sub
    ''' <summary>
    ''' Returns the tile background for a reminder. This is a tint chosen by the Priority string, or
    ''' PaleGreen when Progress is exactly "100" and the General/P100Green option is on. Example:
    ''' Priority "Vysoká" with Progress "100" gives PaleGreen when the option is True, and
    ''' (233,192,255) otherwise.
    ''' </summary>
    Public Function ZbarveníPanelu(ByVal NázevUpomínky As String) As System.Drawing.Color
        Dim Priorita As String
        Priorita = iniRemind.ReadString(NázevUpomínky, "Priority", "")
        ' Slot 0 holds the priority colour and slot 1 the completion colour. Both start as the
        ' default Color, so a Priority outside the six listed strings, including the "" returned
        ' for a missing key, yields that default.
        Dim Barva(1) As System.Drawing.Color


        ' Only the exact text "100" counts as complete; "100%" or " 100" do not.
        If iniRemind.ReadString(NázevUpomínky, "Progress", "") = "100" Then
            Barva(1) = System.Drawing.Color.PaleGreen
        End If

        If Priorita = "Nezadáno" Then
            Barva(0) = System.Drawing.Color.FromArgb(237, 237, 237)
        ElseIf Priorita = "Nízká" Then
            Barva(0) = System.Drawing.Color.FromArgb(192, 192, 255)
        ElseIf Priorita = "Normální" Then
            Barva(0) = System.Drawing.Color.FromArgb(213, 192, 255)
        ElseIf Priorita = "Vysoká" Then
            Barva(0) = System.Drawing.Color.FromArgb(233, 192, 255)
        ElseIf Priorita = "Nejvyšší" Then
            Barva(0) = System.Drawing.Color.FromArgb(255, 192, 254)
        ElseIf Priorita = "Žádná" Then
            Barva(0) = System.Drawing.Color.FromArgb(192, 211, 255)
        End If


        ' Barva(1) can only be the default or PaleGreen here, so this test just means "is the
        ' reminder complete". The option is read only in that case.
        If Barva(1) = System.Drawing.Color.PaleGreen Then
            If ini.ReadBoolean("General", "P100Green", False) = True Then
                Return Barva(1)
            Else
                Return Barva(0)
            End If
        Else
            Return Barva(0)
        End If

    End Function
    ''' <summary>
    ''' Detail-panel version of ZbarveníPanelu with lighter tints of the same six priorities; for
    ''' example "Nízká" gives (224,224,255) instead of the tile's (192,192,255). The result is
    ''' assigned through the function name, so an unknown priority leaves the default Color unless
    ''' the completion rule below replaces it.
    ''' </summary>
    Public Function ZbarveníPaneluDetailu(ByVal NázevUpomínky As String) As System.Drawing.Color
        Dim Priorita As String
        Priorita = iniRemind.ReadString(NázevUpomínky, "Priority", "")


        If Priorita = "Nezadáno" Then
            ZbarveníPaneluDetailu = System.Drawing.Color.FromArgb(247, 247, 247)
        ElseIf Priorita = "Nízká" Then
            ZbarveníPaneluDetailu = System.Drawing.Color.FromArgb(224, 224, 255)
        ElseIf Priorita = "Normální" Then
            ZbarveníPaneluDetailu = System.Drawing.Color.FromArgb(235, 224, 255)
        ElseIf Priorita = "Vysoká" Then
            ZbarveníPaneluDetailu = System.Drawing.Color.FromArgb(245, 224, 255)
        ElseIf Priorita = "Nejvyšší" Then
            ZbarveníPaneluDetailu = System.Drawing.Color.FromArgb(255, 224, 255)
        ElseIf Priorita = "Žádná" Then
            ZbarveníPaneluDetailu = System.Drawing.Color.FromArgb(224, 234, 255)
        End If

        ' Runs after the priority choice, so a completed reminder with P100Green on shows Honeydew
        ' whatever its priority.
        If iniRemind.ReadString(NázevUpomínky, "Progress", "") = "100" Then
            If ini.ReadBoolean("General", "P100Green", False) = True Then
                ZbarveníPaneluDetailu = System.Drawing.Color.Honeydew
            End If
        End If

    End Function
    ''' <summary>
    ''' Picks the priority icon: the n_ resource set when the reminder is due today, the plain set
    ''' otherwise. It depends on ZbývajícíPočetDnů returning exactly "Dnešní plán". If that call
    ''' returns Nothing for a bad date, the test fails and the plain set is used. An unrecognised
    ''' priority returns Nothing.
    ''' </summary>
    Public Function IkonaPriorit(ByVal NázevUpomínky As String) As System.Drawing.Bitmap
        Dim Priorita As String
        Priorita = iniRemind.ReadString(NázevUpomínky, "Priority", "")
        If ZbývajícíPočetDnů(NázevUpomínky) = "Dnešní plán" Then
            If Priorita = "Nezadáno" Then
                Return My.Resources.n_Iko_p_nezadáno
            ElseIf Priorita = "Nízká" Then
                Return My.Resources.n_Iko_p_nízká
            ElseIf Priorita = "Normální" Then
                Return My.Resources.n_Iko_p_normální
            ElseIf Priorita = "Vysoká" Then
                Return My.Resources.n_Iko_p_vysoka
            ElseIf Priorita = "Nejvyšší" Then
                Return My.Resources.n_Iko_p_nejvyssi
            ElseIf Priorita = "Žádná" Then
                Return My.Resources.n_Iko_p_žádná
            End If

        Else

            If Priorita = "Nezadáno" Then
                Return My.Resources.Iko_p_nezadáno
            ElseIf Priorita = "Nízká" Then
                Return My.Resources.Iko_p_nízká
            ElseIf Priorita = "Normální" Then
                Return My.Resources.Iko_p_normální
            ElseIf Priorita = "Vysoká" Then
                Return My.Resources.Iko_p_vysoka
            ElseIf Priorita = "Nejvyšší" Then
                Return My.Resources.Iko_p_nejvyssi
            ElseIf Priorita = "Žádná" Then
                Return My.Resources.Iko_p_žádná
            End If
        End If


    End Function

    ''' <summary>
    ''' Draws the seven-segment progress bar of the detail panel for the reminder named in
    ''' lblDetailNázev. The missing-key default "XKO" turns the indicator on but leaves every
    ''' segment unlit.
    ''' </summary>
    Public Sub OznačeníProgressu()

        Dim Progress As String = iniRemind.ReadString(lblDetailNázev.Text, "Progress", "XKO")

        ' Resets every segment to its unlit image first. The early Exit Subs below then leave
        ' later segments unlit instead of showing the previous reminder's state.
        PbProgress0.Image = My.Resources.Big_Průběh_000_free
        PbProgress1.Image = My.Resources.Big_Průběh_0X0_free
        PbProgress2.Image = My.Resources.Big_Průběh_0X0_free
        PbProgress3.Image = My.Resources.Big_Průběh_0X0_free
        PbProgress4.Image = My.Resources.Big_Průběh_0X0_free
        PbProgress5.Image = My.Resources.Big_Průběh_0X0_free
        PbProgress6.Image = My.Resources.Big_Průběh_100_free

        ' "---" marks progress as disabled: only the PbProgressX indicator changes, and all
        ' segments stay unlit.
        If Progress = "---" Then
            PbProgressX.Image = My.Resources.Big_Průběh_disable
        Else
            PbProgressX.Image = My.Resources.Big_Průběh_enable

            'Prog

            If Progress = "XKO" Then
                Exit Sub
            Else
                PbProgress0.Image = My.Resources.Big_Průběh_000
            End If

            ' Each step lights the next segment unless the value stops there. For example, "050"
            ' lights segments 0 to 3 and exits, while "070" and "080" both light 0 to 5. "100", or
            ' any unlisted value such as "090", falls through and lights all seven. Odd steps
            ' share a stop with the value below, so "010" looks like "000" and "030" like "020".
            If Progress = "000" Then
                Exit Sub
            ElseIf Progress = "010" Then
                Exit Sub
            Else
                PbProgress1.Image = My.Resources.Big_Průběh_020
            End If
            If Progress = "020" Then
                Exit Sub
            ElseIf Progress = "030" Then
                Exit Sub
            Else
                PbProgress2.Image = My.Resources.Big_Průběh_040
            End If
            If Progress = "040" Then
                Exit Sub
            Else
                PbProgress3.Image = My.Resources.Big_Průběh_050
            End If
            If Progress = "050" Then
                Exit Sub
            Else
                PbProgress4.Image = My.Resources.Big_Průběh_060
            End If
            If Progress = "060" Then
                Exit Sub
            Else
                PbProgress5.Image = My.Resources.Big_Průběh_080
            End If
            If Progress = "070" Then
                Exit Sub
            ElseIf Progress = "080" Then
                Exit Sub
            Else
                PbProgress6.Image = My.Resources.Big_Průběh_100
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns the reminder's Date into Czech text about the days left or passed. The string is
    ''' converted to a Date using the current culture. If the key is missing or the text will not
    ''' convert, the function exits and returns Nothing.
    ''' </summary>
    Public Function ZbývajícíPočetDnů(ByVal NázevZáznamu As String) As String
        Dim Výstup As String
        Try
            Dim DatumUpomínky As Date = iniRemind.ReadString(NázevZáznamu, "Date", "")
            Dim DatumDnes As Date = Now.Date
            Dim CasovyRozdil As TimeSpan = DatumDnes.Subtract(DatumUpomínky)
            ' Takes today minus the reminder date and negates it, so future dates come out
            ' positive. Example: a date three days ahead gives a difference of -3 days and a
            ' result of 3. The Double is rounded to Integer, which matters only if the stored
            ' value includes a time of day.
            Dim RozdilDnu As Integer = CasovyRozdil.TotalDays * -1
            ' Výstup is a String, so the comparisons below convert it back to a number.
            Výstup = RozdilDnu
        Catch ex As Exception
            Exit Function
        End Try

        ' Past dates read "Před N dny" (for example -5 gives "Před 5 dny"), and 0 gives "Dnešní
        ' plán", the text IkonaPriorit tests for. Future counts of 2 to 4 use "dny" and 5 or more
        ' use "dnů", following Czech plural forms.
        If Výstup < -1 Then
            ZbývajícíPočetDnů = "Před " & (Výstup * -1) & " dny"
        ElseIf Výstup = -1 Then
            ZbývajícíPočetDnů = "Před 1 dnem"
        ElseIf Výstup = 0 Then
            ZbývajícíPočetDnů = "Dnešní plán"
        ElseIf Výstup = 1 Then
            ZbývajícíPočetDnů = "Zbývá 1 den"
        ElseIf Výstup = 2 Then
            ZbývajícíPočetDnů = "Zbývají 2 dny"
        ElseIf Výstup = 3 Then
            ZbývajícíPočetDnů = "Zbývají 3 dny"
        ElseIf Výstup = 4 Then
            ZbývajícíPočetDnů = "Zbývají 4 dny"
        Else
            ZbývajícíPočetDnů = "Zbývá " & Výstup & " dnů"
        End If

    End Function
    ''' <summary>
    ''' Toggles the shared detail panel for a tile. Clicking the reminder already shown clears the
    ''' name and collapses the panel; any other reminder is shown under its own tile.
    ''' </summary>
    Public Sub ExpandDetails(ByVal VolajícíPanel As String, ByVal Upomínka As String)
        If lblDetailNázev.Text = Upomínka Then
            lblDetailNázev.Text = ""
            Zmenšit()
        Else
            ' Without effects the panel is not collapsed first. It is only brought to front before
            ' Zvětšit moves and resizes it.
            If setGraphicsEffects = False Then
                lblRbPan01.BringToFront()
            Else
                Zmenšit()
            End If
            ' Must be set before Zvětšit, which reads this label to colour the panel. The same
            ' label is also the "already open" test above.
            lblDetailNázev.Text = Upomínka


            ' Leaves the detail panel directly after the calling tile, whichever side it started
            ' on. Example: [A, Tile, B, Detail]. At index 1 the panel moves there and pushes the
            ' tile to 2; at index 2 the tile matches again and the panel moves to 2, giving [A,
            ' Tile, Detail, B]. If the panel starts before the tile, the tile slides back one
            ' place and a single move is enough.
            For I = 0 To Me.FlowLayoutPanel1.Controls.Count - 1
                If Me.FlowLayoutPanel1.Controls(I).Name = VolajícíPanel Then
                    Me.FlowLayoutPanel1.Controls.SetChildIndex(Me.lblRbPan01, I)
                End If
            Next
            Zvětšit()
        End If
    End Sub

    ''' <summary>
    ''' A tile's image, panel, name label and days label all share one handler. It passes the
    ''' panel's name and the reminder name taken from the tile's label.
    ''' </summary>
    Private Sub RbImage01_Click(sender As Object, e As EventArgs) Handles RbImage01.Click, RbPanel01.Click, RbNázev01.Click, RbZbývá01.Click
        ExpandDetails("RbPanel01", RbNázev01.Text)
    End Sub

    Private Sub RbImage02_Click(sender As Object, e As EventArgs) Handles RbImage02.Click, RbPanel02.Click, RbZbývá02.Click, RbNázev02.Click
        ExpandDetails("RbPanel02", RbNázev02.Text)
    End Sub

    Private Sub RbImage03_Click(sender As Object, e As EventArgs) Handles RbImage03.Click, RbPanel03.Click, RbZbývá03.Click, RbNázev03.Click
        ExpandDetails("RbPanel03", RbNázev03.Text)
    End Sub

    Private Sub RbImage04_Click(sender As Object, e As EventArgs) Handles RbImage04.Click, RbPanel04.Click, RbZbývá04.Click, RbNázev04.Click
        ExpandDetails("RbPanel04", RbNázev04.Text)
    End Sub

    Private Sub RbImage05_Click(sender As Object, e As EventArgs) Handles RbImage05.Click, RbPanel05.Click, RbZbývá05.Click, RbNázev05.Click
        ExpandDetails("RbPanel05", RbNázev05.Text)
    End Sub


    ''' <summary>
    ''' Collapses the detail panel to zero height and brings it to front. A panel already at zero
    ''' height skips the animation.
    ''' </summary>
    Public Sub Zmenšit()

        If lblRbPan01.Size.Height = 0 Then
            lblRbPan01.BringToFront()
        Else

            ' Each Refresh repaints at once, so the in-between heights are actually seen. Without
            ' these calls only the final size would be drawn.
            If setGraphicsEffects = True Then
                lblRbPan01.Size = New Size(460, 112)
                Me.Refresh()
                lblRbPan01.Size = New Size(460, 38)
                Me.Refresh()
                lblRbPan01.Size = New Size(460, 13)
                Me.Refresh()
                lblRbPan01.Size = New Size(460, 4)
                Me.Refresh()
            End If

            lblRbPan01.Size = New Size(460, 0)
            lblRbPan01.BringToFront()

        End If

    End Sub

    ''' <summary>
    ''' Colours the detail panel and expands it to its full 112-pixel height.
    ''' </summary>
    Public Sub Zvětšit()


        ' Every picture box on the panel gets the panel colour so it blends with the background.
        ' Color1 is read back rather than computed again.
        lblRbPan01.StateCommon.Back.Color1 = ZbarveníPaneluDetailu(lblDetailNázev.Text)
        RbPbPriorita1.BackColor = lblRbPan01.StateCommon.Back.Color1
        RbPbPriorita2.BackColor = lblRbPan01.StateCommon.Back.Color1
        RbPbPriorita3.BackColor = lblRbPan01.StateCommon.Back.Color1
        RbPbPriorita4.BackColor = lblRbPan01.StateCommon.Back.Color1
        RbPbPriorita5.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgressX.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress1.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress2.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress3.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress4.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress5.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress6.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress0.BackColor = lblRbPan01.StateCommon.Back.Color1


        ' The grow steps 0, 74, 99 and 108 mirror Zmenšit's shrink steps. The final 112 is the
        ' same height Zmenšit starts shrinking from.
        If setGraphicsEffects = True Then
            lblRbPan01.Size = New Size(460, 0)
            Me.Refresh()
            lblRbPan01.Size = New Size(460, 74)
            Me.Refresh()
            lblRbPan01.Size = New Size(460, 99)
            Me.Refresh()
            lblRbPan01.Size = New Size(460, 108)
            Me.Refresh()

        End If

        lblRbPan01.Size = New Size(460, 112)
        Me.Refresh()

    End Sub

    Private Sub RbImage06_Click(sender As Object, e As EventArgs) Handles RbImage06.Click, RbPanel06.Click, RbZbývá06.Click, RbNázev06.Click
        ExpandDetails("RbPanel06", RbNázev06.Text)
    End Sub

    Private Sub RbImage07_Click(sender As Object, e As EventArgs) Handles RbImage07.Click, RbPanel07.Click, RbZbývá07.Click, RbNázev07.Click
        ExpandDetails("RbPanel07", RbNázev07.Text)
    End Sub

    Private Sub RbImage08_Click(sender As Object, e As EventArgs) Handles RbImage08.Click, RbPanel08.Click, RbZbývá08.Click, RbNázev08.Click
        ExpandDetails("RbPanel08", RbNázev08.Text)
    End Sub

    Private Sub RbImage09_Click(sender As Object, e As EventArgs) Handles RbImage09.Click, RbPanel09.Click, RbZbývá09.Click, RbNázev09.Click
        ExpandDetails("RbPanel09", RbNázev09.Text)
    End Sub

    Private Sub RbImage10_Click(sender As Object, e As EventArgs) Handles RbImage10.Click, RbPanel10.Click, RbZbývá10.Click, RbNázev10.Click
        ExpandDetails("RbPanel10", RbNázev10.Text)
    End Sub

    Private Sub RbImage11_Click(sender As Object, e As EventArgs) Handles RbImage11.Click, RbPanel11.Click, RbZbývá11.Click, RbNázev11.Click
        ExpandDetails("RbPanel11", RbNázev11.Text)
    End Sub

    ''' <summary>
    ''' Collapses the detail panel but does not clear lblDetailNázev. A later click on the same tile
    ''' therefore takes ExpandDetails' collapse branch instead of reopening; only the click after
    ''' that reopens it.
    ''' </summary>
    Private Sub KryptonButton11_Click(sender As Object, e As EventArgs) Handles KryptonButton11.Click
        Zmenšit()
    End Sub
End Class
