Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(Me.RbPanel26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel26.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel26.Panel.SuspendLayout()
        Me.RbPanel26.SuspendLayout()
        CType(Me.RbImage26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel27.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel27.Panel.SuspendLayout()
        Me.RbPanel27.SuspendLayout()
        CType(Me.RbImage27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel28.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel28.Panel.SuspendLayout()
        Me.RbPanel28.SuspendLayout()
        CType(Me.RbImage28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel29.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel29.Panel.SuspendLayout()
        Me.RbPanel29.SuspendLayout()
        CType(Me.RbImage29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel30.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel30.Panel.SuspendLayout()
        Me.RbPanel30.SuspendLayout()
        CType(Me.RbImage30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel31.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel31.Panel.SuspendLayout()
        Me.RbPanel31.SuspendLayout()
        CType(Me.RbImage31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel32.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel32.Panel.SuspendLayout()
        Me.RbPanel32.SuspendLayout()
        CType(Me.RbImage32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel33.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel33.Panel.SuspendLayout()
        Me.RbPanel33.SuspendLayout()
        CType(Me.RbImage33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel34.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel34.Panel.SuspendLayout()
        Me.RbPanel34.SuspendLayout()
        CType(Me.RbImage34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel35.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel35.Panel.SuspendLayout()
        Me.RbPanel35.SuspendLayout()
        CType(Me.RbImage35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel36.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel36.Panel.SuspendLayout()
        Me.RbPanel36.SuspendLayout()
        CType(Me.RbImage36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel37.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel37.Panel.SuspendLayout()
        Me.RbPanel37.SuspendLayout()
        CType(Me.RbImage37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel38.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel38.Panel.SuspendLayout()
        Me.RbPanel38.SuspendLayout()
        CType(Me.RbImage38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel39.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel39.Panel.SuspendLayout()
        Me.RbPanel39.SuspendLayout()
        CType(Me.RbImage39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel40.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel40.Panel.SuspendLayout()
        Me.RbPanel40.SuspendLayout()
        CType(Me.RbImage40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel41.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel41.Panel.SuspendLayout()
        Me.RbPanel41.SuspendLayout()
        CType(Me.RbImage41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel42.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel42.Panel.SuspendLayout()
        Me.RbPanel42.SuspendLayout()
        CType(Me.RbImage42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel43.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel43.Panel.SuspendLayout()
        Me.RbPanel43.SuspendLayout()
        CType(Me.RbImage43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel44.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel44.Panel.SuspendLayout()
        Me.RbPanel44.SuspendLayout()
        CType(Me.RbImage44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel45.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel45.Panel.SuspendLayout()
        Me.RbPanel45.SuspendLayout()
        CType(Me.RbImage45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel46.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel46.Panel.SuspendLayout()
        Me.RbPanel46.SuspendLayout()
        CType(Me.RbImage46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel47.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel47.Panel.SuspendLayout()
        Me.RbPanel47.SuspendLayout()
        CType(Me.RbImage47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel48.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel48.Panel.SuspendLayout()
        Me.RbPanel48.SuspendLayout()
        CType(Me.RbImage48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel49.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel49.Panel.SuspendLayout()
        Me.RbPanel49.SuspendLayout()
        CType(Me.RbImage49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel50.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel50.Panel.SuspendLayout()
        Me.RbPanel50.SuspendLayout()
        CType(Me.RbImage50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel51.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel51.Panel.SuspendLayout()
        Me.RbPanel51.SuspendLayout()
        CType(Me.RbImage51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel52.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel52.Panel.SuspendLayout()
        Me.RbPanel52.SuspendLayout()
        CType(Me.RbImage52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel53.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel53.Panel.SuspendLayout()
        Me.RbPanel53.SuspendLayout()
        CType(Me.RbImage53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel54.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel54.Panel.SuspendLayout()
        Me.RbPanel54.SuspendLayout()
        CType(Me.RbImage54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel55.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel55.Panel.SuspendLayout()
        Me.RbPanel55.SuspendLayout()
        CType(Me.RbImage55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel56.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel56.Panel.SuspendLayout()
        Me.RbPanel56.SuspendLayout()
        CType(Me.RbImage56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel57.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel57.Panel.SuspendLayout()
        Me.RbPanel57.SuspendLayout()
        CType(Me.RbImage57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel58.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel58.Panel.SuspendLayout()
        Me.RbPanel58.SuspendLayout()
        CType(Me.RbImage58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel59.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel59.Panel.SuspendLayout()
        Me.RbPanel59.SuspendLayout()
        CType(Me.RbImage59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbPanel60.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RbPanel60.Panel.SuspendLayout()
        Me.RbPanel60.SuspendLayout()
        CType(Me.RbImage60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panNačítáníNení, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panNačítáníNení.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panNačítáníNení.Panel.SuspendLayout()
        Me.panNačítáníNení.SuspendLayout()
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup11.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup11.Panel.SuspendLayout()
        Me.KryptonGroup11.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.HbPanel01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel01.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel01.Panel.SuspendLayout()
        Me.HbPanel01.SuspendLayout()
        CType(Me.HbImage01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel02.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel02.Panel.SuspendLayout()
        Me.HbPanel02.SuspendLayout()
        CType(Me.HbImage02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel03.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel03.Panel.SuspendLayout()
        Me.HbPanel03.SuspendLayout()
        CType(Me.HbImage03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel04.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel04.Panel.SuspendLayout()
        Me.HbPanel04.SuspendLayout()
        CType(Me.HbImage04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel05.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel05.Panel.SuspendLayout()
        Me.HbPanel05.SuspendLayout()
        CType(Me.HbImage05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel06.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel06.Panel.SuspendLayout()
        Me.HbPanel06.SuspendLayout()
        CType(Me.HbImage06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel07.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel07.Panel.SuspendLayout()
        Me.HbPanel07.SuspendLayout()
        CType(Me.HbImage07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel08.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel08.Panel.SuspendLayout()
        Me.HbPanel08.SuspendLayout()
        CType(Me.HbImage08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHbPan01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHbPan01.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblHbPan01.Panel.SuspendLayout()
        Me.lblHbPan01.SuspendLayout()
        CType(Me.HbPanel09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HbPanel09.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HbPanel09.Panel.SuspendLayout()
        Me.HbPanel09.SuspendLayout()
        CType(Me.HbImage09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup12.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup12.Panel.SuspendLayout()
        Me.KryptonGroup12.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup13.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup13.Panel.SuspendLayout()
        Me.KryptonGroup13.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup8.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup8.Panel.SuspendLayout()
        Me.KryptonGroup8.SuspendLayout()
        CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup7.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup7.Panel.SuspendLayout()
        Me.KryptonGroup7.SuspendLayout()
        CType(Me.tbEditNázev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbKategorie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbEditPriorita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.KryptonGroup18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup18.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup18.Panel.SuspendLayout()
        Me.KryptonGroup18.SuspendLayout()
        CType(Me.KryptonGroup16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup16.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup16.Panel.SuspendLayout()
        Me.KryptonGroup16.SuspendLayout()
        CType(Me.KryptonGroup14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup14.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup14.Panel.SuspendLayout()
        Me.KryptonGroup14.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.panVolbaPozadí, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panVolbaPozadí.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panVolbaPozadí.Panel.SuspendLayout()
        Me.panVolbaPozadí.SuspendLayout()
        CType(Me.PictureBoxLayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLayouts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup5.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup5.Panel.SuspendLayout()
        Me.KryptonGroup5.SuspendLayout()
        CType(Me.ImageSlider3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.KryptonGroup15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup15.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup15.Panel.SuspendLayout()
        Me.KryptonGroup15.SuspendLayout()
        CType(Me.KryptonGroup17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup17.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup17.Panel.SuspendLayout()
        Me.KryptonGroup17.SuspendLayout()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup4.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup4.Panel.SuspendLayout()
        Me.KryptonGroup4.SuspendLayout()
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup3.Panel.SuspendLayout()
        Me.KryptonGroup3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageSlider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        CType(Me.SlideAktiv_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.SlideAktual_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panStavProgramu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panStavProgramu.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStavProgramu.Panel.SuspendLayout()
        Me.panStavProgramu.SuspendLayout()
        CType(Me.SlideAktivace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlideAktualizace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPalette = Me.KryptonPalette1
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.XtraTabControl1)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(880, 460)
        Me.KryptonPanel2.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(880, 460)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage9, Me.XtraTabPage4, Me.XtraTabPage10})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup6)
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup11)
        Me.XtraTabPage1.Controls.Add(Me.templistbox1)
        Me.XtraTabPage1.Controls.Add(Me.lbSvátkyLoad)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage1.Text = "Nástěnka"
        '
        'KryptonGroup6
        '
        Me.KryptonGroup6.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup6.Name = "KryptonGroup6"
        '
        'KryptonGroup6.Panel
        '
        Me.KryptonGroup6.Panel.Controls.Add(Me.cbKategorieFiltr)
        Me.KryptonGroup6.Panel.Controls.Add(Me.panNačítáníNení)
        Me.KryptonGroup6.Panel.Controls.Add(Me.FlowLayoutPanel1)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonHeader7)
        Me.KryptonGroup6.Size = New System.Drawing.Size(539, 417)
        Me.KryptonGroup6.TabIndex = 7
        '
        'cbKategorieFiltr
        '
        Me.cbKategorieFiltr.Location = New System.Drawing.Point(125, 5)
        Me.cbKategorieFiltr.Name = "cbKategorieFiltr"
        Me.cbKategorieFiltr.Size = New System.Drawing.Size(100, 21)
        Me.cbKategorieFiltr.TabIndex = 1
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.panToday1)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel01)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblRbPan01)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel02)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel03)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel04)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel05)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel06)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel07)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel08)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel09)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel10)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel11)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel12)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel13)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel14)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel15)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel16)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel17)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel18)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel19)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel20)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel21)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel22)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel23)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel24)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel25)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel26)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel27)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel28)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel29)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel30)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel31)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel32)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel33)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel34)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel35)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel36)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel37)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel38)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel39)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel40)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel41)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel42)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel43)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel44)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel45)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel46)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel47)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel48)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel49)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel50)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel51)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel52)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel53)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel54)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel55)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel56)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel57)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel58)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel59)
        Me.FlowLayoutPanel1.Controls.Add(Me.RbPanel60)
        Me.FlowLayoutPanel1.Controls.Add(Me.panVyrovnání)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 30)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(537, 385)
        Me.FlowLayoutPanel1.TabIndex = 19
        Me.FlowLayoutPanel1.Visible = False
        '
        'panToday1
        '
        Me.panToday1.Controls.Add(Me.KryptonLabel32)
        Me.panToday1.Location = New System.Drawing.Point(3, 3)
        Me.panToday1.Name = "panToday1"
        Me.panToday1.Size = New System.Drawing.Size(508, 22)
        Me.panToday1.TabIndex = 34
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(3, 1)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel32.TabIndex = 0
        Me.KryptonLabel32.Values.Text = "Dnes"
        '
        'RbPanel01
        '
        Me.RbPanel01.Location = New System.Drawing.Point(5, 33)
        Me.RbPanel01.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel01.Name = "RbPanel01"
        '
        'RbPanel01.Panel
        '
        Me.RbPanel01.Panel.Controls.Add(Me.RbZbývá01)
        Me.RbPanel01.Panel.Controls.Add(Me.RbNázev01)
        Me.RbPanel01.Panel.Controls.Add(Me.RbImage01)
        Me.RbPanel01.Panel.Controls.Add(Me.RbButton01)
        Me.RbPanel01.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel01.TabIndex = 12
        '
        'RbZbývá01
        '
        Me.RbZbývá01.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá01.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá01.Name = "RbZbývá01"
        Me.RbZbývá01.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá01.TabIndex = 11
        Me.RbZbývá01.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev01
        '
        Me.RbNázev01.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev01.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev01.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev01.Name = "RbNázev01"
        Me.RbNázev01.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev01.TabIndex = 0
        Me.RbNázev01.Values.Text = "Název upomínky delší text"
        '
        'RbImage01
        '
        Me.RbImage01.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage01.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage01.Enabled = False
        Me.RbImage01.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage01.Location = New System.Drawing.Point(0, 0)
        Me.RbImage01.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage01.Name = "RbImage01"
        Me.RbImage01.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage01.Size = New System.Drawing.Size(45, 32)
        Me.RbImage01.TabIndex = 5
        Me.RbImage01.Text = "ImageSlider1"
        '
        'RbButton01
        '
        Me.RbButton01.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.RbButton01.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbButton01.Location = New System.Drawing.Point(469, 0)
        Me.RbButton01.Name = "RbButton01"
        Me.RbButton01.Size = New System.Drawing.Size(35, 32)
        Me.RbButton01.TabIndex = 10
        Me.RbButton01.Values.Text = "KryptonButton9"
        Me.RbButton01.Visible = False
        '
        'lblRbPan01
        '
        Me.lblRbPan01.Location = New System.Drawing.Point(51, 67)
        Me.lblRbPan01.Margin = New System.Windows.Forms.Padding(51, 0, 3, 0)
        Me.lblRbPan01.Name = "lblRbPan01"
        '
        'lblRbPan01.Panel
        '
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonGroup10)
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonButton20)
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonGroup9)
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonButton19)
        Me.lblRbPan01.Panel.Controls.Add(Me.tempdatecontrol)
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonLabel23)
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonButton18)
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonLabel20)
        Me.lblRbPan01.Panel.Controls.Add(Me.lblDetailNázev)
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonButton12)
        Me.lblRbPan01.Panel.Controls.Add(Me.KryptonButton11)
        Me.lblRbPan01.Panel.Controls.Add(Me.lblRbPopis)
        Me.lblRbPan01.Panel.Controls.Add(Me.lblRbTextA01)
        Me.lblRbPan01.Size = New System.Drawing.Size(460, 112)
        Me.lblRbPan01.TabIndex = 23
        '
        'KryptonGroup10
        '
        Me.KryptonGroup10.Location = New System.Drawing.Point(256, 56)
        Me.KryptonGroup10.Name = "KryptonGroup10"
        '
        'KryptonGroup10.Panel
        '
        Me.KryptonGroup10.Panel.Controls.Add(Me.PbProgressX)
        Me.KryptonGroup10.Panel.Controls.Add(Me.PbProgress0)
        Me.KryptonGroup10.Panel.Controls.Add(Me.PbProgress1)
        Me.KryptonGroup10.Panel.Controls.Add(Me.PbProgress2)
        Me.KryptonGroup10.Panel.Controls.Add(Me.PbProgress3)
        Me.KryptonGroup10.Panel.Controls.Add(Me.PbProgress6)
        Me.KryptonGroup10.Panel.Controls.Add(Me.PbProgress4)
        Me.KryptonGroup10.Panel.Controls.Add(Me.PbProgress5)
        Me.KryptonGroup10.Size = New System.Drawing.Size(197, 24)
        Me.KryptonGroup10.TabIndex = 17
        '
        'PbProgressX
        '
        Me.PbProgressX.Location = New System.Drawing.Point(0, 0)
        Me.PbProgressX.Name = "PbProgressX"
        Me.PbProgressX.Size = New System.Drawing.Size(24, 22)
        Me.PbProgressX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbProgressX.TabIndex = 0
        Me.PbProgressX.TabStop = False
        '
        'PbProgress0
        '
        Me.PbProgress0.Location = New System.Drawing.Point(24, 0)
        Me.PbProgress0.Name = "PbProgress0"
        Me.PbProgress0.Size = New System.Drawing.Size(24, 22)
        Me.PbProgress0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbProgress0.TabIndex = 1
        Me.PbProgress0.TabStop = False
        '
        'PbProgress1
        '
        Me.PbProgress1.Location = New System.Drawing.Point(48, 0)
        Me.PbProgress1.Name = "PbProgress1"
        Me.PbProgress1.Size = New System.Drawing.Size(24, 22)
        Me.PbProgress1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbProgress1.TabIndex = 2
        Me.PbProgress1.TabStop = False
        '
        'PbProgress2
        '
        Me.PbProgress2.Location = New System.Drawing.Point(72, 0)
        Me.PbProgress2.Name = "PbProgress2"
        Me.PbProgress2.Size = New System.Drawing.Size(24, 22)
        Me.PbProgress2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbProgress2.TabIndex = 3
        Me.PbProgress2.TabStop = False
        '
        'PbProgress3
        '
        Me.PbProgress3.Location = New System.Drawing.Point(96, 0)
        Me.PbProgress3.Name = "PbProgress3"
        Me.PbProgress3.Size = New System.Drawing.Size(24, 22)
        Me.PbProgress3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbProgress3.TabIndex = 4
        Me.PbProgress3.TabStop = False
        '
        'PbProgress6
        '
        Me.PbProgress6.Location = New System.Drawing.Point(168, 0)
        Me.PbProgress6.Name = "PbProgress6"
        Me.PbProgress6.Size = New System.Drawing.Size(24, 22)
        Me.PbProgress6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbProgress6.TabIndex = 5
        Me.PbProgress6.TabStop = False
        '
        'PbProgress4
        '
        Me.PbProgress4.Location = New System.Drawing.Point(120, 0)
        Me.PbProgress4.Name = "PbProgress4"
        Me.PbProgress4.Size = New System.Drawing.Size(24, 22)
        Me.PbProgress4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbProgress4.TabIndex = 6
        Me.PbProgress4.TabStop = False
        '
        'PbProgress5
        '
        Me.PbProgress5.Location = New System.Drawing.Point(144, 0)
        Me.PbProgress5.Name = "PbProgress5"
        Me.PbProgress5.Size = New System.Drawing.Size(24, 22)
        Me.PbProgress5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbProgress5.TabIndex = 7
        Me.PbProgress5.TabStop = False
        '
        'KryptonButton20
        '
        Me.KryptonButton20.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton20.Location = New System.Drawing.Point(271, 84)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(87, 25)
        Me.KryptonButton20.TabIndex = 44
        Me.KryptonButton20.TabStop = False
        Me.KryptonButton20.Values.Text = "Upravit"
        '
        'KryptonGroup9
        '
        Me.KryptonGroup9.Location = New System.Drawing.Point(256, 27)
        Me.KryptonGroup9.Name = "KryptonGroup9"
        '
        'KryptonGroup9.Panel
        '
        Me.KryptonGroup9.Panel.Controls.Add(Me.RbPbPriorita1)
        Me.KryptonGroup9.Panel.Controls.Add(Me.RbPbPriorita5)
        Me.KryptonGroup9.Panel.Controls.Add(Me.RbPbPriorita4)
        Me.KryptonGroup9.Panel.Controls.Add(Me.RbPbPriorita3)
        Me.KryptonGroup9.Panel.Controls.Add(Me.RbPbPriorita2)
        Me.KryptonGroup9.Size = New System.Drawing.Size(197, 24)
        Me.KryptonGroup9.TabIndex = 12
        '
        'RbPbPriorita1
        '
        Me.RbPbPriorita1.BackColor = System.Drawing.Color.White
        Me.RbPbPriorita1.Location = New System.Drawing.Point(0, 0)
        Me.RbPbPriorita1.Name = "RbPbPriorita1"
        Me.RbPbPriorita1.Size = New System.Drawing.Size(39, 22)
        Me.RbPbPriorita1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RbPbPriorita1.TabIndex = 32
        Me.RbPbPriorita1.TabStop = False
        '
        'RbPbPriorita5
        '
        Me.RbPbPriorita5.BackColor = System.Drawing.Color.White
        Me.RbPbPriorita5.Location = New System.Drawing.Point(156, 0)
        Me.RbPbPriorita5.Name = "RbPbPriorita5"
        Me.RbPbPriorita5.Size = New System.Drawing.Size(39, 22)
        Me.RbPbPriorita5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RbPbPriorita5.TabIndex = 36
        Me.RbPbPriorita5.TabStop = False
        '
        'RbPbPriorita4
        '
        Me.RbPbPriorita4.BackColor = System.Drawing.Color.White
        Me.RbPbPriorita4.Location = New System.Drawing.Point(117, 0)
        Me.RbPbPriorita4.Name = "RbPbPriorita4"
        Me.RbPbPriorita4.Size = New System.Drawing.Size(39, 22)
        Me.RbPbPriorita4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RbPbPriorita4.TabIndex = 35
        Me.RbPbPriorita4.TabStop = False
        '
        'RbPbPriorita3
        '
        Me.RbPbPriorita3.BackColor = System.Drawing.Color.White
    End Sub

End Class
