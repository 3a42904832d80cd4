Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Poznámka: následující procedura je požadována Návrhářem formuláře.
    'Upravovat ji lze v Návrháři formuláře.  
    'Neupravujte ji pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'RbZbývá25
        '
        Me.RbZbývá25.TabIndex = 11
        Me.RbZbývá25.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev25
        '
        Me.RbNázev25.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev25.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev25.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev25.Name = "RbNázev25"
        Me.RbNázev25.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev25.TabIndex = 0
        Me.RbNázev25.Values.Text = "Název upomínky delší text"
        '
        'RbImage25
        '
        Me.RbImage25.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage25.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage25.Enabled = False
        Me.RbImage25.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage25.Location = New System.Drawing.Point(0, 0)
        Me.RbImage25.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage25.Name = "RbImage25"
        Me.RbImage25.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage25.Size = New System.Drawing.Size(45, 32)
        Me.RbImage25.TabIndex = 5
        Me.RbImage25.Text = "ImageSlider1"
        '
        'KryptonButton41
        '
        Me.KryptonButton41.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton41.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton41.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton41.Name = "KryptonButton41"
        Me.KryptonButton41.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton41.TabIndex = 10
        Me.KryptonButton41.Values.Text = "KryptonButton12"
        Me.KryptonButton41.Visible = False
        '
        'RbPanel26
        '
        Me.RbPanel26.Location = New System.Drawing.Point(5, 1120)
        Me.RbPanel26.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel26.Name = "RbPanel26"
        '
        'RbPanel26.Panel
        '
        Me.RbPanel26.Panel.Controls.Add(Me.RbZbývá26)
        Me.RbPanel26.Panel.Controls.Add(Me.RbNázev26)
        Me.RbPanel26.Panel.Controls.Add(Me.RbImage26)
        Me.RbPanel26.Panel.Controls.Add(Me.KryptonButton40)
        Me.RbPanel26.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel26.TabIndex = 48
        '
        'RbZbývá26
        '
        Me.RbZbývá26.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá26.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá26.Name = "RbZbývá26"
        Me.RbZbývá26.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá26.TabIndex = 11
        Me.RbZbývá26.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev26
        '
        Me.RbNázev26.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev26.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev26.Name = "RbNázev26"
        Me.RbNázev26.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev26.TabIndex = 0
        Me.RbNázev26.Values.Text = "Název upomínky delší text"
        '
        'RbImage26
        '
        Me.RbImage26.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage26.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage26.Enabled = False
        Me.RbImage26.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage26.Location = New System.Drawing.Point(0, 0)
        Me.RbImage26.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage26.Name = "RbImage26"
        Me.RbImage26.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage26.Size = New System.Drawing.Size(45, 32)
        Me.RbImage26.TabIndex = 5
        Me.RbImage26.Text = "ImageSlider1"
        '
        'KryptonButton40
        '
        Me.KryptonButton40.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton40.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton40.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton40.Name = "KryptonButton40"
        Me.KryptonButton40.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton40.TabIndex = 10
        Me.KryptonButton40.Values.Text = "KryptonButton12"
        Me.KryptonButton40.Visible = False
        '
        'RbPanel27
        '
        Me.RbPanel27.Location = New System.Drawing.Point(5, 1159)
        Me.RbPanel27.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel27.Name = "RbPanel27"
        '
        'RbPanel27.Panel
        '
        Me.RbPanel27.Panel.Controls.Add(Me.RbZbývá27)
        Me.RbPanel27.Panel.Controls.Add(Me.RbNázev27)
        Me.RbPanel27.Panel.Controls.Add(Me.RbImage27)
        Me.RbPanel27.Panel.Controls.Add(Me.KryptonButton39)
        Me.RbPanel27.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel27.TabIndex = 49
        '
        'RbZbývá27
        '
        Me.RbZbývá27.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá27.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá27.Name = "RbZbývá27"
        Me.RbZbývá27.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá27.TabIndex = 11
        Me.RbZbývá27.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev27
        '
        Me.RbNázev27.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev27.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev27.Name = "RbNázev27"
        Me.RbNázev27.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev27.TabIndex = 0
        Me.RbNázev27.Values.Text = "Název upomínky delší text"
        '
        'RbImage27
        '
        Me.RbImage27.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage27.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage27.Enabled = False
        Me.RbImage27.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage27.Location = New System.Drawing.Point(0, 0)
        Me.RbImage27.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage27.Name = "RbImage27"
        Me.RbImage27.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage27.Size = New System.Drawing.Size(45, 32)
        Me.RbImage27.TabIndex = 5
        Me.RbImage27.Text = "ImageSlider1"
        '
        'KryptonButton39
        '
        Me.KryptonButton39.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton39.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton39.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton39.Name = "KryptonButton39"
        Me.KryptonButton39.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton39.TabIndex = 10
        Me.KryptonButton39.Values.Text = "KryptonButton12"
        Me.KryptonButton39.Visible = False
        '
        'RbPanel28
        '
        Me.RbPanel28.Location = New System.Drawing.Point(5, 1198)
        Me.RbPanel28.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel28.Name = "RbPanel28"
        '
        'RbPanel28.Panel
        '
        Me.RbPanel28.Panel.Controls.Add(Me.RbZbývá28)
        Me.RbPanel28.Panel.Controls.Add(Me.RbNázev28)
        Me.RbPanel28.Panel.Controls.Add(Me.RbImage28)
        Me.RbPanel28.Panel.Controls.Add(Me.KryptonButton38)
        Me.RbPanel28.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel28.TabIndex = 51
        '
        'RbZbývá28
        '
        Me.RbZbývá28.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá28.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá28.Name = "RbZbývá28"
        Me.RbZbývá28.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá28.TabIndex = 11
        Me.RbZbývá28.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev28
        '
        Me.RbNázev28.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev28.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev28.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev28.Name = "RbNázev28"
        Me.RbNázev28.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev28.TabIndex = 0
        Me.RbNázev28.Values.Text = "Název upomínky delší text"
        '
        'RbImage28
        '
        Me.RbImage28.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage28.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage28.Enabled = False
        Me.RbImage28.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage28.Location = New System.Drawing.Point(0, 0)
        Me.RbImage28.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage28.Name = "RbImage28"
        Me.RbImage28.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage28.Size = New System.Drawing.Size(45, 32)
        Me.RbImage28.TabIndex = 5
        Me.RbImage28.Text = "ImageSlider1"
        '
        'KryptonButton38
        '
        Me.KryptonButton38.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton38.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton38.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton38.Name = "KryptonButton38"
        Me.KryptonButton38.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton38.TabIndex = 10
        Me.KryptonButton38.Values.Text = "KryptonButton12"
        Me.KryptonButton38.Visible = False
        '
        'RbPanel29
        '
        Me.RbPanel29.Location = New System.Drawing.Point(5, 1237)
        Me.RbPanel29.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel29.Name = "RbPanel29"
        '
        'RbPanel29.Panel
        '
        Me.RbPanel29.Panel.Controls.Add(Me.RbZbývá29)
        Me.RbPanel29.Panel.Controls.Add(Me.RbNázev29)
        Me.RbPanel29.Panel.Controls.Add(Me.RbImage29)
        Me.RbPanel29.Panel.Controls.Add(Me.KryptonButton37)
        Me.RbPanel29.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel29.TabIndex = 50
        '
        'RbZbývá29
        '
        Me.RbZbývá29.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá29.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá29.Name = "RbZbývá29"
        Me.RbZbývá29.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá29.TabIndex = 11
        Me.RbZbývá29.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev29
        '
        Me.RbNázev29.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev29.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev29.Name = "RbNázev29"
        Me.RbNázev29.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev29.TabIndex = 0
        Me.RbNázev29.Values.Text = "Název upomínky delší text"
        '
        'RbImage29
        '
        Me.RbImage29.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage29.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage29.Enabled = False
        Me.RbImage29.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage29.Location = New System.Drawing.Point(0, 0)
        Me.RbImage29.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage29.Name = "RbImage29"
        Me.RbImage29.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage29.Size = New System.Drawing.Size(45, 32)
        Me.RbImage29.TabIndex = 5
        Me.RbImage29.Text = "ImageSlider1"
        '
        'KryptonButton37
        '
        Me.KryptonButton37.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton37.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton37.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton37.Name = "KryptonButton37"
        Me.KryptonButton37.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton37.TabIndex = 10
        Me.KryptonButton37.Values.Text = "KryptonButton12"
        Me.KryptonButton37.Visible = False
        '
        'RbPanel30
        '
        Me.RbPanel30.Location = New System.Drawing.Point(5, 1276)
        Me.RbPanel30.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel30.Name = "RbPanel30"
        '
        'RbPanel30.Panel
        '
        Me.RbPanel30.Panel.Controls.Add(Me.RbZbývá30)
        Me.RbPanel30.Panel.Controls.Add(Me.RbNázev30)
        Me.RbPanel30.Panel.Controls.Add(Me.RbImage30)
        Me.RbPanel30.Panel.Controls.Add(Me.KryptonButton36)
        Me.RbPanel30.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel30.TabIndex = 43
        '
        'RbZbývá30
        '
        Me.RbZbývá30.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá30.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá30.Name = "RbZbývá30"
        Me.RbZbývá30.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá30.TabIndex = 11
        Me.RbZbývá30.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev30
        '
        Me.RbNázev30.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev30.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev30.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev30.Name = "RbNázev30"
        Me.RbNázev30.Size = New System.Drawing.Size(34, 32)
        Me.RbNázev30.TabIndex = 0
        Me.RbNázev30.Values.Text = "30"
        '
        'RbImage30
        '
        Me.RbImage30.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage30.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage30.Enabled = False
        Me.RbImage30.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage30.Location = New System.Drawing.Point(0, 0)
        Me.RbImage30.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage30.Name = "RbImage30"
        Me.RbImage30.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage30.Size = New System.Drawing.Size(45, 32)
        Me.RbImage30.TabIndex = 5
        Me.RbImage30.Text = "ImageSlider1"
        '
        'KryptonButton36
        '
        Me.KryptonButton36.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton36.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton36.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton36.Name = "KryptonButton36"
        Me.KryptonButton36.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton36.TabIndex = 10
        Me.KryptonButton36.Values.Text = "KryptonButton10"
        Me.KryptonButton36.Visible = False
        '
        'RbPanel31
        '
        Me.RbPanel31.Location = New System.Drawing.Point(5, 1315)
        Me.RbPanel31.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel31.Name = "RbPanel31"
        '
        'RbPanel31.Panel
        '
        Me.RbPanel31.Panel.Controls.Add(Me.RbZbývá31)
        Me.RbPanel31.Panel.Controls.Add(Me.RbNázev31)
        Me.RbPanel31.Panel.Controls.Add(Me.RbImage31)
        Me.RbPanel31.Panel.Controls.Add(Me.KryptonButton35)
        Me.RbPanel31.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel31.TabIndex = 41
        '
        'RbZbývá31
        '
        Me.RbZbývá31.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá31.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá31.Name = "RbZbývá31"
        Me.RbZbývá31.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá31.TabIndex = 11
        Me.RbZbývá31.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev31
        '
        Me.RbNázev31.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev31.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev31.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev31.Name = "RbNázev31"
        Me.RbNázev31.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev31.TabIndex = 0
        Me.RbNázev31.Values.Text = "Název upomínky delší text"
        '
        'RbImage31
        '
        Me.RbImage31.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage31.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage31.Enabled = False
        Me.RbImage31.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage31.Location = New System.Drawing.Point(0, 0)
        Me.RbImage31.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage31.Name = "RbImage31"
        Me.RbImage31.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage31.Size = New System.Drawing.Size(45, 32)
        Me.RbImage31.TabIndex = 5
        Me.RbImage31.Text = "ImageSlider1"
        '
        'KryptonButton35
        '
        Me.KryptonButton35.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton35.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton35.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton35.Name = "KryptonButton35"
        Me.KryptonButton35.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton35.TabIndex = 10
        Me.KryptonButton35.Values.Text = "KryptonButton12"
        Me.KryptonButton35.Visible = False
        '
        'RbPanel32
        '
        Me.RbPanel32.Location = New System.Drawing.Point(5, 1354)
        Me.RbPanel32.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel32.Name = "RbPanel32"
        '
        'RbPanel32.Panel
        '
        Me.RbPanel32.Panel.Controls.Add(Me.RbZbývá32)
        Me.RbPanel32.Panel.Controls.Add(Me.RbNázev32)
        Me.RbPanel32.Panel.Controls.Add(Me.RbImage32)
        Me.RbPanel32.Panel.Controls.Add(Me.KryptonButton34)
        Me.RbPanel32.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel32.TabIndex = 42
        '
        'RbZbývá32
        '
        Me.RbZbývá32.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá32.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá32.Name = "RbZbývá32"
        Me.RbZbývá32.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá32.TabIndex = 11
        Me.RbZbývá32.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev32
        '
        Me.RbNázev32.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev32.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev32.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev32.Name = "RbNázev32"
        Me.RbNázev32.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev32.TabIndex = 0
        Me.RbNázev32.Values.Text = "Název upomínky delší text"
        '
        'RbImage32
        '
        Me.RbImage32.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage32.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage32.Enabled = False
        Me.RbImage32.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage32.Location = New System.Drawing.Point(0, 0)
        Me.RbImage32.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage32.Name = "RbImage32"
        Me.RbImage32.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage32.Size = New System.Drawing.Size(45, 32)
        Me.RbImage32.TabIndex = 5
        Me.RbImage32.Text = "ImageSlider1"
        '
        'KryptonButton34
        '
        Me.KryptonButton34.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton34.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton34.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton34.Name = "KryptonButton34"
        Me.KryptonButton34.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton34.TabIndex = 10
        Me.KryptonButton34.Values.Text = "KryptonButton12"
        Me.KryptonButton34.Visible = False
        '
        'RbPanel33
        '
        Me.RbPanel33.Location = New System.Drawing.Point(5, 1393)
        Me.RbPanel33.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel33.Name = "RbPanel33"
        '
        'RbPanel33.Panel
        '
        Me.RbPanel33.Panel.Controls.Add(Me.RbZbývá33)
        Me.RbPanel33.Panel.Controls.Add(Me.RbNázev33)
        Me.RbPanel33.Panel.Controls.Add(Me.RbImage33)
        Me.RbPanel33.Panel.Controls.Add(Me.KryptonButton33)
        Me.RbPanel33.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel33.TabIndex = 40
        '
        'RbZbývá33
        '
        Me.RbZbývá33.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá33.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá33.Name = "RbZbývá33"
        Me.RbZbývá33.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá33.TabIndex = 11
        Me.RbZbývá33.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev33
        '
        Me.RbNázev33.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev33.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev33.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev33.Name = "RbNázev33"
        Me.RbNázev33.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev33.TabIndex = 0
        Me.RbNázev33.Values.Text = "Název upomínky delší text"
        '
        'RbImage33
        '
        Me.RbImage33.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage33.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage33.Enabled = False
        Me.RbImage33.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage33.Location = New System.Drawing.Point(0, 0)
        Me.RbImage33.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage33.Name = "RbImage33"
        Me.RbImage33.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage33.Size = New System.Drawing.Size(45, 32)
        Me.RbImage33.TabIndex = 5
        Me.RbImage33.Text = "ImageSlider1"
        '
        'KryptonButton33
        '
        Me.KryptonButton33.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton33.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton33.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton33.Name = "KryptonButton33"
        Me.KryptonButton33.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton33.TabIndex = 10
        Me.KryptonButton33.Values.Text = "KryptonButton12"
        Me.KryptonButton33.Visible = False
        '
        'RbPanel34
        '
        Me.RbPanel34.Location = New System.Drawing.Point(5, 1432)
        Me.RbPanel34.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel34.Name = "RbPanel34"
        '
        'RbPanel34.Panel
        '
        Me.RbPanel34.Panel.Controls.Add(Me.RbZbývá34)
        Me.RbPanel34.Panel.Controls.Add(Me.RbNázev34)
        Me.RbPanel34.Panel.Controls.Add(Me.RbImage34)
        Me.RbPanel34.Panel.Controls.Add(Me.KryptonButton32)
        Me.RbPanel34.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel34.TabIndex = 39
        '
        'RbZbývá34
        '
        Me.RbZbývá34.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá34.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá34.Name = "RbZbývá34"
        Me.RbZbývá34.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá34.TabIndex = 11
        Me.RbZbývá34.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev34
        '
        Me.RbNázev34.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev34.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev34.Name = "RbNázev34"
        Me.RbNázev34.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev34.TabIndex = 0
        Me.RbNázev34.Values.Text = "Název upomínky delší text"
        '
        'RbImage34
        '
        Me.RbImage34.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage34.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage34.Enabled = False
        Me.RbImage34.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage34.Location = New System.Drawing.Point(0, 0)
        Me.RbImage34.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage34.Name = "RbImage34"
        Me.RbImage34.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage34.Size = New System.Drawing.Size(45, 32)
        Me.RbImage34.TabIndex = 5
        Me.RbImage34.Text = "ImageSlider1"
        '
        'KryptonButton32
        '
        Me.KryptonButton32.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton32.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton32.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton32.Name = "KryptonButton32"
        Me.KryptonButton32.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton32.TabIndex = 10
        Me.KryptonButton32.Values.Text = "KryptonButton12"
        Me.KryptonButton32.Visible = False
        '
        'RbPanel35
        '
        Me.RbPanel35.Location = New System.Drawing.Point(5, 1471)
        Me.RbPanel35.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel35.Name = "RbPanel35"
        '
        'RbPanel35.Panel
        '
        Me.RbPanel35.Panel.Controls.Add(Me.RbZbývá35)
        Me.RbPanel35.Panel.Controls.Add(Me.RbNázev35)
        Me.RbPanel35.Panel.Controls.Add(Me.RbImage35)
        Me.RbPanel35.Panel.Controls.Add(Me.KryptonButton31)
        Me.RbPanel35.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel35.TabIndex = 38
        '
        'RbZbývá35
        '
        Me.RbZbývá35.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá35.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá35.Name = "RbZbývá35"
        Me.RbZbývá35.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá35.TabIndex = 11
        Me.RbZbývá35.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev35
        '
        Me.RbNázev35.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev35.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev35.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev35.Name = "RbNázev35"
        Me.RbNázev35.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev35.TabIndex = 0
        Me.RbNázev35.Values.Text = "Název upomínky delší text"
        '
        'RbImage35
        '
        Me.RbImage35.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage35.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage35.Enabled = False
        Me.RbImage35.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage35.Location = New System.Drawing.Point(0, 0)
        Me.RbImage35.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage35.Name = "RbImage35"
        Me.RbImage35.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage35.Size = New System.Drawing.Size(45, 32)
        Me.RbImage35.TabIndex = 5
        Me.RbImage35.Text = "ImageSlider1"
        '
        'KryptonButton31
        '
        Me.KryptonButton31.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton31.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton31.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton31.Name = "KryptonButton31"
        Me.KryptonButton31.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton31.TabIndex = 10
        Me.KryptonButton31.Values.Text = "KryptonButton12"
        Me.KryptonButton31.Visible = False
        '
        'RbPanel36
        '
        Me.RbPanel36.Location = New System.Drawing.Point(5, 1510)
        Me.RbPanel36.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel36.Name = "RbPanel36"
        '
        'RbPanel36.Panel
        '
        Me.RbPanel36.Panel.Controls.Add(Me.RbZbývá36)
        Me.RbPanel36.Panel.Controls.Add(Me.RbNázev36)
        Me.RbPanel36.Panel.Controls.Add(Me.RbImage36)
        Me.RbPanel36.Panel.Controls.Add(Me.KryptonButton27)
        Me.RbPanel36.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel36.TabIndex = 37
        '
        'RbZbývá36
        '
        Me.RbZbývá36.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá36.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá36.Name = "RbZbývá36"
        Me.RbZbývá36.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá36.TabIndex = 11
        Me.RbZbývá36.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev36
        '
        Me.RbNázev36.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev36.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev36.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev36.Name = "RbNázev36"
        Me.RbNázev36.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev36.TabIndex = 0
        Me.RbNázev36.Values.Text = "Název upomínky delší text"
        '
        'RbImage36
        '
        Me.RbImage36.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage36.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage36.Enabled = False
        Me.RbImage36.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage36.Location = New System.Drawing.Point(0, 0)
        Me.RbImage36.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage36.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage36.Name = "RbImage36"
        Me.RbImage36.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage36.Size = New System.Drawing.Size(45, 32)
        Me.RbImage36.TabIndex = 5
        Me.RbImage36.Text = "ImageSlider1"
        '
        'KryptonButton27
        '
        Me.KryptonButton27.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton27.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton27.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton27.Name = "KryptonButton27"
        Me.KryptonButton27.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton27.TabIndex = 10
        Me.KryptonButton27.Values.Text = "KryptonButton12"
        Me.KryptonButton27.Visible = False
        '
        'RbPanel37
        '
        Me.RbPanel37.Location = New System.Drawing.Point(5, 1549)
        Me.RbPanel37.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel37.Name = "RbPanel37"
        '
        'RbPanel37.Panel
        '
        Me.RbPanel37.Panel.Controls.Add(Me.RbZbývá37)
        Me.RbPanel37.Panel.Controls.Add(Me.RbNázev37)
        Me.RbPanel37.Panel.Controls.Add(Me.RbImage37)
        Me.RbPanel37.Panel.Controls.Add(Me.KryptonButton26)
        Me.RbPanel37.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel37.TabIndex = 36
        '
        'RbZbývá37
        '
        Me.RbZbývá37.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá37.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá37.Name = "RbZbývá37"
        Me.RbZbývá37.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá37.TabIndex = 11
        Me.RbZbývá37.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev37
        '
        Me.RbNázev37.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev37.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev37.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev37.Name = "RbNázev37"
        Me.RbNázev37.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev37.TabIndex = 0
        Me.RbNázev37.Values.Text = "Název upomínky delší text"
        '
        'RbImage37
        '
        Me.RbImage37.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage37.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage37.Enabled = False
        Me.RbImage37.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage37.Location = New System.Drawing.Point(0, 0)
        Me.RbImage37.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage37.Name = "RbImage37"
        Me.RbImage37.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage37.Size = New System.Drawing.Size(45, 32)
        Me.RbImage37.TabIndex = 5
        Me.RbImage37.Text = "ImageSlider1"
        '
        'KryptonButton26
        '
        Me.KryptonButton26.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton26.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton26.Location = New System.Drawing.Point(469, 0)
    End Sub

End Class
