Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.Net.Mail

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Recolours the detail panel and the tile whose name matches the reminder in the detail panel,
    ''' then gives the priority and progress indicators the panel colour. When VčIkony is True, the
    ''' icon from IkonaPriorit is also appended to the matching tile's image list.
    ''' </summary>
    Sub ProvedeníZměnPriority(ByVal VčIkony As Boolean)
        ' The detail panel is coloured first because every indicator colour at the end is read
        ' back from this panel rather than computed again.
        lblRbPan01.StateCommon.Back.Color1 = ZbarveníPaneluDetailu(lblDetailNázev.Text)

        ' Refresh repaints synchronously, so the new panel colour is on screen before the handler
        ' below runs.
        Me.Refresh()

        ' The handler is called directly with Nothing for both sender and e, so it must not rely
        ' on either argument. Any change it makes to the detail panel colour is what the
        ' indicators pick up at the end.
        lblDetailNázev_TextChanged(Nothing, Nothing)

        ' The priority is read from the section named by the detail text, the same name that
        ' selects the tile colour and icon below. An empty string is passed as the fallback
        ' argument.
        Dim Priorita As String = iniRemind.ReadString(lblDetailNázev.Text, "Priority", "")
        ' Colour and icon are looked up once by reminder name and shared by whichever tile branch
        ' matches.
        Dim Barva As Color = ZbarveníPanelu(lblDetailNázev.Text)
        ' Both lookups run before the tile search. ZbarveníPanelu and IkonaPriorit are therefore
        ' each called once per call of this method, whatever VčIkony holds and even when no tile
        ' matches. The tile colour comes from ZbarveníPanelu, while the detail panel at the top is
        ' coloured by ZbarveníPaneluDetailu, so a tile and the detail panel may show different
        ' colours for the same reminder.
        Dim Ikona As Bitmap = IkonaPriorit(lblDetailNázev.Text)

        ' Tiles 01 to 60 are tested in order, and only the first tile whose name equals the detail
        ' name is updated. A later tile with the same name is left unchanged. If no tile matches,
        ' no tile changes, but the indicators below are still recoloured. An empty detail name
        ' matches the first tile whose name is also empty. A new tile needs its own branch here.
        If RbNázev01.Text = lblDetailNázev.Text Then
            ' Tile 01 is tested first. If the detail name is on several tiles, for example 01 and
            ' 07, only tile 01 is recoloured here and tile 07 keeps its old colour until its name
            ' is the only match.
            RbPanel01.StateCommon.Back.Color1 = Barva
            ' The tile is repainted at once so its new colour shows before its image list is
            ' touched.
            Me.Refresh()
            ' Each call with VčIkony True appends one more image. Nothing in this method removes
            ' earlier ones, so every such call makes the list one image longer.
            If VčIkony = True Then
                ' The Bitmap added is the same Ikona fetched once above. When VčIkony is False
                ' this line is skipped, the list keeps its length, and SlideNext below steps
                ' through only the images already present.
                RbImage01.Images.Add(Ikona)
            End If
            ' SlideNext runs whether or not an icon was added, so the matching tile moves on one
            ' image on every priority change.
            RbImage01.SlideNext()
        ElseIf RbNázev02.Text = lblDetailNázev.Text Then
            ' This branch is reached only when RbNázev01 differs from the detail name. The tile
            ' then gets the same Barva that tile 01 would have got.
            RbPanel02.StateCommon.Back.Color1 = Barva
            ' Me.Refresh repaints the whole form and its child controls, not only this tile. Every
            ' matching branch therefore pays for a second full repaint at this point, after the
            ' one at the top of the method.
            Me.Refresh()
            If VčIkony = True Then
                RbImage02.Images.Add(Ikona)
            End If
            ' Each tile advances only its own image control. The other 59 RbImage controls do not
            ' slide on this call.
            RbImage02.SlideNext()
        ElseIf RbNázev03.Text = lblDetailNázev.Text Then
            RbPanel03.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage03.Images.Add(Ikona)
            End If
            ' With three earlier calls for this reminder and VčIkony True each time, RbImage03
            ' already holds three more images than before those calls. This call, with VčIkony
            ' True, makes it four.
            RbImage03.SlideNext()
        ElseIf RbNázev04.Text = lblDetailNázev.Text Then
            RbPanel04.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage04.Images.Add(Ikona)
            End If
            RbImage04.SlideNext()
        ElseIf RbNázev05.Text = lblDetailNázev.Text Then
            RbPanel05.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage05.Images.Add(Ikona)
            End If
            ' Each ElseIf reads both Text properties again. Tile 05 is reached only after four
            ' failed comparisons against lblDetailNázev.Text.
            RbImage05.SlideNext()
        ElseIf RbNázev06.Text = lblDetailNázev.Text Then
            RbPanel06.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage06.Images.Add(Ikona)
            End If
            RbImage06.SlideNext()
        ElseIf RbNázev07.Text = lblDetailNázev.Text Then
            RbPanel07.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage07.Images.Add(Ikona)
            End If
            ' The slide step here happens after the optional Add. A newly appended image is
            ' already in the list when RbImage07 moves on.
            RbImage07.SlideNext()
        ElseIf RbNázev08.Text = lblDetailNázev.Text Then
            RbPanel08.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage08.Images.Add(Ikona)
            End If
            ' Tile 08 gets the colour and the optional icon exactly as tile 01 would. The branches
            ' differ only in which three controls they touch.
            RbImage08.SlideNext()
        ElseIf RbNázev09.Text = lblDetailNázev.Text Then
            RbPanel09.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage09.Images.Add(Ikona)
            End If
            RbImage09.SlideNext()
        ElseIf RbNázev10.Text = lblDetailNázev.Text Then
            RbPanel10.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage10.Images.Add(Ikona)
            End If
            RbImage10.SlideNext()
        ElseIf RbNázev11.Text = lblDetailNázev.Text Then
            RbPanel11.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage11.Images.Add(Ikona)
            End If
            ' A reminder shown on tile 11 is changed only when no tile from 01 to 10 carries the
            ' same name.
            RbImage11.SlideNext()
        ElseIf RbNázev12.Text = lblDetailNázev.Text Then
            RbPanel12.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage12.Images.Add(Ikona)
            End If
            RbImage12.SlideNext()
        ElseIf RbNázev13.Text = lblDetailNázev.Text Then
            RbPanel13.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage13.Images.Add(Ikona)
            End If
            RbImage13.SlideNext()
        ElseIf RbNázev14.Text = lblDetailNázev.Text Then
            RbPanel14.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage14.Images.Add(Ikona)
            End If
            RbImage14.SlideNext()
        ElseIf RbNázev15.Text = lblDetailNázev.Text Then
            RbPanel15.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage15.Images.Add(Ikona)
            End If
            ' If VčIkony is False on every call, RbImage15 never grows here. Repeated priority
            ' changes only cycle through the images it already holds.
            RbImage15.SlideNext()
        ElseIf RbNázev16.Text = lblDetailNázev.Text Then
            RbPanel16.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage16.Images.Add(Ikona)
            End If
            RbImage16.SlideNext()
        ElseIf RbNázev17.Text = lblDetailNázev.Text Then
            RbPanel17.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage17.Images.Add(Ikona)
            End If
            RbImage17.SlideNext()
        ElseIf RbNázev18.Text = lblDetailNázev.Text Then
            RbPanel18.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage18.Images.Add(Ikona)
            End If
            RbImage18.SlideNext()
        ElseIf RbNázev19.Text = lblDetailNázev.Text Then
            RbPanel19.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage19.Images.Add(Ikona)
            End If
            ' The tile panel, the repaint and the image steps follow the same order in every
            ' branch: colour, Refresh, optional Add, then SlideNext.
            RbImage19.SlideNext()
        ElseIf RbNázev20.Text = lblDetailNázev.Text Then
            RbPanel20.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage20.Images.Add(Ikona)
            End If
            RbImage20.SlideNext()
        ElseIf RbNázev21.Text = lblDetailNázev.Text Then
            RbPanel21.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage21.Images.Add(Ikona)
            End If
            RbImage21.SlideNext()
        ElseIf RbNázev22.Text = lblDetailNázev.Text Then
            RbPanel22.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage22.Images.Add(Ikona)
            End If
            RbImage22.SlideNext()
        ElseIf RbNázev23.Text = lblDetailNázev.Text Then
            RbPanel23.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage23.Images.Add(Ikona)
            End If
            RbImage23.SlideNext()
        ElseIf RbNázev24.Text = lblDetailNázev.Text Then
            RbPanel24.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage24.Images.Add(Ikona)
            End If
            ' Tile 24 is recoloured with Barva, which ZbarveníPanelu computed from the detail
            ' name, not from RbNázev24. The two strings are equal here only because the test above
            ' passed.
            RbImage24.SlideNext()
        ElseIf RbNázev25.Text = lblDetailNázev.Text Then
            RbPanel25.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage25.Images.Add(Ikona)
            End If
            RbImage25.SlideNext()
        ElseIf RbNázev26.Text = lblDetailNázev.Text Then
            RbPanel26.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage26.Images.Add(Ikona)
            End If
            RbImage26.SlideNext()
        ElseIf RbNázev27.Text = lblDetailNázev.Text Then
            RbPanel27.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage27.Images.Add(Ikona)
            End If
            RbImage27.SlideNext()
        ElseIf RbNázev28.Text = lblDetailNázev.Text Then
            RbPanel28.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage28.Images.Add(Ikona)
            End If
            RbImage28.SlideNext()
        ElseIf RbNázev29.Text = lblDetailNázev.Text Then
            RbPanel29.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage29.Images.Add(Ikona)
            End If
            ' Tile 29 holds the same duplicate-name rule as the others. A matching name on tile 30
            ' or later stays untouched when this branch runs.
            RbImage29.SlideNext()
        ElseIf RbNázev30.Text = lblDetailNázev.Text Then
            RbPanel30.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage30.Images.Add(Ikona)
            End If
            RbImage30.SlideNext()
        ElseIf RbNázev31.Text = lblDetailNázev.Text Then
            RbPanel31.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage31.Images.Add(Ikona)
            End If
            RbImage31.SlideNext()
        ElseIf RbNázev32.Text = lblDetailNázev.Text Then
            RbPanel32.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage32.Images.Add(Ikona)
            End If
            RbImage32.SlideNext()
        ElseIf RbNázev33.Text = lblDetailNázev.Text Then
            RbPanel33.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage33.Images.Add(Ikona)
            End If
            RbImage33.SlideNext()
        ElseIf RbNázev34.Text = lblDetailNázev.Text Then
            RbPanel34.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage34.Images.Add(Ikona)
            End If
            ' A single call advances at most one image control. The Else-If chain stops at the
            ' first equal name, so RbImage34 slides only when tiles 01 to 33 all differ.
            RbImage34.SlideNext()
        ElseIf RbNázev35.Text = lblDetailNázev.Text Then
            RbPanel35.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage35.Images.Add(Ikona)
            End If
            RbImage35.SlideNext()
        ElseIf RbNázev36.Text = lblDetailNázev.Text Then
            RbPanel36.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage36.Images.Add(Ikona)
            End If
            RbImage36.SlideNext()
        ElseIf RbNázev37.Text = lblDetailNázev.Text Then
            RbPanel37.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage37.Images.Add(Ikona)
            End If
            RbImage37.SlideNext()
        ElseIf RbNázev38.Text = lblDetailNázev.Text Then
            RbPanel38.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage38.Images.Add(Ikona)
            End If
            ' Appending here keeps every earlier image in RbImage38. The list length equals its
            ' starting count plus the number of calls with VčIkony True that matched this tile.
            RbImage38.SlideNext()
        ElseIf RbNázev39.Text = lblDetailNázev.Text Then
            RbPanel39.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage39.Images.Add(Ikona)
            End If
            RbImage39.SlideNext()
        ElseIf RbNázev40.Text = lblDetailNázev.Text Then
            RbPanel40.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage40.Images.Add(Ikona)
            End If
            RbImage40.SlideNext()
        ElseIf RbNázev41.Text = lblDetailNázev.Text Then
            RbPanel41.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage41.Images.Add(Ikona)
            End If
            RbImage41.SlideNext()
        ElseIf RbNázev42.Text = lblDetailNázev.Text Then
            RbPanel42.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage42.Images.Add(Ikona)
            End If
            RbImage42.SlideNext()
        ElseIf RbNázev43.Text = lblDetailNázev.Text Then
            RbPanel43.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage43.Images.Add(Ikona)
            End If
            ' Tile 43 follows the same steps. A change of VčIkony between calls affects only
            ' whether this call appends, not the images added by earlier calls.
            RbImage43.SlideNext()
        ElseIf RbNázev44.Text = lblDetailNázev.Text Then
            RbPanel44.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage44.Images.Add(Ikona)
            End If
            RbImage44.SlideNext()
        ElseIf RbNázev45.Text = lblDetailNázev.Text Then
            RbPanel45.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage45.Images.Add(Ikona)
            End If
            RbImage45.SlideNext()
        ElseIf RbNázev46.Text = lblDetailNázev.Text Then
            RbPanel46.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage46.Images.Add(Ikona)
            End If
            RbImage46.SlideNext()
        ElseIf RbNázev47.Text = lblDetailNázev.Text Then
            RbPanel47.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage47.Images.Add(Ikona)
            End If
            RbImage47.SlideNext()
        ElseIf RbNázev48.Text = lblDetailNázev.Text Then
            RbPanel48.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage48.Images.Add(Ikona)
            End If
            ' Tile 48 is reached after 47 failed comparisons, each of which reads
            ' lblDetailNázev.Text anew.
            RbImage48.SlideNext()
        ElseIf RbNázev49.Text = lblDetailNázev.Text Then
            RbPanel49.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage49.Images.Add(Ikona)
            End If
            RbImage49.SlideNext()
        ElseIf RbNázev50.Text = lblDetailNázev.Text Then
            RbPanel50.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage50.Images.Add(Ikona)
            End If
            RbImage50.SlideNext()
        ElseIf RbNázev51.Text = lblDetailNázev.Text Then
            RbPanel51.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage51.Images.Add(Ikona)
            End If
            RbImage51.SlideNext()
        ElseIf RbNázev52.Text = lblDetailNázev.Text Then
            RbPanel52.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage52.Images.Add(Ikona)
            End If
            RbImage52.SlideNext()
        ElseIf RbNázev53.Text = lblDetailNázev.Text Then
            RbPanel53.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage53.Images.Add(Ikona)
            End If
            ' The empty-name case also applies here. If the detail name and every tile name up to
            ' 52 are non-empty but RbNázev53 and the detail name are both empty, this branch runs.
            RbImage53.SlideNext()
        ElseIf RbNázev54.Text = lblDetailNázev.Text Then
            RbPanel54.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage54.Images.Add(Ikona)
            End If
            RbImage54.SlideNext()
        ElseIf RbNázev55.Text = lblDetailNázev.Text Then
            RbPanel55.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage55.Images.Add(Ikona)
            End If
            RbImage55.SlideNext()
        ElseIf RbNázev56.Text = lblDetailNázev.Text Then
            RbPanel56.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage56.Images.Add(Ikona)
            End If
            RbImage56.SlideNext()
        ElseIf RbNázev57.Text = lblDetailNázev.Text Then
            RbPanel57.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage57.Images.Add(Ikona)
            End If
            ' Tile 57 slides even when VčIkony is False, so a colour-only change still moves the
            ' tile on by one image.
            RbImage57.SlideNext()
        ElseIf RbNázev58.Text = lblDetailNázev.Text Then
            RbPanel58.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage58.Images.Add(Ikona)
            End If
            RbImage58.SlideNext()
        ElseIf RbNázev59.Text = lblDetailNázev.Text Then
            RbPanel59.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage59.Images.Add(Ikona)
            End If
            RbImage59.SlideNext()
        ElseIf RbNázev60.Text = lblDetailNázev.Text Then
            ' Tile 60 is the last tested. A detail name that equals none of the 60 tile names
            ' falls through End If with no tile recoloured, no image added and no slide.
            RbPanel60.StateCommon.Back.Color1 = Barva
            Me.Refresh()
            If VčIkony = True Then
                RbImage60.Images.Add(Ikona)
            End If
            ' After this last branch the method goes on to the indicator block, whichever branch
            ' ran, or none.
            RbImage60.SlideNext()
        End If

        ' The colour is read back from lblRbPan01 here rather than reusing the value from the top.
        ' The indicators therefore follow whatever colour the panel holds after the handler call.
        RbPbPriorita1.BackColor = lblRbPan01.StateCommon.Back.Color1
        ' Nothing between these assignments touches lblRbPan01, so all five priority indicators
        ' receive one and the same colour, read five times from the panel.
        RbPbPriorita2.BackColor = lblRbPan01.StateCommon.Back.Color1
        ' The third priority indicator is set in the same way. Its colour does not depend on which
        ' tile matched, or on whether any tile matched.
        RbPbPriorita3.BackColor = lblRbPan01.StateCommon.Back.Color1
        RbPbPriorita4.BackColor = lblRbPan01.StateCommon.Back.Color1
        ' The fifth indicator ends the priority group. Its colour comes from the detail panel, not
        ' from Barva, so it can differ from the colour just given to the matching tile.
        RbPbPriorita5.BackColor = lblRbPan01.StateCommon.Back.Color1

        ' The progress indicators, PbProgressX and PbProgress0 included, take the same panel
        ' colour as the priority indicators above.
        PbProgressX.BackColor = lblRbPan01.StateCommon.Back.Color1
        ' Worked case: if ZbarveníPaneluDetailu gave colour C and the handler left the panel at C,
        ' all thirteen indicators, five priority and eight progress, end with C, even when the
        ' matching tile took a different colour from ZbarveníPanelu.
        PbProgress1.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress2.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress3.BackColor = lblRbPan01.StateCommon.Back.Color1
        ' Progress indicators 1 to 6 are set in numeric order. The order has no effect on the
        ' result, because every one reads the same unchanged panel colour.
        PbProgress4.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress5.BackColor = lblRbPan01.StateCommon.Back.Color1
        PbProgress6.BackColor = lblRbPan01.StateCommon.Back.Color1
        ' PbProgress0 is set last. After this line every indicator shares the detail panel colour,
        ' and nothing later in the method changes them again.
        PbProgress0.BackColor = lblRbPan01.StateCommon.Back.Color1
    End Sub

End Class
