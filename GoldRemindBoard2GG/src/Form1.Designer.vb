<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonSpecAny5 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonContextMenu1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItem3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItem4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonPalette1 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.timLoadSvátky = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonSpecAny6 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.panMoveBig = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonHeader14 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonContextMenu2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.cmi30minut = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmi1hodina = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmi2Hodiny = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmi4hodiny = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmi6hodin = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmi12hodin = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmiZítra = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.cmiHlavní = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmiUkončit = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.tempdatecontrol = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.templistbox1 = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.KryptonHeader7 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonHeader8 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonHeader9 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.lbLoadSvátky = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.KryptonHeader5 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KH5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading16 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems16 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem17 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading17 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems17 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem19 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading18 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems18 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem20 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonHeader4 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KH4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading13 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems13 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem14 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading14 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems14 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem15 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading15 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems15 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem16 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonHeader3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KH3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading10 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems8 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem11 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading11 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems10 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem12 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading12 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems12 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem13 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KH2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading7 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem6 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading8 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems6 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem7 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading9 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems7 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem9 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KH1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem18 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems9 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem8 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuHeading6 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems11 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.KryptonContextMenuItem10 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        CType(Me.panMoveBig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panMoveBig.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panMoveBig.Panel.SuspendLayout()
        Me.panMoveBig.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60000
        '
        'ButtonSpecAny5
        '
        Me.ButtonSpecAny5.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.ButtonSpecAny5.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[True]
        Me.ButtonSpecAny5.Image = CType(resources.GetObject("ButtonSpecAny5.Image"), System.Drawing.Image)
        Me.ButtonSpecAny5.KryptonContextMenu = Me.KryptonContextMenu1
        Me.ButtonSpecAny5.UniqueName = "DD65DB2166E74168CEBC55A3735B2745"
        '
        'KryptonContextMenu1
        '
        Me.KryptonContextMenu1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading1, Me.KryptonContextMenuItems1})
        '
        'KryptonContextMenuHeading1
        '
        Me.KryptonContextMenuHeading1.ExtraText = ""
        Me.KryptonContextMenuHeading1.Text = "Gold! RemindBoard 2 GG"
        '
        'KryptonContextMenuItems1
        '
        Me.KryptonContextMenuItems1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem2, Me.KryptonContextMenuItem1})
        '
        'KryptonContextMenuItem2
        '
        Me.KryptonContextMenuItem2.Text = "Spustit Gold! RemindBoard"
        Me.KryptonContextMenuItem2.Visible = False
        '
        'KryptonContextMenuItem1
        '
        Me.KryptonContextMenuItem1.Text = "Ukončit rozšíření"
        '
        'KryptonContextMenuItem3
        '
        Me.KryptonContextMenuItem3.Text = "Menu Item"
        '
        'KryptonContextMenuItem4
        '
        Me.KryptonContextMenuItem4.Text = "Menu Item"
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPalette = Me.KryptonPalette1
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        '
        'timLoadSvátky
        '
        Me.timLoadSvátky.Interval = 5000
        '
        'ButtonSpecAny6
        '
        Me.ButtonSpecAny6.ExtraText = "Další upomínky"
        Me.ButtonSpecAny6.ToolTipTitle = "Na dnešek je více než 5 upomínek. Kliknutím zobrazíte všechny"
        Me.ButtonSpecAny6.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.[Next]
        Me.ButtonSpecAny6.UniqueName = "48845605453F4F08FEB22A3D45338B9D"
        '
        'panMoveBig
        '
        Me.panMoveBig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panMoveBig.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.panMoveBig.Location = New System.Drawing.Point(0, 0)
        Me.panMoveBig.Name = "panMoveBig"
        '
        'panMoveBig.Panel
        '
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader14)
        Me.panMoveBig.Panel.Controls.Add(Me.tempdatecontrol)
        Me.panMoveBig.Panel.Controls.Add(Me.templistbox1)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader7)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader8)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader9)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonLabel1)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonBorderEdge1)
        Me.panMoveBig.Panel.Controls.Add(Me.lbLoadSvátky)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader5)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader4)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader3)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader2)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonHeader1)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonLabel2)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonBorderEdge2)
        Me.panMoveBig.Panel.Controls.Add(Me.KryptonButton1)
        Me.panMoveBig.Size = New System.Drawing.Size(483, 302)
        Me.panMoveBig.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.panMoveBig.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.panMoveBig.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panMoveBig.StateCommon.Border.Rounding = 0
        Me.panMoveBig.StateCommon.Border.Width = 2
        Me.panMoveBig.TabIndex = 29
        '
        'KryptonHeader14
        '
        Me.KryptonHeader14.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny1})
        Me.KryptonHeader14.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader14.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader14.Name = "KryptonHeader14"
        Me.KryptonHeader14.Size = New System.Drawing.Size(479, 30)
        Me.KryptonHeader14.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader14.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader14.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        Me.KryptonHeader14.TabIndex = 65
        Me.KryptonHeader14.Values.Description = ""
        Me.KryptonHeader14.Values.Heading = "Gold! RemindBoard"
        Me.KryptonHeader14.Values.Image = CType(resources.GetObject("KryptonHeader14.Values.Image"), System.Drawing.Image)
        '
        'ButtonSpecAny1
        '
        Me.ButtonSpecAny1.Image = CType(resources.GetObject("ButtonSpecAny1.Image"), System.Drawing.Image)
        Me.ButtonSpecAny1.KryptonContextMenu = Me.KryptonContextMenu2
        Me.ButtonSpecAny1.UniqueName = "912AEABDCBAE4605BEB953109DF09C33"
        '
        'KryptonContextMenu2
        '
        Me.KryptonContextMenu2.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading2, Me.KryptonContextMenuItems2, Me.KryptonContextMenuHeading3, Me.KryptonContextMenuItems3})
        '
        'KryptonContextMenuHeading2
        '
        Me.KryptonContextMenuHeading2.ExtraText = ""
        Me.KryptonContextMenuHeading2.Text = "Zobrazit znovu ..."
        '
        'KryptonContextMenuItems2
        '
        Me.KryptonContextMenuItems2.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmi30minut, Me.cmi1hodina, Me.cmi2Hodiny, Me.cmi4hodiny, Me.cmi6hodin, Me.cmi12hodin, Me.cmiZítra})
        '
        'cmi30minut
        '
        Me.cmi30minut.Text = "za 30 minut"
        '
        'cmi1hodina
        '
        Me.cmi1hodina.Text = "za 1 hodinu"
        '
        'cmi2Hodiny
        '
        Me.cmi2Hodiny.Text = "za 2 hodiny"
        '
        'cmi4hodiny
        '
        Me.cmi4hodiny.Text = "za 4 hodiny"
        '
        'cmi6hodin
        '
        Me.cmi6hodin.Text = "za 6 hodin"
        '
        'cmi12hodin
        '
        Me.cmi12hodin.Text = "za 12 hodin"
        '
        'cmiZítra
        '
        Me.cmiZítra.Text = "až zítra"
        '
        'KryptonContextMenuHeading3
        '
        Me.KryptonContextMenuHeading3.ExtraText = ""
        Me.KryptonContextMenuHeading3.Text = "Program"
        '
        'KryptonContextMenuItems3
        '
        Me.KryptonContextMenuItems3.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmiHlavní, Me.cmiUkončit})
        '
        'cmiHlavní
        '
        Me.cmiHlavní.Text = "Spustit hlavní okno"
        '
        'cmiUkončit
        '
        Me.cmiUkončit.Text = "Ukončit rozšíření"
        '
        'tempdatecontrol
        '
        Me.tempdatecontrol.CalendarTodayDate = New Date(CType(0, Long))
        Me.tempdatecontrol.CalendarTodayText = "Dnes:"
        Me.tempdatecontrol.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tempdatecontrol.Location = New System.Drawing.Point(294, 34)
        Me.tempdatecontrol.Name = "tempdatecontrol"
        Me.tempdatecontrol.Size = New System.Drawing.Size(117, 21)
        Me.tempdatecontrol.TabIndex = 62
        '
        'templistbox1
        '
        Me.templistbox1.Location = New System.Drawing.Point(294, 61)
        Me.templistbox1.Name = "templistbox1"
        Me.templistbox1.Size = New System.Drawing.Size(175, 106)
        Me.templistbox1.Sorted = True
        Me.templistbox1.TabIndex = 49
        '
        'KryptonHeader7
        '
        Me.KryptonHeader7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeader7.AutoSize = False
        Me.KryptonHeader7.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader7.Location = New System.Drawing.Point(33, 227)
        Me.KryptonHeader7.Name = "KryptonHeader7"
        Me.KryptonHeader7.Palette = Me.KryptonPalette1
        Me.KryptonHeader7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Custom
        Me.KryptonHeader7.Size = New System.Drawing.Size(216, 22)
        Me.KryptonHeader7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonHeader7.TabIndex = 48
        Me.KryptonHeader7.Values.Description = ""
        Me.KryptonHeader7.Values.Heading = ""
        Me.KryptonHeader7.Values.Image = Nothing
        '
        'KryptonHeader8
        '
        Me.KryptonHeader8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeader8.AutoSize = False
        Me.KryptonHeader8.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader8.Location = New System.Drawing.Point(33, 248)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Palette = Me.KryptonPalette1
        Me.KryptonHeader8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Custom
        Me.KryptonHeader8.Size = New System.Drawing.Size(216, 22)
        Me.KryptonHeader8.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonHeader8.TabIndex = 47
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = ""
        Me.KryptonHeader8.Values.Image = Nothing
        '
        'KryptonHeader9
        '
        Me.KryptonHeader9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeader9.AutoSize = False
        Me.KryptonHeader9.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader9.Location = New System.Drawing.Point(33, 269)
        Me.KryptonHeader9.Name = "KryptonHeader9"
        Me.KryptonHeader9.Palette = Me.KryptonPalette1
        Me.KryptonHeader9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Custom
        Me.KryptonHeader9.Size = New System.Drawing.Size(216, 22)
        Me.KryptonHeader9.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonHeader9.TabIndex = 46
        Me.KryptonHeader9.Values.Description = ""
        Me.KryptonHeader9.Values.Heading = ""
        Me.KryptonHeader9.Values.Image = Nothing
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(2, 197)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(127, 20)
        Me.KryptonLabel1.TabIndex = 36
        Me.KryptonLabel1.Values.Text = "Svátky a narozeniny"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(0, 217)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(281, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'lbLoadSvátky
        '
        Me.lbLoadSvátky.Location = New System.Drawing.Point(287, 227)
        Me.lbLoadSvátky.Name = "lbLoadSvátky"
        Me.lbLoadSvátky.Size = New System.Drawing.Size(182, 64)
        Me.lbLoadSvátky.Sorted = True
        Me.lbLoadSvátky.TabIndex = 55
        '
        'KryptonHeader5
        '
        Me.KryptonHeader5.AutoSize = False
        Me.KryptonHeader5.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader5.KryptonContextMenu = Me.KH5
        Me.KryptonHeader5.Location = New System.Drawing.Point(33, 145)
        Me.KryptonHeader5.Name = "KryptonHeader5"
        Me.KryptonHeader5.Size = New System.Drawing.Size(216, 22)
        Me.KryptonHeader5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonHeader5.TabIndex = 42
        Me.KryptonHeader5.Values.Description = ""
        Me.KryptonHeader5.Values.Heading = "KryptonHeader5"
        Me.KryptonHeader5.Values.Image = Nothing
        '
        'KH5
        '
        Me.KH5.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading16, Me.KryptonContextMenuItems16, Me.KryptonContextMenuHeading17, Me.KryptonContextMenuItems17, Me.KryptonContextMenuHeading18, Me.KryptonContextMenuItems18})
        '
        'KryptonContextMenuHeading16
        '
        Me.KryptonContextMenuHeading16.ExtraText = ""
        Me.KryptonContextMenuHeading16.Text = "Změna průběhu"
        '
        'KryptonContextMenuItems16
        '
        Me.KryptonContextMenuItems16.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem17})
        '
        'KryptonContextMenuItem17
        '
        Me.KryptonContextMenuItem17.Text = "100% (Splněno)"
        '
        'KryptonContextMenuHeading17
        '
        Me.KryptonContextMenuHeading17.ExtraText = ""
        Me.KryptonContextMenuHeading17.Text = "Odložení"
        '
        'KryptonContextMenuItems17
        '
        Me.KryptonContextMenuItems17.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem19})
        '
        'KryptonContextMenuItem19
        '
        Me.KryptonContextMenuItem19.Text = "O periodu"
        '
        'KryptonContextMenuHeading18
        '
        Me.KryptonContextMenuHeading18.ExtraText = ""
        Me.KryptonContextMenuHeading18.Text = "Smazat"
        '
        'KryptonContextMenuItems18
        '
        Me.KryptonContextMenuItems18.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem20})
        '
        'KryptonContextMenuItem20
        '
        Me.KryptonContextMenuItem20.Text = "Smazat upomínku"
        '
        'KryptonHeader4
        '
        Me.KryptonHeader4.AutoSize = False
        Me.KryptonHeader4.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader4.KryptonContextMenu = Me.KH4
        Me.KryptonHeader4.Location = New System.Drawing.Point(33, 124)
        Me.KryptonHeader4.Name = "KryptonHeader4"
        Me.KryptonHeader4.Size = New System.Drawing.Size(216, 22)
        Me.KryptonHeader4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonHeader4.TabIndex = 41
        Me.KryptonHeader4.Values.Description = ""
        Me.KryptonHeader4.Values.Heading = "KryptonHeader4"
        Me.KryptonHeader4.Values.Image = Nothing
        '
        'KH4
        '
        Me.KH4.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading13, Me.KryptonContextMenuItems13, Me.KryptonContextMenuHeading14, Me.KryptonContextMenuItems14, Me.KryptonContextMenuHeading15, Me.KryptonContextMenuItems15})
        '
        'KryptonContextMenuHeading13
        '
        Me.KryptonContextMenuHeading13.ExtraText = ""
        Me.KryptonContextMenuHeading13.Text = "Změna průběhu"
        '
        'KryptonContextMenuItems13
        '
        Me.KryptonContextMenuItems13.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem14})
        '
        'KryptonContextMenuItem14
        '
        Me.KryptonContextMenuItem14.Text = "100% (Splněno)"
        '
        'KryptonContextMenuHeading14
        '
        Me.KryptonContextMenuHeading14.ExtraText = ""
        Me.KryptonContextMenuHeading14.Text = "Odložení"
        '
        'KryptonContextMenuItems14
        '
        Me.KryptonContextMenuItems14.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem15})
        '
        'KryptonContextMenuItem15
        '
        Me.KryptonContextMenuItem15.Text = "O periodu"
        '
        'KryptonContextMenuHeading15
        '
        Me.KryptonContextMenuHeading15.ExtraText = ""
        Me.KryptonContextMenuHeading15.Text = "Smazat"
        '
        'KryptonContextMenuItems15
        '
        Me.KryptonContextMenuItems15.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem16})
        '
        'KryptonContextMenuItem16
        '
        Me.KryptonContextMenuItem16.Text = "Smazat upomínku"
        '
        'KryptonHeader3
        '
        Me.KryptonHeader3.AutoSize = False
        Me.KryptonHeader3.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader3.KryptonContextMenu = Me.KH3
        Me.KryptonHeader3.Location = New System.Drawing.Point(33, 103)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(216, 22)
        Me.KryptonHeader3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonHeader3.TabIndex = 40
        Me.KryptonHeader3.Values.Description = ""
        Me.KryptonHeader3.Values.Heading = "KryptonHeader3"
        Me.KryptonHeader3.Values.Image = Nothing
        '
        'KH3
        '
        Me.KH3.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading10, Me.KryptonContextMenuItems8, Me.KryptonContextMenuHeading11, Me.KryptonContextMenuItems10, Me.KryptonContextMenuHeading12, Me.KryptonContextMenuItems12})
        '
        'KryptonContextMenuHeading10
        '
        Me.KryptonContextMenuHeading10.ExtraText = ""
        Me.KryptonContextMenuHeading10.Text = "Změna průběhu"
        '
        'KryptonContextMenuItems8
        '
        Me.KryptonContextMenuItems8.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem11})
        '
        'KryptonContextMenuItem11
        '
        Me.KryptonContextMenuItem11.Text = "100% (Splněno)"
        '
        'KryptonContextMenuHeading11
        '
        Me.KryptonContextMenuHeading11.ExtraText = ""
        Me.KryptonContextMenuHeading11.Text = "Odložení"
        '
        'KryptonContextMenuItems10
        '
        Me.KryptonContextMenuItems10.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem12})
        '
        'KryptonContextMenuItem12
        '
        Me.KryptonContextMenuItem12.Text = "O periodu"
        '
        'KryptonContextMenuHeading12
        '
        Me.KryptonContextMenuHeading12.ExtraText = ""
        Me.KryptonContextMenuHeading12.Text = "Smazat"
        '
        'KryptonContextMenuItems12
        '
        Me.KryptonContextMenuItems12.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem13})
        '
        'KryptonContextMenuItem13
        '
        Me.KryptonContextMenuItem13.Text = "Smazat upomínku"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.AutoSize = False
        Me.KryptonHeader2.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader2.KryptonContextMenu = Me.KH2
        Me.KryptonHeader2.Location = New System.Drawing.Point(33, 82)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(216, 22)
        Me.KryptonHeader2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonHeader2.TabIndex = 39
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "KryptonHeader2"
        Me.KryptonHeader2.Values.Image = Nothing
        '
        'KH2
        '
        Me.KH2.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading7, Me.KryptonContextMenuItems4, Me.KryptonContextMenuHeading8, Me.KryptonContextMenuItems6, Me.KryptonContextMenuHeading9, Me.KryptonContextMenuItems7})
        '
        'KryptonContextMenuHeading7
        '
        Me.KryptonContextMenuHeading7.ExtraText = ""
        Me.KryptonContextMenuHeading7.Text = "Změna průběhu"
        '
        'KryptonContextMenuItems4
        '
        Me.KryptonContextMenuItems4.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem6})
        '
        'KryptonContextMenuItem6
        '
        Me.KryptonContextMenuItem6.Text = "100% (Splněno)"
        '
        'KryptonContextMenuHeading8
        '
        Me.KryptonContextMenuHeading8.ExtraText = ""
        Me.KryptonContextMenuHeading8.Text = "Odložení"
        '
        'KryptonContextMenuItems6
        '
        Me.KryptonContextMenuItems6.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem7})
        '
        'KryptonContextMenuItem7
        '
        Me.KryptonContextMenuItem7.Text = "O periodu"
        '
        'KryptonContextMenuHeading9
        '
        Me.KryptonContextMenuHeading9.ExtraText = ""
        Me.KryptonContextMenuHeading9.Text = "Smazat"
        '
        'KryptonContextMenuItems7
        '
        Me.KryptonContextMenuItems7.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem9})
        '
        'KryptonContextMenuItem9
        '
        Me.KryptonContextMenuItem9.Text = "Smazat upomínku"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.AutoSize = False
        Me.KryptonHeader1.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader1.KryptonContextMenu = Me.KH1
        Me.KryptonHeader1.Location = New System.Drawing.Point(33, 61)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(216, 22)
        Me.KryptonHeader1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonHeader1.TabIndex = 38
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "KryptonHeader1"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'KH1
        '
        Me.KH1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading4, Me.KryptonContextMenuItems5, Me.KryptonContextMenuHeading5, Me.KryptonContextMenuItems9, Me.KryptonContextMenuHeading6, Me.KryptonContextMenuItems11})
        '
        'KryptonContextMenuHeading4
        '
        Me.KryptonContextMenuHeading4.ExtraText = ""
        Me.KryptonContextMenuHeading4.Text = "Změna průběhu"
        '
        'KryptonContextMenuItems5
        '
        Me.KryptonContextMenuItems5.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem18})
        '
        'KryptonContextMenuItem18
        '
        Me.KryptonContextMenuItem18.Text = "100% (Splněno)"
        '
        'KryptonContextMenuHeading5
        '
        Me.KryptonContextMenuHeading5.ExtraText = ""
        Me.KryptonContextMenuHeading5.Text = "Odložení"
        '
        'KryptonContextMenuItems9
        '
        Me.KryptonContextMenuItems9.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem8})
        '
        'KryptonContextMenuItem8
        '
        Me.KryptonContextMenuItem8.Text = "O periodu"
        '
        'KryptonContextMenuHeading6
        '
        Me.KryptonContextMenuHeading6.ExtraText = ""
        Me.KryptonContextMenuHeading6.Text = "Smazat"
        '
        'KryptonContextMenuItems11
        '
        Me.KryptonContextMenuItems11.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem5})
        '
        'KryptonContextMenuItem5
        '
        Me.KryptonContextMenuItem5.Text = "Smazat upomínku"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel2.Location = New System.Drawing.Point(2, 32)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel2.TabIndex = 37
        Me.KryptonLabel2.Values.Text = "Upomínky"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(0, 52)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(281, 1)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton1.Location = New System.Drawing.Point(33, 169)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(216, 24)
        Me.KryptonButton1.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonButton1.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonButton1.TabIndex = 50
        Me.KryptonButton1.TabStop = False
        Me.KryptonButton1.Values.Text = "Zobrazit všechny upomínky"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Gold! RemindBoard"
        Me.NotifyIcon1.Visible = True
        '
        'KryptonContextMenuItem10
        '
        Me.KryptonContextMenuItem10.Text = "za "
        '
        'Form1
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny5})
        Me.ClientSize = New System.Drawing.Size(483, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.panMoveBig)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.Text = "Gold! RemindBoard 2"
        Me.TopMost = True
        CType(Me.panMoveBig.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panMoveBig.Panel.ResumeLayout(False)
        Me.panMoveBig.Panel.PerformLayout()
        CType(Me.panMoveBig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panMoveBig.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonSpecAny5 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonContextMenu1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonPalette1 As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents timLoadSvátky As System.Windows.Forms.Timer
    Friend WithEvents ButtonSpecAny6 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents panMoveBig As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonHeader5 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonHeader4 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonHeader3 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonHeader2 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonHeader7 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonHeader8 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonHeader9 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents templistbox1 As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lbLoadSvátky As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents KryptonContextMenu2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuItems2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents cmi30minut As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents cmi1hodina As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmi2Hodiny As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmi4hodiny As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmi6hodin As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents cmiHlavní As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmiUkončit As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem10 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmi12hodin As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KH1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems5 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem18 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading5 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems9 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem8 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading6 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems11 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem5 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents tempdatecontrol As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents KH2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading7 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem6 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading8 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems6 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem7 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading9 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems7 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem9 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KH3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading10 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems8 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem11 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading11 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems10 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem12 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading12 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems12 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem13 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KH4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading13 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems13 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem14 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading14 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems14 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem15 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading15 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems15 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem16 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KH5 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading16 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems16 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem17 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading17 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems17 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem19 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuHeading18 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems18 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem20 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmiZítra As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonHeader14 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny1 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny

End Class
