Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'KryptonButton75
        '
        Me.KryptonButton75.Location = New System.Drawing.Point(7, 68)
        Me.KryptonButton75.Name = "KryptonButton75"
        Me.KryptonButton75.Size = New System.Drawing.Size(82, 28)
        Me.KryptonButton75.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton75.TabIndex = 27
        Me.KryptonButton75.TabStop = False
        Me.KryptonButton75.Values.Text = "Vygenerovat"
        '
        'KryptonButton76
        '
        Me.KryptonButton76.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton76.Enabled = False
        Me.KryptonButton76.Location = New System.Drawing.Point(7, 97)
        Me.KryptonButton76.Name = "KryptonButton76"
        Me.KryptonButton76.Size = New System.Drawing.Size(82, 28)
        Me.KryptonButton76.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton76.TabIndex = 29
        Me.KryptonButton76.TabStop = False
        Me.KryptonButton76.Values.Text = "Nastavení"
        '
        'KryptonButton77
        '
        Me.KryptonButton77.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton77.Enabled = False
        Me.KryptonButton77.Location = New System.Drawing.Point(7, 126)
        Me.KryptonButton77.Name = "KryptonButton77"
        Me.KryptonButton77.Size = New System.Drawing.Size(82, 28)
        Me.KryptonButton77.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton77.TabIndex = 28
        Me.KryptonButton77.TabStop = False
        Me.KryptonButton77.Values.Text = "Náhled"
        '
        'KryptonHeader14
        '
        Me.KryptonHeader14.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader14.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader14.Name = "KryptonHeader14"
        Me.KryptonHeader14.Size = New System.Drawing.Size(541, 30)
        Me.KryptonHeader14.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader14.TabIndex = 0
        Me.KryptonHeader14.Values.Description = ""
        Me.KryptonHeader14.Values.Heading = "Výpis upomínek"
        Me.KryptonHeader14.Values.Image = Nothing
        '
        'KryptonBorderEdge11
        '
        Me.KryptonBorderEdge11.AutoSize = False
        Me.KryptonBorderEdge11.Location = New System.Drawing.Point(7, 58)
        Me.KryptonBorderEdge11.Name = "KryptonBorderEdge11"
        Me.KryptonBorderEdge11.Size = New System.Drawing.Size(82, 121)
        Me.KryptonBorderEdge11.Text = "KryptonBorderEdge11"
        '
        'KryptonGroup16
        '
        Me.KryptonGroup16.Location = New System.Drawing.Point(324, 11)
        Me.KryptonGroup16.Name = "KryptonGroup16"
        '
        'KryptonGroup16.Panel
        '
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel54)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonButton70)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonButton71)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel53)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonBorderEdge9)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonButton72)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonButton73)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonRadioButton2)
        Me.KryptonGroup16.Panel.Controls.Add(Me.rbVýchozí)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel51)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel52)
        Me.KryptonGroup16.Panel.Controls.Add(Me.lblAktualPath)
        Me.KryptonGroup16.Panel.Controls.Add(Me.tbNewPath)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonHeader18)
        Me.KryptonGroup16.Size = New System.Drawing.Size(545, 215)
        Me.KryptonGroup16.TabIndex = 22
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
        Me.KryptonLabel54.Location = New System.Drawing.Point(11, 172)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(6, 2)
        Me.KryptonLabel54.TabIndex = 47
        Me.KryptonLabel54.Values.Text = ""
        Me.KryptonLabel54.Visible = False
        '
        'KryptonButton70
        '
        Me.KryptonButton70.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton70.Location = New System.Drawing.Point(425, 183)
        Me.KryptonButton70.Name = "KryptonButton70"
        Me.KryptonButton70.Size = New System.Drawing.Size(113, 24)
        Me.KryptonButton70.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton70.TabIndex = 46
        Me.KryptonButton70.TabStop = False
        Me.KryptonButton70.Values.Text = "Napojit"
        Me.KryptonButton70.Visible = False
        '
        'KryptonButton71
        '
        Me.KryptonButton71.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton71.Location = New System.Drawing.Point(425, 158)
        Me.KryptonButton71.Name = "KryptonButton71"
        Me.KryptonButton71.Size = New System.Drawing.Size(113, 25)
        Me.KryptonButton71.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton71.TabIndex = 45
        Me.KryptonButton71.TabStop = False
        Me.KryptonButton71.Values.Text = "Nahradit"
        Me.KryptonButton71.Visible = False
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
        Me.KryptonLabel53.Location = New System.Drawing.Point(13, 163)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(367, 36)
        Me.KryptonLabel53.TabIndex = 44
        Me.KryptonLabel53.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources._16_warring_big
        Me.KryptonLabel53.Values.Text = "Datové soubory v novém umístění již existují." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Chcete nahradit p" & _
            "ůvodní soubory nebo se na ně pouze napojit?"
        Me.KryptonLabel53.Visible = False
        '
        'KryptonBorderEdge9
        '
        Me.KryptonBorderEdge9.AutoSize = False
        Me.KryptonBorderEdge9.Location = New System.Drawing.Point(11, 148)
        Me.KryptonBorderEdge9.Name = "KryptonBorderEdge9"
        Me.KryptonBorderEdge9.Size = New System.Drawing.Size(527, 1)
        Me.KryptonBorderEdge9.Text = "KryptonBorderEdge9"
        '
        'KryptonButton72
        '
        Me.KryptonButton72.Location = New System.Drawing.Point(425, 115)
        Me.KryptonButton72.Name = "KryptonButton72"
        Me.KryptonButton72.Size = New System.Drawing.Size(113, 25)
        Me.KryptonButton72.TabIndex = 41
        Me.KryptonButton72.TabStop = False
        Me.KryptonButton72.Values.Text = "Uložit"
        '
        'KryptonButton73
        '
        Me.KryptonButton73.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton73.Enabled = False
        Me.KryptonButton73.Location = New System.Drawing.Point(483, 87)
        Me.KryptonButton73.Name = "KryptonButton73"
        Me.KryptonButton73.Size = New System.Drawing.Size(55, 25)
        Me.KryptonButton73.TabIndex = 40
        Me.KryptonButton73.TabStop = False
        Me.KryptonButton73.Values.Text = "Vybrat"
        '
        'KryptonRadioButton2
        '
        Me.KryptonRadioButton2.Location = New System.Drawing.Point(120, 89)
        Me.KryptonRadioButton2.Name = "KryptonRadioButton2"
        Me.KryptonRadioButton2.Size = New System.Drawing.Size(59, 20)
        Me.KryptonRadioButton2.TabIndex = 39
        Me.KryptonRadioButton2.TabStop = False
        Me.KryptonRadioButton2.Values.Text = "Vlastní"
        '
        'rbVýchozí
        '
        Me.rbVýchozí.Location = New System.Drawing.Point(120, 63)
        Me.rbVýchozí.Name = "rbVýchozí"
        Me.rbVýchozí.Size = New System.Drawing.Size(65, 20)
        Me.rbVýchozí.TabIndex = 38
        Me.rbVýchozí.TabStop = False
        Me.rbVýchozí.Values.Text = "Výchozí"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(11, 64)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel51.TabIndex = 37
        Me.KryptonLabel51.Values.Text = "Nové umístění"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(11, 38)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(105, 20)
        Me.KryptonLabel52.TabIndex = 36
        Me.KryptonLabel52.Values.Text = "Aktuální umístění"
        '
        'lblAktualPath
        '
        Me.lblAktualPath.AutoSize = False
        Me.lblAktualPath.Location = New System.Drawing.Point(120, 37)
        Me.lblAktualPath.Name = "lblAktualPath"
        Me.lblAktualPath.Size = New System.Drawing.Size(307, 20)
        Me.lblAktualPath.StateNormal.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisWord
        Me.lblAktualPath.TabIndex = 35
        Me.lblAktualPath.Values.Text = "..."
        '
        'tbNewPath
        '
        Me.tbNewPath.Location = New System.Drawing.Point(183, 89)
        Me.tbNewPath.Name = "tbNewPath"
        Me.tbNewPath.ReadOnly = True
        Me.tbNewPath.Size = New System.Drawing.Size(294, 20)
        Me.tbNewPath.TabIndex = 34
        Me.tbNewPath.TabStop = False
        '
        'KryptonHeader18
        '
        Me.KryptonHeader18.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader18.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader18.Name = "KryptonHeader18"
        Me.KryptonHeader18.Size = New System.Drawing.Size(543, 30)
        Me.KryptonHeader18.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader18.TabIndex = 0
        Me.KryptonHeader18.Values.Description = ""
        Me.KryptonHeader18.Values.Heading = "Umístění datových souborů"
        Me.KryptonHeader18.Values.Image = Nothing
        '
        'KryptonGroup14
        '
        Me.KryptonGroup14.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup14.Name = "KryptonGroup14"
        '
        'KryptonGroup14.Panel
        '
        Me.KryptonGroup14.Panel.Controls.Add(Me.linkAutoRunError)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton69)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonCheckBox1)
        Me.KryptonGroup14.Panel.Controls.Add(Me.PictureBox2)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonHeader12)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel44)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel49)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonTrackBar1)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonGroup14.Panel.Controls.Add(Me.chStartup)
        Me.KryptonGroup14.Size = New System.Drawing.Size(307, 414)
        Me.KryptonGroup14.TabIndex = 21
        '
        'linkAutoRunError
        '
        Me.linkAutoRunError.Location = New System.Drawing.Point(277, 88)
        Me.linkAutoRunError.Name = "linkAutoRunError"
        Me.linkAutoRunError.Size = New System.Drawing.Size(22, 18)
        Me.linkAutoRunError.TabIndex = 24
        Me.linkAutoRunError.TabStop = False
        Me.linkAutoRunError.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources._16_warring
        Me.linkAutoRunError.Values.Text = ""
        Me.linkAutoRunError.Visible = False
        '
        'KryptonButton69
        '
        Me.KryptonButton69.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton69.Location = New System.Drawing.Point(6, 115)
        Me.KryptonButton69.Name = "KryptonButton69"
        Me.KryptonButton69.Size = New System.Drawing.Size(293, 25)
        Me.KryptonButton69.TabIndex = 59
        Me.KryptonButton69.TabStop = False
        Me.KryptonButton69.Values.Text = "Spustit nyní"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
        Me.KryptonLabel46.Location = New System.Drawing.Point(9, 380)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(278, 20)
        Me.KryptonLabel46.TabIndex = 17
        Me.KryptonLabel46.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources._16_warring_big
        Me.KryptonLabel46.Values.Text = "Změny se projeví až při příštím startu rozšíření"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
        Me.KryptonLabel43.Location = New System.Drawing.Point(9, 338)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(272, 36)
        Me.KryptonLabel43.TabIndex = 22
        Me.KryptonLabel43.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources._16_info_big
        Me.KryptonLabel43.Values.Text = "Zobrazuje pouze upomínky s dnešním nebo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "starším datem, které nemají průbě" & _
            "h na 100%"
        '
        'KryptonCheckBox1
        '
        Me.KryptonCheckBox1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox1.Location = New System.Drawing.Point(209, 63)
        Me.KryptonCheckBox1.Name = "KryptonCheckBox1"
        Me.KryptonCheckBox1.Size = New System.Drawing.Size(70, 20)
        Me.KryptonCheckBox1.TabIndex = 21
        Me.KryptonCheckBox1.TabStop = False
        Me.KryptonCheckBox1.Text = "Zapnuto"
        Me.KryptonCheckBox1.Values.Text = "Zapnuto"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 146)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(307, 186)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        '
        'KryptonHeader12
        '
        Me.KryptonHeader12.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader12.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader12.Name = "KryptonHeader12"
        Me.KryptonHeader12.Size = New System.Drawing.Size(305, 30)
        Me.KryptonHeader12.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader12.TabIndex = 0
        Me.KryptonHeader12.Values.Description = ""
        Me.KryptonHeader12.Values.Heading = "Rozšíření"
        Me.KryptonHeader12.Values.Image = Nothing
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(285, 86)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel44.TabIndex = 18
        Me.KryptonLabel44.Values.Text = "False"
        Me.KryptonLabel44.Visible = False
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Location = New System.Drawing.Point(9, 63)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(125, 20)
        Me.KryptonLabel49.TabIndex = 14
        Me.KryptonLabel49.Values.Text = "Zobrazit vždy nahoře"
        '
        'KryptonTrackBar1
        '
        Me.KryptonTrackBar1.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.SliderProfessional
        Me.KryptonTrackBar1.DrawBackground = True
        Me.KryptonTrackBar1.Location = New System.Drawing.Point(209, 37)
        Me.KryptonTrackBar1.Maximum = 100
        Me.KryptonTrackBar1.Minimum = 20
        Me.KryptonTrackBar1.Name = "KryptonTrackBar1"
        Me.KryptonTrackBar1.Size = New System.Drawing.Size(88, 20)
        Me.KryptonTrackBar1.TabIndex = 8
        Me.KryptonTrackBar1.TabStop = False
        Me.KryptonTrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.KryptonTrackBar1.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.KryptonTrackBar1.Value = 100
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Location = New System.Drawing.Point(9, 37)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLabel47.TabIndex = 9
        Me.KryptonLabel47.Values.Text = "Neprůhlednost okna"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Location = New System.Drawing.Point(9, 89)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(199, 20)
        Me.KryptonLabel48.TabIndex = 15
        Me.KryptonLabel48.Values.Text = "Spustit rozšíření při startu počítače"
        '
        'chStartup
        '
        Me.chStartup.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chStartup.Location = New System.Drawing.Point(209, 89)
        Me.chStartup.Name = "chStartup"
        Me.chStartup.Size = New System.Drawing.Size(70, 20)
        Me.chStartup.TabIndex = 16
        Me.chStartup.TabStop = False
        Me.chStartup.Text = "Zapnuto"
        Me.chStartup.Values.Text = "Zapnuto"
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.panVolbaPozadí)
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup5)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage9.Text = "Nastavení"
        '
        'panVolbaPozadí
        '
        Me.panVolbaPozadí.Location = New System.Drawing.Point(517, 11)
        Me.panVolbaPozadí.Name = "panVolbaPozadí"
        '
        'panVolbaPozadí.Panel
        '
        Me.panVolbaPozadí.Panel.Controls.Add(Me.LayoutCorY)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonLabel50)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.LayoutCorX)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.PictureBoxLayout)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP04)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP00)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP02)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP02)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonBorderEdge17)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP03)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.tbUrlLayout)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.cbLayouts)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP01)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP01)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonHeader20)
        Me.panVolbaPozadí.Size = New System.Drawing.Size(352, 286)
        Me.panVolbaPozadí.TabIndex = 9
        '
        'LayoutCorY
        '
        Me.LayoutCorY.Location = New System.Drawing.Point(167, 137)
        Me.LayoutCorY.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.LayoutCorY.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.LayoutCorY.Name = "LayoutCorY"
        Me.LayoutCorY.Size = New System.Drawing.Size(40, 22)
        Me.LayoutCorY.TabIndex = 28
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Location = New System.Drawing.Point(13, 139)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel50.TabIndex = 26
        Me.KryptonLabel50.Values.Text = "Oprava umístění"
        '
        'LayoutCorX
        '
        Me.LayoutCorX.Location = New System.Drawing.Point(117, 137)
        Me.LayoutCorX.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.LayoutCorX.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.LayoutCorX.Name = "LayoutCorX"
        Me.LayoutCorX.Size = New System.Drawing.Size(40, 22)
        Me.LayoutCorX.TabIndex = 24
        '
        'PictureBoxLayout
        '
        Me.PictureBoxLayout.Location = New System.Drawing.Point(13, 65)
        Me.PictureBoxLayout.Name = "PictureBoxLayout"
        Me.PictureBoxLayout.Size = New System.Drawing.Size(325, 63)
        Me.PictureBoxLayout.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipX
        Me.PictureBoxLayout.TabIndex = 10
        '
        'lblVP04
        '
        Me.lblVP04.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicPanel
        Me.lblVP04.Location = New System.Drawing.Point(13, 253)
        Me.lblVP04.Name = "lblVP04"
        Me.lblVP04.Size = New System.Drawing.Size(235, 20)
        Me.lblVP04.TabIndex = 22
        Me.lblVP04.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources._16_info_big
        Me.lblVP04.Values.Text = "Bližší informace naleznete v nápovědě"
        '
        'btnVP00
        '
        Me.btnVP00.Location = New System.Drawing.Point(223, 225)
        Me.btnVP00.Name = "btnVP00"
        Me.btnVP00.Size = New System.Drawing.Size(115, 25)
        Me.btnVP00.TabIndex = 21
        Me.btnVP00.TabStop = False
        Me.btnVP00.Values.Text = "Stáhnout"
        '
        'lblVP02
        '
        Me.lblVP02.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.lblVP02.Location = New System.Drawing.Point(13, 175)
        Me.lblVP02.Name = "lblVP02"
        Me.lblVP02.Size = New System.Drawing.Size(130, 20)
        Me.lblVP02.TabIndex = 20
        Me.lblVP02.Values.Text = "Přidání nového stylu"
        '
        'btnVP02
        '
        Me.btnVP02.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnVP02.Location = New System.Drawing.Point(223, 174)
        Me.btnVP02.Name = "btnVP02"
        Me.btnVP02.Size = New System.Drawing.Size(115, 25)
        Me.btnVP02.TabIndex = 18
        Me.btnVP02.TabStop = False
        Me.btnVP02.Values.Text = "Získat více stylů"
        '
        'KryptonBorderEdge17
        '
        Me.KryptonBorderEdge17.AutoSize = False
        Me.KryptonBorderEdge17.Location = New System.Drawing.Point(13, 166)
        Me.KryptonBorderEdge17.Name = "KryptonBorderEdge17"
        Me.KryptonBorderEdge17.Size = New System.Drawing.Size(325, 1)
        Me.KryptonBorderEdge17.Text = "KryptonBorderEdge17"
        '
        'lblVP03
        '
        Me.lblVP03.Location = New System.Drawing.Point(13, 201)
        Me.lblVP03.Name = "lblVP03"
        Me.lblVP03.Size = New System.Drawing.Size(121, 20)
        Me.lblVP03.TabIndex = 20
        Me.lblVP03.Values.Text = "Adresa nového stylu"
        '
        'tbUrlLayout
        '
        Me.tbUrlLayout.Location = New System.Drawing.Point(140, 202)
        Me.tbUrlLayout.Name = "tbUrlLayout"
        Me.tbUrlLayout.Size = New System.Drawing.Size(198, 20)
        Me.tbUrlLayout.TabIndex = 19
        '
        'cbLayouts
        '
        Me.cbLayouts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLayouts.DropDownWidth = 204
        Me.cbLayouts.Location = New System.Drawing.Point(140, 39)
        Me.cbLayouts.Name = "cbLayouts"
        Me.cbLayouts.Size = New System.Drawing.Size(198, 21)
        Me.cbLayouts.TabIndex = 9
        '
        'btnVP01
        '
        Me.btnVP01.Location = New System.Drawing.Point(223, 135)
        Me.btnVP01.Name = "btnVP01"
        Me.btnVP01.Size = New System.Drawing.Size(115, 25)
        Me.btnVP01.TabIndex = 17
        Me.btnVP01.TabStop = False
        Me.btnVP01.Values.Text = "Použít styl"
        '
        'lblVP01
        '
        Me.lblVP01.Location = New System.Drawing.Point(13, 39)
        Me.lblVP01.Name = "lblVP01"
        Me.lblVP01.Size = New System.Drawing.Size(115, 20)
        Me.lblVP01.TabIndex = 14
        Me.lblVP01.Values.Text = "Nainstalované styly"
        '
        'KryptonHeader20
        '
        Me.KryptonHeader20.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader20.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader20.Name = "KryptonHeader20"
        Me.KryptonHeader20.Size = New System.Drawing.Size(350, 30)
        Me.KryptonHeader20.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader20.TabIndex = 0
        Me.KryptonHeader20.Values.Description = ""
        Me.KryptonHeader20.Values.Heading = "Volba pozadí"
        Me.KryptonHeader20.Values.Image = Nothing
        '
        'KryptonGroup5
        '
        Me.KryptonGroup5.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup5.Name = "KryptonGroup5"
        '
        'KryptonGroup5.Panel
        '
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonGroup5.Panel.Controls.Add(Me.ImageSlider3)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonHeader6)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbGrEff)
        Me.KryptonGroup5.Panel.Controls.Add(Me.tbPrůhlednost)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbOnTop)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbOnTask)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonGroup5.Size = New System.Drawing.Size(501, 150)
        Me.KryptonGroup5.TabIndex = 7
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(275, 118)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel1.TabIndex = 23
        Me.KryptonLinkLabel1.TabStop = False
        Me.KryptonLinkLabel1.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources._16_info
        Me.KryptonLinkLabel1.Values.Text = ""
        '
        'ImageSlider3
        '
        Me.ImageSlider3.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider3.Enabled = False
        Me.ImageSlider3.Images.Add(CType(resources.GetObject("ImageSlider3.Images"), System.Drawing.Image))
        Me.ImageSlider3.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider3.Location = New System.Drawing.Point(14, 39)
        Me.ImageSlider3.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider3.Name = "ImageSlider3"
        Me.ImageSlider3.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider3.Size = New System.Drawing.Size(110, 98)
        Me.ImageSlider3.TabIndex = 5
        Me.ImageSlider3.Text = "ImageSlider1"
        '
        'KryptonHeader6
        '
        Me.KryptonHeader6.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader6.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader6.Name = "KryptonHeader6"
        Me.KryptonHeader6.Size = New System.Drawing.Size(499, 30)
        Me.KryptonHeader6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader6.TabIndex = 0
        Me.KryptonHeader6.Values.Description = ""
        Me.KryptonHeader6.Values.Heading = "Možnosti okna"
        Me.KryptonHeader6.Values.Image = Nothing
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(130, 39)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLabel17.TabIndex = 13
        Me.KryptonLabel17.Values.Text = "Neprůhlednost okna"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(130, 117)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(139, 20)
        Me.KryptonLabel14.TabIndex = 20
        Me.KryptonLabel14.Values.Text = "Zapnout grafické efekty"
        '
        'chbGrEff
        '
        Me.chbGrEff.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbGrEff.Location = New System.Drawing.Point(342, 117)
        Me.chbGrEff.Name = "chbGrEff"
        Me.chbGrEff.Size = New System.Drawing.Size(70, 20)
        Me.chbGrEff.TabIndex = 16
        Me.chbGrEff.TabStop = False
        Me.chbGrEff.Text = "Zapnuto"
        Me.chbGrEff.Values.Text = "Zapnuto"
        '
        'tbPrůhlednost
        '
        Me.tbPrůhlednost.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.SliderProfessional
        Me.tbPrůhlednost.DrawBackground = True
        Me.tbPrůhlednost.Location = New System.Drawing.Point(342, 39)
        Me.tbPrůhlednost.Maximum = 100
        Me.tbPrůhlednost.Minimum = 20
        Me.tbPrůhlednost.Name = "tbPrůhlednost"
        Me.tbPrůhlednost.Size = New System.Drawing.Size(135, 20)
        Me.tbPrůhlednost.TabIndex = 12
        Me.tbPrůhlednost.TabStop = False
        Me.tbPrůhlednost.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbPrůhlednost.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.tbPrůhlednost.Value = 99
        '
        'chbOnTop
        '
        Me.chbOnTop.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbOnTop.Location = New System.Drawing.Point(342, 65)
        Me.chbOnTop.Name = "chbOnTop"
        Me.chbOnTop.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTop.TabIndex = 14
        Me.chbOnTop.TabStop = False
        Me.chbOnTop.Text = "Zapnuto"
        Me.chbOnTop.Values.Text = "Zapnuto"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(130, 91)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(159, 20)
        Me.KryptonLabel13.TabIndex = 19
        Me.KryptonLabel13.Values.Text = "Zobrazit na hlavním panelu"
        '
        'chbOnTask
        '
        Me.chbOnTask.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbOnTask.Location = New System.Drawing.Point(342, 91)
        Me.chbOnTask.Name = "chbOnTask"
        Me.chbOnTask.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTask.TabIndex = 15
        Me.chbOnTask.TabStop = False
        Me.chbOnTask.Text = "Zapnuto"
        Me.chbOnTask.Values.Text = "Zapnuto"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(130, 65)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel16.TabIndex = 17
        Me.KryptonLabel16.Values.Text = "Okno vždy nahoře"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.KryptonGroup15)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage4.Text = "Nápověda"
        '
        'KryptonGroup15
        '
        Me.KryptonGroup15.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup15.Name = "KryptonGroup15"
        '
        'KryptonGroup15.Panel
        '
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonTextBox2)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonHeader15)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup17)
        Me.KryptonGroup15.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup15.TabIndex = 15
        '
        'KryptonTextBox2
        '
        Me.KryptonTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonTextBox2.Location = New System.Drawing.Point(236, 8)
        Me.KryptonTextBox2.Name = "KryptonTextBox2"
        Me.KryptonTextBox2.Size = New System.Drawing.Size(55, 20)
        Me.KryptonTextBox2.TabIndex = 12
        Me.KryptonTextBox2.TabStop = False
        Me.KryptonTextBox2.Visible = False
        '
        'KryptonHeader15
        '
        Me.KryptonHeader15.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny4})
        Me.KryptonHeader15.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader15.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader15.Name = "KryptonHeader15"
        Me.KryptonHeader15.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader15.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader15.TabIndex = 0
        Me.KryptonHeader15.Values.Description = ""
        Me.KryptonHeader15.Values.Heading = "Online nápověda"
        Me.KryptonHeader15.Values.Image = Nothing
        '
        'ButtonSpecAny4
        '
        Me.ButtonSpecAny4.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Command
        Me.ButtonSpecAny4.Text = "Otevřít v prohlížeči"
        Me.ButtonSpecAny4.UniqueName = "C21BD11B71494BB5019DE77661DFA3BF"
        '
        'KryptonGroup17
        '
        Me.KryptonGroup17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup17.Location = New System.Drawing.Point(11, 40)
        Me.KryptonGroup17.Name = "KryptonGroup17"
        '
        'KryptonGroup17.Panel
        '
        Me.KryptonGroup17.Panel.Controls.Add(Me.WebBrowser2)
        Me.KryptonGroup17.Size = New System.Drawing.Size(834, 364)
        Me.KryptonGroup17.TabIndex = 11
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(832, 362)
    End Sub

End Class
