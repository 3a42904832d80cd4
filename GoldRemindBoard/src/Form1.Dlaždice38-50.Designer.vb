Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'KryptonButton26
        '
        Me.KryptonButton26.Name = "KryptonButton26"
        Me.KryptonButton26.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton26.TabIndex = 10
        Me.KryptonButton26.Values.Text = "KryptonButton12"
        Me.KryptonButton26.Visible = False
        '
        'RbPanel38
        '
        Me.RbPanel38.Location = New System.Drawing.Point(5, 1588)
        Me.RbPanel38.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel38.Name = "RbPanel38"
        '
        'RbPanel38.Panel
        '
        Me.RbPanel38.Panel.Controls.Add(Me.RbZbývá38)
        Me.RbPanel38.Panel.Controls.Add(Me.RbNázev38)
        Me.RbPanel38.Panel.Controls.Add(Me.RbImage38)
        Me.RbPanel38.Panel.Controls.Add(Me.KryptonButton25)
        Me.RbPanel38.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel38.TabIndex = 35
        '
        'RbZbývá38
        '
        Me.RbZbývá38.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá38.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá38.Name = "RbZbývá38"
        Me.RbZbývá38.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá38.TabIndex = 11
        Me.RbZbývá38.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev38
        '
        Me.RbNázev38.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev38.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev38.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev38.Name = "RbNázev38"
        Me.RbNázev38.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev38.TabIndex = 0
        Me.RbNázev38.Values.Text = "Název upomínky delší text"
        '
        'RbImage38
        '
        Me.RbImage38.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage38.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage38.Enabled = False
        Me.RbImage38.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage38.Location = New System.Drawing.Point(0, 0)
        Me.RbImage38.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage38.Name = "RbImage38"
        Me.RbImage38.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage38.Size = New System.Drawing.Size(45, 32)
        Me.RbImage38.TabIndex = 5
        Me.RbImage38.Text = "ImageSlider1"
        '
        'KryptonButton25
        '
        Me.KryptonButton25.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton25.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton25.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton25.Name = "KryptonButton25"
        Me.KryptonButton25.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton25.TabIndex = 10
        Me.KryptonButton25.Values.Text = "KryptonButton11"
        Me.KryptonButton25.Visible = False
        '
        'RbPanel39
        '
        Me.RbPanel39.Location = New System.Drawing.Point(5, 1627)
        Me.RbPanel39.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel39.Name = "RbPanel39"
        '
        'RbPanel39.Panel
        '
        Me.RbPanel39.Panel.Controls.Add(Me.RbZbývá39)
        Me.RbPanel39.Panel.Controls.Add(Me.RbNázev39)
        Me.RbPanel39.Panel.Controls.Add(Me.RbImage39)
        Me.RbPanel39.Panel.Controls.Add(Me.KryptonButton24)
        Me.RbPanel39.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel39.TabIndex = 34
        '
        'RbZbývá39
        '
        Me.RbZbývá39.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá39.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá39.Name = "RbZbývá39"
        Me.RbZbývá39.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá39.TabIndex = 11
        Me.RbZbývá39.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev39
        '
        Me.RbNázev39.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev39.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev39.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev39.Name = "RbNázev39"
        Me.RbNázev39.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev39.TabIndex = 0
        Me.RbNázev39.Values.Text = "Název upomínky delší text"
        '
        'RbImage39
        '
        Me.RbImage39.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage39.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage39.Enabled = False
        Me.RbImage39.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage39.Location = New System.Drawing.Point(0, 0)
        Me.RbImage39.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage39.Name = "RbImage39"
        Me.RbImage39.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage39.Size = New System.Drawing.Size(45, 32)
        Me.RbImage39.TabIndex = 5
        Me.RbImage39.Text = "ImageSlider1"
        '
        'KryptonButton24
        '
        Me.KryptonButton24.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton24.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton24.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton24.Name = "KryptonButton24"
        Me.KryptonButton24.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton24.TabIndex = 10
        Me.KryptonButton24.Values.Text = "KryptonButton10"
        Me.KryptonButton24.Visible = False
        '
        'RbPanel40
        '
        Me.RbPanel40.Location = New System.Drawing.Point(5, 1666)
        Me.RbPanel40.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel40.Name = "RbPanel40"
        '
        'RbPanel40.Panel
        '
        Me.RbPanel40.Panel.Controls.Add(Me.RbZbývá40)
        Me.RbPanel40.Panel.Controls.Add(Me.RbNázev40)
        Me.RbPanel40.Panel.Controls.Add(Me.RbImage40)
        Me.RbPanel40.Panel.Controls.Add(Me.KryptonButton23)
        Me.RbPanel40.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel40.TabIndex = 33
        '
        'RbZbývá40
        '
        Me.RbZbývá40.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá40.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá40.Name = "RbZbývá40"
        Me.RbZbývá40.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá40.TabIndex = 11
        Me.RbZbývá40.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev40
        '
        Me.RbNázev40.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev40.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev40.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev40.Name = "RbNázev40"
        Me.RbNázev40.Size = New System.Drawing.Size(34, 32)
        Me.RbNázev40.TabIndex = 0
        Me.RbNázev40.Values.Text = "40"
        '
        'RbImage40
        '
        Me.RbImage40.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage40.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage40.Enabled = False
        Me.RbImage40.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage40.Location = New System.Drawing.Point(0, 0)
        Me.RbImage40.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage40.Name = "RbImage40"
        Me.RbImage40.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage40.Size = New System.Drawing.Size(45, 32)
        Me.RbImage40.TabIndex = 5
        Me.RbImage40.Text = "ImageSlider1"
        '
        'KryptonButton23
        '
        Me.KryptonButton23.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton23.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton23.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton23.Name = "KryptonButton23"
        Me.KryptonButton23.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton23.TabIndex = 10
        Me.KryptonButton23.Values.Text = "KryptonButton9"
        Me.KryptonButton23.Visible = False
        '
        'RbPanel41
        '
        Me.RbPanel41.Location = New System.Drawing.Point(5, 1705)
        Me.RbPanel41.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel41.Name = "RbPanel41"
        '
        'RbPanel41.Panel
        '
        Me.RbPanel41.Panel.Controls.Add(Me.RbZbývá41)
        Me.RbPanel41.Panel.Controls.Add(Me.RbNázev41)
        Me.RbPanel41.Panel.Controls.Add(Me.RbImage41)
        Me.RbPanel41.Panel.Controls.Add(Me.KryptonButton45)
        Me.RbPanel41.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel41.TabIndex = 32
        '
        'RbZbývá41
        '
        Me.RbZbývá41.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá41.Location = New System.Drawing.Point(382, 0)
        Me.RbZbývá41.Name = "RbZbývá41"
        Me.RbZbývá41.Size = New System.Drawing.Size(87, 32)
        Me.RbZbývá41.TabIndex = 11
        Me.RbZbývá41.Values.Text = "Zbývá 366 dní"
        '
        'RbNázev41
        '
        Me.RbNázev41.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev41.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev41.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev41.Name = "RbNázev41"
        Me.RbNázev41.Size = New System.Drawing.Size(129, 32)
        Me.RbNázev41.TabIndex = 0
        Me.RbNázev41.Values.Text = "1234 6789 12"
        '
        'RbImage41
        '
        Me.RbImage41.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage41.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage41.Enabled = False
        Me.RbImage41.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage41.Location = New System.Drawing.Point(0, 0)
        Me.RbImage41.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage41.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage41.Name = "RbImage41"
        Me.RbImage41.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage41.Size = New System.Drawing.Size(45, 32)
        Me.RbImage41.TabIndex = 5
        Me.RbImage41.Text = "ImageSlider1"
        '
        'KryptonButton45
        '
        Me.KryptonButton45.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton45.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton45.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton45.Name = "KryptonButton45"
        Me.KryptonButton45.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton45.TabIndex = 10
        Me.KryptonButton45.Values.Text = "KryptonButton5"
        Me.KryptonButton45.Visible = False
        '
        'RbPanel42
        '
        Me.RbPanel42.Location = New System.Drawing.Point(5, 1744)
        Me.RbPanel42.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel42.Name = "RbPanel42"
        '
        'RbPanel42.Panel
        '
        Me.RbPanel42.Panel.Controls.Add(Me.RbZbývá42)
        Me.RbPanel42.Panel.Controls.Add(Me.RbNázev42)
        Me.RbPanel42.Panel.Controls.Add(Me.RbImage42)
        Me.RbPanel42.Panel.Controls.Add(Me.KryptonButton64)
        Me.RbPanel42.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel42.TabIndex = 44
        '
        'RbZbývá42
        '
        Me.RbZbývá42.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá42.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá42.Name = "RbZbývá42"
        Me.RbZbývá42.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá42.TabIndex = 11
        Me.RbZbývá42.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev42
        '
        Me.RbNázev42.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev42.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev42.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev42.Name = "RbNázev42"
        Me.RbNázev42.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev42.TabIndex = 0
        Me.RbNázev42.Values.Text = "Název upomínky delší text"
        '
        'RbImage42
        '
        Me.RbImage42.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage42.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage42.Enabled = False
        Me.RbImage42.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage42.Location = New System.Drawing.Point(0, 0)
        Me.RbImage42.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage42.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage42.Name = "RbImage42"
        Me.RbImage42.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage42.Size = New System.Drawing.Size(45, 32)
        Me.RbImage42.TabIndex = 5
        Me.RbImage42.Text = "ImageSlider1"
        '
        'KryptonButton64
        '
        Me.KryptonButton64.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton64.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton64.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton64.Name = "KryptonButton64"
        Me.KryptonButton64.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton64.TabIndex = 10
        Me.KryptonButton64.Values.Text = "KryptonButton11"
        Me.KryptonButton64.Visible = False
        '
        'RbPanel43
        '
        Me.RbPanel43.Location = New System.Drawing.Point(5, 1783)
        Me.RbPanel43.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel43.Name = "RbPanel43"
        '
        'RbPanel43.Panel
        '
        Me.RbPanel43.Panel.Controls.Add(Me.RbZbývá43)
        Me.RbPanel43.Panel.Controls.Add(Me.RbNázev43)
        Me.RbPanel43.Panel.Controls.Add(Me.RbImage43)
        Me.RbPanel43.Panel.Controls.Add(Me.KryptonButton63)
        Me.RbPanel43.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel43.TabIndex = 45
        '
        'RbZbývá43
        '
        Me.RbZbývá43.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá43.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá43.Name = "RbZbývá43"
        Me.RbZbývá43.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá43.TabIndex = 11
        Me.RbZbývá43.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev43
        '
        Me.RbNázev43.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev43.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev43.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev43.Name = "RbNázev43"
        Me.RbNázev43.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev43.TabIndex = 0
        Me.RbNázev43.Values.Text = "Název upomínky delší text"
        '
        'RbImage43
        '
        Me.RbImage43.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage43.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage43.Enabled = False
        Me.RbImage43.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage43.Location = New System.Drawing.Point(0, 0)
        Me.RbImage43.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage43.Name = "RbImage43"
        Me.RbImage43.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage43.Size = New System.Drawing.Size(45, 32)
        Me.RbImage43.TabIndex = 5
        Me.RbImage43.Text = "ImageSlider1"
        '
        'KryptonButton63
        '
        Me.KryptonButton63.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton63.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton63.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton63.Name = "KryptonButton63"
        Me.KryptonButton63.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton63.TabIndex = 10
        Me.KryptonButton63.Values.Text = "KryptonButton12"
        Me.KryptonButton63.Visible = False
        '
        'RbPanel44
        '
        Me.RbPanel44.Location = New System.Drawing.Point(5, 1822)
        Me.RbPanel44.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel44.Name = "RbPanel44"
        '
        'RbPanel44.Panel
        '
        Me.RbPanel44.Panel.Controls.Add(Me.RbZbývá44)
        Me.RbPanel44.Panel.Controls.Add(Me.RbNázev44)
        Me.RbPanel44.Panel.Controls.Add(Me.RbImage44)
        Me.RbPanel44.Panel.Controls.Add(Me.KryptonButton62)
        Me.RbPanel44.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel44.TabIndex = 46
        '
        'RbZbývá44
        '
        Me.RbZbývá44.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá44.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá44.Name = "RbZbývá44"
        Me.RbZbývá44.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá44.TabIndex = 11
        Me.RbZbývá44.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev44
        '
        Me.RbNázev44.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev44.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev44.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev44.Name = "RbNázev44"
        Me.RbNázev44.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev44.TabIndex = 0
        Me.RbNázev44.Values.Text = "Název upomínky delší text"
        '
        'RbImage44
        '
        Me.RbImage44.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage44.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage44.Enabled = False
        Me.RbImage44.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage44.Location = New System.Drawing.Point(0, 0)
        Me.RbImage44.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage44.Name = "RbImage44"
        Me.RbImage44.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage44.Size = New System.Drawing.Size(45, 32)
        Me.RbImage44.TabIndex = 5
        Me.RbImage44.Text = "ImageSlider1"
        '
        'KryptonButton62
        '
        Me.KryptonButton62.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton62.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton62.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton62.Name = "KryptonButton62"
        Me.KryptonButton62.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton62.TabIndex = 10
        Me.KryptonButton62.Values.Text = "KryptonButton12"
        Me.KryptonButton62.Visible = False
        '
        'RbPanel45
        '
        Me.RbPanel45.Location = New System.Drawing.Point(5, 1861)
        Me.RbPanel45.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel45.Name = "RbPanel45"
        '
        'RbPanel45.Panel
        '
        Me.RbPanel45.Panel.Controls.Add(Me.RbZbývá45)
        Me.RbPanel45.Panel.Controls.Add(Me.RbNázev45)
        Me.RbPanel45.Panel.Controls.Add(Me.RbImage45)
        Me.RbPanel45.Panel.Controls.Add(Me.KryptonButton61)
        Me.RbPanel45.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel45.TabIndex = 47
        '
        'RbZbývá45
        '
        Me.RbZbývá45.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá45.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá45.Name = "RbZbývá45"
        Me.RbZbývá45.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá45.TabIndex = 11
        Me.RbZbývá45.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev45
        '
        Me.RbNázev45.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev45.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev45.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev45.Name = "RbNázev45"
        Me.RbNázev45.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev45.TabIndex = 0
        Me.RbNázev45.Values.Text = "Název upomínky delší text"
        '
        'RbImage45
        '
        Me.RbImage45.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage45.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage45.Enabled = False
        Me.RbImage45.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage45.Location = New System.Drawing.Point(0, 0)
        Me.RbImage45.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage45.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage45.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage45.Name = "RbImage45"
        Me.RbImage45.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage45.Size = New System.Drawing.Size(45, 32)
        Me.RbImage45.TabIndex = 5
        Me.RbImage45.Text = "ImageSlider1"
        '
        'KryptonButton61
        '
        Me.KryptonButton61.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton61.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton61.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton61.Name = "KryptonButton61"
        Me.KryptonButton61.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton61.TabIndex = 10
        Me.KryptonButton61.Values.Text = "KryptonButton12"
        Me.KryptonButton61.Visible = False
        '
        'RbPanel46
        '
        Me.RbPanel46.Location = New System.Drawing.Point(5, 1900)
        Me.RbPanel46.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel46.Name = "RbPanel46"
        '
        'RbPanel46.Panel
        '
        Me.RbPanel46.Panel.Controls.Add(Me.RbZbývá46)
        Me.RbPanel46.Panel.Controls.Add(Me.RbNázev46)
        Me.RbPanel46.Panel.Controls.Add(Me.RbImage46)
        Me.RbPanel46.Panel.Controls.Add(Me.KryptonButton60)
        Me.RbPanel46.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel46.TabIndex = 48
        '
        'RbZbývá46
        '
        Me.RbZbývá46.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá46.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá46.Name = "RbZbývá46"
        Me.RbZbývá46.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá46.TabIndex = 11
        Me.RbZbývá46.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev46
        '
        Me.RbNázev46.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev46.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev46.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev46.Name = "RbNázev46"
        Me.RbNázev46.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev46.TabIndex = 0
        Me.RbNázev46.Values.Text = "Název upomínky delší text"
        '
        'RbImage46
        '
        Me.RbImage46.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage46.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage46.Enabled = False
        Me.RbImage46.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage46.Location = New System.Drawing.Point(0, 0)
        Me.RbImage46.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage46.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage46.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage46.Name = "RbImage46"
        Me.RbImage46.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage46.Size = New System.Drawing.Size(45, 32)
        Me.RbImage46.TabIndex = 5
        Me.RbImage46.Text = "ImageSlider1"
        '
        'KryptonButton60
        '
        Me.KryptonButton60.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton60.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton60.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton60.Name = "KryptonButton60"
        Me.KryptonButton60.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton60.TabIndex = 10
        Me.KryptonButton60.Values.Text = "KryptonButton12"
        Me.KryptonButton60.Visible = False
        '
        'RbPanel47
        '
        Me.RbPanel47.Location = New System.Drawing.Point(5, 1939)
        Me.RbPanel47.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel47.Name = "RbPanel47"
        '
        'RbPanel47.Panel
        '
        Me.RbPanel47.Panel.Controls.Add(Me.RbZbývá47)
        Me.RbPanel47.Panel.Controls.Add(Me.RbNázev47)
        Me.RbPanel47.Panel.Controls.Add(Me.RbImage47)
        Me.RbPanel47.Panel.Controls.Add(Me.KryptonButton59)
        Me.RbPanel47.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel47.TabIndex = 49
        '
        'RbZbývá47
        '
        Me.RbZbývá47.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá47.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá47.Name = "RbZbývá47"
        Me.RbZbývá47.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá47.TabIndex = 11
        Me.RbZbývá47.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev47
        '
        Me.RbNázev47.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev47.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev47.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev47.Name = "RbNázev47"
        Me.RbNázev47.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev47.TabIndex = 0
        Me.RbNázev47.Values.Text = "Název upomínky delší text"
        '
        'RbImage47
        '
        Me.RbImage47.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage47.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage47.Enabled = False
        Me.RbImage47.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage47.Location = New System.Drawing.Point(0, 0)
        Me.RbImage47.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage47.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage47.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage47.Name = "RbImage47"
        Me.RbImage47.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage47.Size = New System.Drawing.Size(45, 32)
        Me.RbImage47.TabIndex = 5
        Me.RbImage47.Text = "ImageSlider1"
        '
        'KryptonButton59
        '
        Me.KryptonButton59.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton59.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton59.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton59.Name = "KryptonButton59"
        Me.KryptonButton59.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton59.TabIndex = 10
        Me.KryptonButton59.Values.Text = "KryptonButton12"
        Me.KryptonButton59.Visible = False
        '
        'RbPanel48
        '
        Me.RbPanel48.Location = New System.Drawing.Point(5, 1978)
        Me.RbPanel48.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel48.Name = "RbPanel48"
        '
        'RbPanel48.Panel
        '
        Me.RbPanel48.Panel.Controls.Add(Me.RbZbývá48)
        Me.RbPanel48.Panel.Controls.Add(Me.RbNázev48)
        Me.RbPanel48.Panel.Controls.Add(Me.RbImage48)
        Me.RbPanel48.Panel.Controls.Add(Me.KryptonButton58)
        Me.RbPanel48.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel48.TabIndex = 51
        '
        'RbZbývá48
        '
        Me.RbZbývá48.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá48.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá48.Name = "RbZbývá48"
        Me.RbZbývá48.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá48.TabIndex = 11
        Me.RbZbývá48.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev48
        '
        Me.RbNázev48.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev48.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev48.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev48.Name = "RbNázev48"
        Me.RbNázev48.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev48.TabIndex = 0
        Me.RbNázev48.Values.Text = "Název upomínky delší text"
        '
        'RbImage48
        '
        Me.RbImage48.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage48.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage48.Enabled = False
        Me.RbImage48.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage48.Location = New System.Drawing.Point(0, 0)
        Me.RbImage48.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage48.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage48.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage48.Name = "RbImage48"
        Me.RbImage48.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage48.Size = New System.Drawing.Size(45, 32)
        Me.RbImage48.TabIndex = 5
        Me.RbImage48.Text = "ImageSlider1"
        '
        'KryptonButton58
        '
        Me.KryptonButton58.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton58.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton58.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton58.Name = "KryptonButton58"
        Me.KryptonButton58.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton58.TabIndex = 10
        Me.KryptonButton58.Values.Text = "KryptonButton12"
        Me.KryptonButton58.Visible = False
        '
        'RbPanel49
        '
        Me.RbPanel49.Location = New System.Drawing.Point(5, 2017)
        Me.RbPanel49.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel49.Name = "RbPanel49"
        '
        'RbPanel49.Panel
        '
        Me.RbPanel49.Panel.Controls.Add(Me.RbZbývá49)
        Me.RbPanel49.Panel.Controls.Add(Me.RbNázev49)
        Me.RbPanel49.Panel.Controls.Add(Me.RbImage49)
        Me.RbPanel49.Panel.Controls.Add(Me.KryptonButton57)
        Me.RbPanel49.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel49.TabIndex = 50
        '
        'RbZbývá49
        '
        Me.RbZbývá49.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá49.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá49.Name = "RbZbývá49"
        Me.RbZbývá49.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá49.TabIndex = 11
        Me.RbZbývá49.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev49
        '
        Me.RbNázev49.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev49.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev49.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev49.Name = "RbNázev49"
        Me.RbNázev49.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev49.TabIndex = 0
        Me.RbNázev49.Values.Text = "Název upomínky delší text"
        '
        'RbImage49
        '
        Me.RbImage49.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage49.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage49.Enabled = False
        Me.RbImage49.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage49.Location = New System.Drawing.Point(0, 0)
        Me.RbImage49.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage49.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage49.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage49.Name = "RbImage49"
        Me.RbImage49.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage49.Size = New System.Drawing.Size(45, 32)
        Me.RbImage49.TabIndex = 5
        Me.RbImage49.Text = "ImageSlider1"
        '
        'KryptonButton57
        '
        Me.KryptonButton57.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton57.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton57.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton57.Name = "KryptonButton57"
        Me.KryptonButton57.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton57.TabIndex = 10
        Me.KryptonButton57.Values.Text = "KryptonButton12"
        Me.KryptonButton57.Visible = False
        '
        'RbPanel50
        '
        Me.RbPanel50.Location = New System.Drawing.Point(5, 2056)
        Me.RbPanel50.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel50.Name = "RbPanel50"
        '
        'RbPanel50.Panel
        '
        Me.RbPanel50.Panel.Controls.Add(Me.RbZbývá50)
        Me.RbPanel50.Panel.Controls.Add(Me.RbNázev50)
        Me.RbPanel50.Panel.Controls.Add(Me.RbImage50)
        Me.RbPanel50.Panel.Controls.Add(Me.KryptonButton56)
        Me.RbPanel50.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel50.TabIndex = 43
        '
        'RbZbývá50
        '
        Me.RbZbývá50.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá50.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá50.Name = "RbZbývá50"
        Me.RbZbývá50.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá50.TabIndex = 11
        Me.RbZbývá50.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev50
        '
        Me.RbNázev50.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev50.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev50.Location = New System.Drawing.Point(45, 0)
    End Sub

End Class
