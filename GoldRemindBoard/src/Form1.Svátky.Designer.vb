Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'POZNÁMKA: Následující procedura je vyžadována Návrhářem Windows Forms
    'Můžete to upravit pomocí Návrháře Windows Forms.  
    'Neupravujte to v editoru zdrojového kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'HbNázev01
        '
        Me.HbNázev01.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev01.TabIndex = 0
        Me.HbNázev01.Values.Text = "111"
        '
        'HbImage01
        '
        Me.HbImage01.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage01.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage01.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage01.Location = New System.Drawing.Point(0, 0)
        Me.HbImage01.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage01.Name = "HbImage01"
        Me.HbImage01.ScrollButtonFadeAnimationTime = 50
        Me.HbImage01.Size = New System.Drawing.Size(45, 32)
        Me.HbImage01.TabIndex = 5
        Me.HbImage01.Text = "ImageSlider1"
        '
        'HbPanel02
        '
        Me.HbPanel02.Location = New System.Drawing.Point(5, 44)
        Me.HbPanel02.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel02.Name = "HbPanel02"
        '
        'HbPanel02.Panel
        '
        Me.HbPanel02.Panel.Controls.Add(Me.HbZbývá02)
        Me.HbPanel02.Panel.Controls.Add(Me.HbNázev02)
        Me.HbPanel02.Panel.Controls.Add(Me.HbImage02)
        Me.HbPanel02.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel02.TabIndex = 15
        '
        'HbZbývá02
        '
        Me.HbZbývá02.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá02.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá02.Name = "HbZbývá02"
        Me.HbZbývá02.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá02.TabIndex = 11
        Me.HbZbývá02.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev02
        '
        Me.HbNázev02.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev02.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.RoundedItem
        Me.HbNázev02.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev02.Name = "HbNázev02"
        Me.HbNázev02.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev02.TabIndex = 0
        Me.HbNázev02.Values.Text = "111"
        '
        'HbImage02
        '
        Me.HbImage02.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage02.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage02.Enabled = False
        Me.HbImage02.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage02.Location = New System.Drawing.Point(0, 0)
        Me.HbImage02.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage02.Name = "HbImage02"
        Me.HbImage02.ScrollButtonFadeAnimationTime = 500000
        Me.HbImage02.Size = New System.Drawing.Size(45, 32)
        Me.HbImage02.TabIndex = 5
        Me.HbImage02.Text = "ImageSlider1"
        '
        'HbPanel03
        '
        Me.HbPanel03.Location = New System.Drawing.Point(5, 83)
        Me.HbPanel03.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel03.Name = "HbPanel03"
        '
        'HbPanel03.Panel
        '
        Me.HbPanel03.Panel.Controls.Add(Me.HbZbývá03)
        Me.HbPanel03.Panel.Controls.Add(Me.HbNázev03)
        Me.HbPanel03.Panel.Controls.Add(Me.HbImage03)
        Me.HbPanel03.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel03.TabIndex = 16
        '
        'HbZbývá03
        '
        Me.HbZbývá03.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá03.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá03.Name = "HbZbývá03"
        Me.HbZbývá03.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá03.TabIndex = 11
        Me.HbZbývá03.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev03
        '
        Me.HbNázev03.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev03.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.RoundedItem
        Me.HbNázev03.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev03.Name = "HbNázev03"
        Me.HbNázev03.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev03.TabIndex = 0
        Me.HbNázev03.Values.Text = "111"
        '
        'HbImage03
        '
        Me.HbImage03.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage03.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage03.Enabled = False
        Me.HbImage03.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage03.Location = New System.Drawing.Point(0, 0)
        Me.HbImage03.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage03.Name = "HbImage03"
        Me.HbImage03.ScrollButtonFadeAnimationTime = 500000
        Me.HbImage03.Size = New System.Drawing.Size(45, 32)
        Me.HbImage03.TabIndex = 5
        Me.HbImage03.Text = "ImageSlider1"
        '
        'HbPanel04
        '
        Me.HbPanel04.Location = New System.Drawing.Point(5, 122)
        Me.HbPanel04.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel04.Name = "HbPanel04"
        '
        'HbPanel04.Panel
        '
        Me.HbPanel04.Panel.Controls.Add(Me.HbZbývá04)
        Me.HbPanel04.Panel.Controls.Add(Me.HbNázev04)
        Me.HbPanel04.Panel.Controls.Add(Me.HbImage04)
        Me.HbPanel04.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel04.TabIndex = 17
        '
        'HbZbývá04
        '
        Me.HbZbývá04.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá04.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá04.Name = "HbZbývá04"
        Me.HbZbývá04.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá04.TabIndex = 11
        Me.HbZbývá04.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev04
        '
        Me.HbNázev04.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev04.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.RoundedItem
        Me.HbNázev04.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev04.Name = "HbNázev04"
        Me.HbNázev04.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev04.TabIndex = 0
        Me.HbNázev04.Values.Text = "111"
        '
        'HbImage04
        '
        Me.HbImage04.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage04.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage04.Enabled = False
        Me.HbImage04.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage04.Location = New System.Drawing.Point(0, 0)
        Me.HbImage04.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage04.Name = "HbImage04"
        Me.HbImage04.ScrollButtonFadeAnimationTime = 500000
        Me.HbImage04.Size = New System.Drawing.Size(45, 32)
        Me.HbImage04.TabIndex = 5
        Me.HbImage04.Text = "ImageSlider1"
        '
        'HbPanel05
        '
        Me.HbPanel05.Location = New System.Drawing.Point(5, 161)
        Me.HbPanel05.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel05.Name = "HbPanel05"
        '
        'HbPanel05.Panel
        '
        Me.HbPanel05.Panel.Controls.Add(Me.HbZbývá05)
        Me.HbPanel05.Panel.Controls.Add(Me.HbNázev05)
        Me.HbPanel05.Panel.Controls.Add(Me.HbImage05)
        Me.HbPanel05.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel05.TabIndex = 18
        '
        'HbZbývá05
        '
        Me.HbZbývá05.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá05.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá05.Name = "HbZbývá05"
        Me.HbZbývá05.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá05.TabIndex = 11
        Me.HbZbývá05.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev05
        '
        Me.HbNázev05.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev05.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.RoundedItem
        Me.HbNázev05.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev05.Name = "HbNázev05"
        Me.HbNázev05.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev05.TabIndex = 0
        Me.HbNázev05.Values.Text = "111"
        '
        'HbImage05
        '
        Me.HbImage05.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage05.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage05.Enabled = False
        Me.HbImage05.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage05.Location = New System.Drawing.Point(0, 0)
        Me.HbImage05.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage05.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage05.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage05.Name = "HbImage05"
        Me.HbImage05.ScrollButtonFadeAnimationTime = 500000
        Me.HbImage05.Size = New System.Drawing.Size(45, 32)
        Me.HbImage05.TabIndex = 5
        Me.HbImage05.Text = "ImageSlider1"
        '
        'HbPanel06
        '
        Me.HbPanel06.Location = New System.Drawing.Point(5, 200)
        Me.HbPanel06.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel06.Name = "HbPanel06"
        '
        'HbPanel06.Panel
        '
        Me.HbPanel06.Panel.Controls.Add(Me.HbZbývá06)
        Me.HbPanel06.Panel.Controls.Add(Me.HbNázev06)
        Me.HbPanel06.Panel.Controls.Add(Me.HbImage06)
        Me.HbPanel06.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel06.TabIndex = 20
        '
        'HbZbývá06
        '
        Me.HbZbývá06.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá06.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá06.Name = "HbZbývá06"
        Me.HbZbývá06.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá06.TabIndex = 11
        Me.HbZbývá06.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev06
        '
        Me.HbNázev06.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev06.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.RoundedItem
        Me.HbNázev06.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev06.Name = "HbNázev06"
        Me.HbNázev06.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev06.TabIndex = 0
        Me.HbNázev06.Values.Text = "111"
        '
        'HbImage06
        '
        Me.HbImage06.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage06.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage06.Enabled = False
        Me.HbImage06.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage06.Location = New System.Drawing.Point(0, 0)
        Me.HbImage06.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage06.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage06.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage06.Name = "HbImage06"
        Me.HbImage06.ScrollButtonFadeAnimationTime = 500000
        Me.HbImage06.Size = New System.Drawing.Size(45, 32)
        Me.HbImage06.TabIndex = 5
        Me.HbImage06.Text = "ImageSlider1"
        '
        'HbPanel07
        '
        Me.HbPanel07.Location = New System.Drawing.Point(5, 239)
        Me.HbPanel07.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel07.Name = "HbPanel07"
        '
        'HbPanel07.Panel
        '
        Me.HbPanel07.Panel.Controls.Add(Me.HbZbývá07)
        Me.HbPanel07.Panel.Controls.Add(Me.HbNázev07)
        Me.HbPanel07.Panel.Controls.Add(Me.HbImage07)
        Me.HbPanel07.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel07.TabIndex = 21
        '
        'HbZbývá07
        '
        Me.HbZbývá07.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá07.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá07.Name = "HbZbývá07"
        Me.HbZbývá07.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá07.TabIndex = 11
        Me.HbZbývá07.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev07
        '
        Me.HbNázev07.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev07.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.RoundedItem
        Me.HbNázev07.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev07.Name = "HbNázev07"
        Me.HbNázev07.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev07.TabIndex = 0
        Me.HbNázev07.Values.Text = "111"
        '
        'HbImage07
        '
        Me.HbImage07.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage07.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage07.Enabled = False
        Me.HbImage07.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage07.Location = New System.Drawing.Point(0, 0)
        Me.HbImage07.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage07.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage07.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage07.Name = "HbImage07"
        Me.HbImage07.ScrollButtonFadeAnimationTime = 500000
        Me.HbImage07.Size = New System.Drawing.Size(45, 32)
        Me.HbImage07.TabIndex = 5
        Me.HbImage07.Text = "ImageSlider1"
        '
        'HbPanel08
        '
        Me.HbPanel08.Location = New System.Drawing.Point(5, 278)
        Me.HbPanel08.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel08.Name = "HbPanel08"
        '
        'HbPanel08.Panel
        '
        Me.HbPanel08.Panel.Controls.Add(Me.HbZbývá08)
        Me.HbPanel08.Panel.Controls.Add(Me.HbNázev08)
        Me.HbPanel08.Panel.Controls.Add(Me.HbImage08)
        Me.HbPanel08.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel08.TabIndex = 22
        '
        'HbZbývá08
        '
        Me.HbZbývá08.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá08.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá08.Name = "HbZbývá08"
        Me.HbZbývá08.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá08.TabIndex = 11
        Me.HbZbývá08.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev08
        '
        Me.HbNázev08.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev08.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.RoundedItem
        Me.HbNázev08.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev08.Name = "HbNázev08"
        Me.HbNázev08.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev08.TabIndex = 0
        Me.HbNázev08.Values.Text = "111"
        '
        'HbImage08
        '
        Me.HbImage08.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage08.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage08.Enabled = False
        Me.HbImage08.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage08.Location = New System.Drawing.Point(0, 0)
        Me.HbImage08.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage08.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage08.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage08.Name = "HbImage08"
        Me.HbImage08.ScrollButtonFadeAnimationTime = 500000
        Me.HbImage08.Size = New System.Drawing.Size(45, 32)
        Me.HbImage08.TabIndex = 5
        Me.HbImage08.Text = "ImageSlider1"
        '
        'lblHbPan01
        '
        Me.lblHbPan01.Location = New System.Drawing.Point(51, 312)
        Me.lblHbPan01.Margin = New System.Windows.Forms.Padding(51, 0, 3, 0)
        Me.lblHbPan01.Name = "lblHbPan01"
        '
        'lblHbPan01.Panel
        '
        Me.lblHbPan01.Panel.Controls.Add(Me.lblHbNarKolik)
        Me.lblHbPan01.Panel.Controls.Add(Me.lblHbTyp)
        Me.lblHbPan01.Panel.Controls.Add(Me.lblHolyNázev)
        Me.lblHbPan01.Panel.Controls.Add(Me.lblHbPopis)
        Me.lblHbPan01.Size = New System.Drawing.Size(256, 27)
        Me.lblHbPan01.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.lblHbPan01.TabIndex = 23
        '
        'lblHbNarKolik
        '
        Me.lblHbNarKolik.Location = New System.Drawing.Point(174, 3)
        Me.lblHbNarKolik.Name = "lblHbNarKolik"
        Me.lblHbNarKolik.Size = New System.Drawing.Size(41, 20)
        Me.lblHbNarKolik.TabIndex = 16
        Me.lblHbNarKolik.Values.Text = "24 let"
        '
        'lblHbTyp
        '
        Me.lblHbTyp.Location = New System.Drawing.Point(87, 3)
        Me.lblHbTyp.Name = "lblHbTyp"
        Me.lblHbTyp.Size = New System.Drawing.Size(73, 20)
        Me.lblHbTyp.TabIndex = 15
        Me.lblHbTyp.Values.Text = "Narozeniny"
        '
        'lblHolyNázev
        '
        Me.lblHolyNázev.Location = New System.Drawing.Point(216, 3)
        Me.lblHolyNázev.Name = "lblHolyNázev"
        Me.lblHolyNázev.Size = New System.Drawing.Size(44, 20)
        Me.lblHolyNázev.TabIndex = 1
        Me.lblHolyNázev.Values.Text = "Název"
        Me.lblHolyNázev.Visible = False
        '
        'lblHbPopis
        '
        Me.lblHbPopis.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.lblHbPopis.Location = New System.Drawing.Point(3, 3)
        Me.lblHbPopis.Name = "lblHbPopis"
        Me.lblHbPopis.Size = New System.Drawing.Size(67, 20)
        Me.lblHbPopis.TabIndex = 14
        Me.lblHbPopis.Values.Text = "15.9.2012"
        '
        'HbPanel09
        '
        Me.HbPanel09.Location = New System.Drawing.Point(5, 344)
        Me.HbPanel09.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel09.Name = "HbPanel09"
        '
        'HbPanel09.Panel
        '
        Me.HbPanel09.Panel.Controls.Add(Me.HbZbývá09)
        Me.HbPanel09.Panel.Controls.Add(Me.HbNázev09)
        Me.HbPanel09.Panel.Controls.Add(Me.HbImage09)
        Me.HbPanel09.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel09.TabIndex = 24
        '
        'HbZbývá09
        '
        Me.HbZbývá09.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá09.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá09.Name = "HbZbývá09"
        Me.HbZbývá09.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá09.TabIndex = 11
        Me.HbZbývá09.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev09
        '
        Me.HbNázev09.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev09.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.RoundedItem
        Me.HbNázev09.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev09.Name = "HbNázev09"
        Me.HbNázev09.Size = New System.Drawing.Size(44, 32)
        Me.HbNázev09.TabIndex = 0
        Me.HbNázev09.Values.Text = "111"
        '
        'HbImage09
        '
        Me.HbImage09.Cursor = System.Windows.Forms.Cursors.Default
        Me.HbImage09.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbImage09.Enabled = False
        Me.HbImage09.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.HbImage09.Location = New System.Drawing.Point(0, 0)
        Me.HbImage09.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.HbImage09.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.HbImage09.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HbImage09.Name = "HbImage09"
        Me.HbImage09.ScrollButtonFadeAnimationTime = 500000
        Me.HbImage09.Size = New System.Drawing.Size(45, 32)
        Me.HbImage09.TabIndex = 5
        Me.HbImage09.Text = "ImageSlider1"
        '
        'KryptonHeader10
        '
        Me.KryptonHeader10.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.btnHolydayNext, Me.btnHolyDayPreview})
        Me.KryptonHeader10.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader10.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader10.Name = "KryptonHeader10"
        Me.KryptonHeader10.Size = New System.Drawing.Size(312, 30)
        Me.KryptonHeader10.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader10.TabIndex = 0
        Me.KryptonHeader10.Values.Description = ""
        Me.KryptonHeader10.Values.Heading = "Svátky a narozeniny"
        Me.KryptonHeader10.Values.Image = Nothing
        '
        'btnHolydayNext
        '
        Me.btnHolydayNext.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[True]
        Me.btnHolydayNext.Image = CType(resources.GetObject("btnHolydayNext.Image"), System.Drawing.Image)
        Me.btnHolydayNext.UniqueName = "BEA397E4799D467B2EBD28043C93EB2A"
        '
        'btnHolyDayPreview
        '
        Me.btnHolyDayPreview.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.btnHolyDayPreview.Image = CType(resources.GetObject("btnHolyDayPreview.Image"), System.Drawing.Image)
        Me.btnHolyDayPreview.UniqueName = "CD8048484373475E0AA86E9B1B795BAA"
        '
        'KryptonGroup12
        '
        Me.KryptonGroup12.Location = New System.Drawing.Point(6, 36)
        Me.KryptonGroup12.Name = "KryptonGroup12"
        '
        'KryptonGroup12.Panel
        '
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonGroup12.Size = New System.Drawing.Size(301, 34)
        Me.KryptonGroup12.TabIndex = 10
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.AutoSize = False
        Me.KryptonLabel36.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel36.Location = New System.Drawing.Point(30, 2)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(256, 28)
        Me.KryptonLabel36.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel36.StateCommon.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel36.TabIndex = 5
        Me.KryptonLabel36.Values.Text = "Načítání svátků"
        '
        'templistbox1
        '
        Me.templistbox1.BackColor = System.Drawing.Color.White
        Me.templistbox1.FormattingEnabled = True
        Me.templistbox1.Location = New System.Drawing.Point(12, 3)
        Me.templistbox1.Name = "templistbox1"
        Me.templistbox1.Size = New System.Drawing.Size(96, 56)
        Me.templistbox1.Sorted = True
        Me.templistbox1.TabIndex = 3
        Me.templistbox1.Visible = False
        '
        'lbSvátkyLoad
        '
        Me.lbSvátkyLoad.BackColor = System.Drawing.Color.White
        Me.lbSvátkyLoad.FormattingEnabled = True
        Me.lbSvátkyLoad.Location = New System.Drawing.Point(136, 3)
        Me.lbSvátkyLoad.Name = "lbSvátkyLoad"
        Me.lbSvátkyLoad.Size = New System.Drawing.Size(211, 56)
        Me.lbSvátkyLoad.Sorted = True
        Me.lbSvátkyLoad.TabIndex = 9
        Me.lbSvátkyLoad.Visible = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup13)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup8)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup7)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage2.Text = "Editace"
        '
        'KryptonGroup13
        '
        Me.KryptonGroup13.Location = New System.Drawing.Point(481, 11)
        Me.KryptonGroup13.Name = "KryptonGroup13"
        '
        'KryptonGroup13.Panel
        '
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonGroup13.Panel.Controls.Add(Me.ProgressBarControl1)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton68)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonBorderEdge5)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonBorderEdge4)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton65)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton66)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton67)
        Me.KryptonGroup13.Panel.Controls.Add(Me.numRoky)
        Me.KryptonGroup13.Panel.Controls.Add(Me.lbSvátky)
        Me.KryptonGroup13.Panel.Controls.Add(Me.rbOst)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonHeader11)
        Me.KryptonGroup13.Panel.Controls.Add(Me.rbSva)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel41)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonGroup13.Panel.Controls.Add(Me.tbDate)
        Me.KryptonGroup13.Panel.Controls.Add(Me.rbNar)
        Me.KryptonGroup13.Panel.Controls.Add(Me.tbJméno)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonComboBox1)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonBorderEdge10)
        Me.KryptonGroup13.Size = New System.Drawing.Size(388, 416)
        Me.KryptonGroup13.TabIndex = 54
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel45.Location = New System.Drawing.Point(208, 299)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(123, 20)
        Me.KryptonLabel45.TabIndex = 60
        Me.KryptonLabel45.Values.Text = "Převedení záznamů"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.EditValue = "0"
        Me.ProgressBarControl1.Location = New System.Drawing.Point(208, 325)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl1.Size = New System.Drawing.Size(169, 18)
        Me.ProgressBarControl1.TabIndex = 59
        '
        'KryptonButton68
        '
        Me.KryptonButton68.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton68.Location = New System.Drawing.Point(208, 349)
        Me.KryptonButton68.Name = "KryptonButton68"
        Me.KryptonButton68.Size = New System.Drawing.Size(169, 25)
        Me.KryptonButton68.TabIndex = 58
        Me.KryptonButton68.TabStop = False
        Me.KryptonButton68.Values.Text = "Převést"
        '
        'KryptonBorderEdge5
        '
        Me.KryptonBorderEdge5.AutoSize = False
        Me.KryptonBorderEdge5.Location = New System.Drawing.Point(209, 292)
        Me.KryptonBorderEdge5.Name = "KryptonBorderEdge5"
        Me.KryptonBorderEdge5.Size = New System.Drawing.Size(169, 1)
        Me.KryptonBorderEdge5.Text = "KryptonBorderEdge5"
        '
        'KryptonBorderEdge4
        '
        Me.KryptonBorderEdge4.AutoSize = False
        Me.KryptonBorderEdge4.Location = New System.Drawing.Point(209, 227)
        Me.KryptonBorderEdge4.Name = "KryptonBorderEdge4"
        Me.KryptonBorderEdge4.Size = New System.Drawing.Size(169, 1)
        Me.KryptonBorderEdge4.Text = "KryptonBorderEdge4"
        '
        'KryptonButton65
        '
        Me.KryptonButton65.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton65.Location = New System.Drawing.Point(209, 261)
        Me.KryptonButton65.Name = "KryptonButton65"
        Me.KryptonButton65.Size = New System.Drawing.Size(169, 25)
        Me.KryptonButton65.TabIndex = 0
        Me.KryptonButton65.TabStop = False
        Me.KryptonButton65.Values.Text = "Odebrat"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel37.Location = New System.Drawing.Point(208, 235)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(156, 20)
        Me.KryptonLabel37.TabIndex = 24
        Me.KryptonLabel37.Values.Text = "Odebrat vybraný záznam"
        '
        'KryptonButton66
        '
        Me.KryptonButton66.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton66.Enabled = False
        Me.KryptonButton66.Location = New System.Drawing.Point(209, 196)
        Me.KryptonButton66.Name = "KryptonButton66"
        Me.KryptonButton66.Size = New System.Drawing.Size(169, 25)
        Me.KryptonButton66.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton66.TabIndex = 22
        Me.KryptonButton66.TabStop = False
        Me.KryptonButton66.Values.Text = "Uložit změny"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel42.Location = New System.Drawing.Point(9, 37)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel42.TabIndex = 14
        Me.KryptonLabel42.Values.Text = "Seznam záznamů"
        '
        'KryptonButton67
        '
        Me.KryptonButton67.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton67.Location = New System.Drawing.Point(209, 170)
        Me.KryptonButton67.Name = "KryptonButton67"
        Me.KryptonButton67.Size = New System.Drawing.Size(169, 25)
        Me.KryptonButton67.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton67.TabIndex = 6
        Me.KryptonButton67.TabStop = False
        Me.KryptonButton67.Values.Text = "Uložit jako nový záznam"
        '
        'numRoky
        '
        Me.numRoky.Location = New System.Drawing.Point(324, 62)
        Me.numRoky.Maximum = New Decimal(New Integer() {2015, 0, 0, 0})
        Me.numRoky.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.numRoky.Name = "numRoky"
        Me.numRoky.Size = New System.Drawing.Size(53, 22)
        Me.numRoky.TabIndex = 21
        Me.numRoky.TabStop = False
        Me.numRoky.Value = New Decimal(New Integer() {2012, 0, 0, 0})
        Me.numRoky.Visible = False
        '
        'lbSvátky
        '
        Me.lbSvátky.Location = New System.Drawing.Point(9, 63)
        Me.lbSvátky.Name = "lbSvátky"
        Me.lbSvátky.Size = New System.Drawing.Size(193, 342)
        Me.lbSvátky.Sorted = True
        Me.lbSvátky.TabIndex = 0
        Me.lbSvátky.TabStop = False
        '
        'rbOst
        '
        Me.rbOst.Checked = True
        Me.rbOst.Location = New System.Drawing.Point(343, 116)
        Me.rbOst.Name = "rbOst"
        Me.rbOst.Size = New System.Drawing.Size(34, 18)
        Me.rbOst.TabIndex = 4
        Me.rbOst.TabStop = False
        Me.ToolTip1.SetToolTip(Me.rbOst, "Výročí a jiné události")
        Me.rbOst.Values.Image = CType(resources.GetObject("rbOst.Values.Image"), System.Drawing.Image)
        Me.rbOst.Values.Text = ""
        '
        'KryptonHeader11
        '
        Me.KryptonHeader11.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader11.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader11.Name = "KryptonHeader11"
        Me.KryptonHeader11.Size = New System.Drawing.Size(386, 30)
        Me.KryptonHeader11.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader11.TabIndex = 0
        Me.KryptonHeader11.Values.Description = ""
        Me.KryptonHeader11.Values.Heading = "Svátky a narozeniny"
        Me.KryptonHeader11.Values.Image = Nothing
        '
        'rbSva
        '
        Me.rbSva.Location = New System.Drawing.Point(302, 116)
        Me.rbSva.Name = "rbSva"
        Me.rbSva.Size = New System.Drawing.Size(34, 18)
        Me.rbSva.TabIndex = 3
        Me.rbSva.TabStop = False
        Me.ToolTip1.SetToolTip(Me.rbSva, "Svátek")
        Me.rbSva.Values.Image = CType(resources.GetObject("rbSva.Values.Image"), System.Drawing.Image)
        Me.rbSva.Values.Text = ""
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Location = New System.Drawing.Point(208, 63)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel41.TabIndex = 13
        Me.KryptonLabel41.Values.Text = "Datum"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(209, 116)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel38.TabIndex = 20
        Me.KryptonLabel38.Values.Text = "Typ"
        '
        'tbDate
        '
        Me.tbDate.CalendarTodayDate = New Date(CType(0, Long))
        Me.tbDate.CalendarTodayFormat = ""
        Me.tbDate.CalendarTodayText = "Dnes:"
        Me.tbDate.CustomFormat = "dd.MM."
        Me.tbDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.tbDate.Location = New System.Drawing.Point(261, 63)
        Me.tbDate.Name = "tbDate"
        Me.tbDate.Size = New System.Drawing.Size(58, 21)
        Me.tbDate.TabIndex = 0
        Me.tbDate.TabStop = False
        '
        'rbNar
        '
        Me.rbNar.Location = New System.Drawing.Point(261, 116)
        Me.rbNar.Name = "rbNar"
        Me.rbNar.Size = New System.Drawing.Size(34, 18)
        Me.rbNar.TabIndex = 2
        Me.rbNar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.rbNar, "Narozeniny")
        Me.rbNar.Values.Image = CType(resources.GetObject("rbNar.Values.Image"), System.Drawing.Image)
        Me.rbNar.Values.Text = ""
    End Sub
End Class
