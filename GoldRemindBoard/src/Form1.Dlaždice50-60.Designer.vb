Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'RbNázev50
        '
        Me.RbNázev50.Name = "RbNázev50"
        Me.RbNázev50.Size = New System.Drawing.Size(34, 32)
        Me.RbNázev50.TabIndex = 0
        Me.RbNázev50.Values.Text = "50"
        '
        'RbImage50
        '
        Me.RbImage50.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage50.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage50.Enabled = False
        Me.RbImage50.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage50.Location = New System.Drawing.Point(0, 0)
        Me.RbImage50.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage50.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage50.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage50.Name = "RbImage50"
        Me.RbImage50.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage50.Size = New System.Drawing.Size(45, 32)
        Me.RbImage50.TabIndex = 5
        Me.RbImage50.Text = "ImageSlider1"
        '
        'KryptonButton56
        '
        Me.KryptonButton56.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton56.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton56.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton56.Name = "KryptonButton56"
        Me.KryptonButton56.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton56.TabIndex = 10
        Me.KryptonButton56.Values.Text = "KryptonButton10"
        Me.KryptonButton56.Visible = False
        '
        'RbPanel51
        '
        Me.RbPanel51.Location = New System.Drawing.Point(5, 2095)
        Me.RbPanel51.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel51.Name = "RbPanel51"
        '
        'RbPanel51.Panel
        '
        Me.RbPanel51.Panel.Controls.Add(Me.RbZbývá51)
        Me.RbPanel51.Panel.Controls.Add(Me.RbNázev51)
        Me.RbPanel51.Panel.Controls.Add(Me.RbImage51)
        Me.RbPanel51.Panel.Controls.Add(Me.KryptonButton55)
        Me.RbPanel51.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel51.TabIndex = 41
        '
        'RbZbývá51
        '
        Me.RbZbývá51.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá51.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá51.Name = "RbZbývá51"
        Me.RbZbývá51.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá51.TabIndex = 11
        Me.RbZbývá51.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev51
        '
        Me.RbNázev51.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev51.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev51.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev51.Name = "RbNázev51"
        Me.RbNázev51.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev51.TabIndex = 0
        Me.RbNázev51.Values.Text = "Název upomínky delší text"
        '
        'RbImage51
        '
        Me.RbImage51.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage51.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage51.Enabled = False
        Me.RbImage51.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage51.Location = New System.Drawing.Point(0, 0)
        Me.RbImage51.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage51.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage51.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage51.Name = "RbImage51"
        Me.RbImage51.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage51.Size = New System.Drawing.Size(45, 32)
        Me.RbImage51.TabIndex = 5
        Me.RbImage51.Text = "ImageSlider1"
        '
        'KryptonButton55
        '
        Me.KryptonButton55.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton55.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton55.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton55.Name = "KryptonButton55"
        Me.KryptonButton55.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton55.TabIndex = 10
        Me.KryptonButton55.Values.Text = "KryptonButton12"
        Me.KryptonButton55.Visible = False
        '
        'RbPanel52
        '
        Me.RbPanel52.Location = New System.Drawing.Point(5, 2134)
        Me.RbPanel52.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel52.Name = "RbPanel52"
        '
        'RbPanel52.Panel
        '
        Me.RbPanel52.Panel.Controls.Add(Me.RbZbývá52)
        Me.RbPanel52.Panel.Controls.Add(Me.RbNázev52)
        Me.RbPanel52.Panel.Controls.Add(Me.RbImage52)
        Me.RbPanel52.Panel.Controls.Add(Me.KryptonButton54)
        Me.RbPanel52.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel52.TabIndex = 42
        '
        'RbZbývá52
        '
        Me.RbZbývá52.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá52.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá52.Name = "RbZbývá52"
        Me.RbZbývá52.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá52.TabIndex = 11
        Me.RbZbývá52.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev52
        '
        Me.RbNázev52.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev52.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev52.Name = "RbNázev52"
        Me.RbNázev52.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev52.TabIndex = 0
        Me.RbNázev52.Values.Text = "Název upomínky delší text"
        '
        'RbImage52
        '
        Me.RbImage52.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage52.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage52.Enabled = False
        Me.RbImage52.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage52.Location = New System.Drawing.Point(0, 0)
        Me.RbImage52.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage52.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage52.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage52.Name = "RbImage52"
        Me.RbImage52.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage52.Size = New System.Drawing.Size(45, 32)
        Me.RbImage52.TabIndex = 5
        Me.RbImage52.Text = "ImageSlider1"
        '
        'KryptonButton54
        '
        Me.KryptonButton54.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton54.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton54.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton54.Name = "KryptonButton54"
        Me.KryptonButton54.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton54.TabIndex = 10
        Me.KryptonButton54.Values.Text = "KryptonButton12"
        Me.KryptonButton54.Visible = False
        '
        'RbPanel53
        '
        Me.RbPanel53.Location = New System.Drawing.Point(5, 2173)
        Me.RbPanel53.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel53.Name = "RbPanel53"
        '
        'RbPanel53.Panel
        '
        Me.RbPanel53.Panel.Controls.Add(Me.RbZbývá53)
        Me.RbPanel53.Panel.Controls.Add(Me.RbNázev53)
        Me.RbPanel53.Panel.Controls.Add(Me.RbImage53)
        Me.RbPanel53.Panel.Controls.Add(Me.KryptonButton53)
        Me.RbPanel53.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel53.TabIndex = 40
        '
        'RbZbývá53
        '
        Me.RbZbývá53.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá53.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá53.Name = "RbZbývá53"
        Me.RbZbývá53.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá53.TabIndex = 11
        Me.RbZbývá53.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev53
        '
        Me.RbNázev53.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev53.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev53.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev53.Name = "RbNázev53"
        Me.RbNázev53.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev53.TabIndex = 0
        Me.RbNázev53.Values.Text = "Název upomínky delší text"
        '
        'RbImage53
        '
        Me.RbImage53.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage53.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage53.Enabled = False
        Me.RbImage53.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage53.Location = New System.Drawing.Point(0, 0)
        Me.RbImage53.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage53.Name = "RbImage53"
        Me.RbImage53.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage53.Size = New System.Drawing.Size(45, 32)
        Me.RbImage53.TabIndex = 5
        Me.RbImage53.Text = "ImageSlider1"
        '
        'KryptonButton53
        '
        Me.KryptonButton53.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton53.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton53.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton53.Name = "KryptonButton53"
        Me.KryptonButton53.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton53.TabIndex = 10
        Me.KryptonButton53.Values.Text = "KryptonButton12"
        Me.KryptonButton53.Visible = False
        '
        'RbPanel54
        '
        Me.RbPanel54.Location = New System.Drawing.Point(5, 2212)
        Me.RbPanel54.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel54.Name = "RbPanel54"
        '
        'RbPanel54.Panel
        '
        Me.RbPanel54.Panel.Controls.Add(Me.RbZbývá54)
        Me.RbPanel54.Panel.Controls.Add(Me.RbNázev54)
        Me.RbPanel54.Panel.Controls.Add(Me.RbImage54)
        Me.RbPanel54.Panel.Controls.Add(Me.KryptonButton52)
        Me.RbPanel54.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel54.TabIndex = 39
        '
        'RbZbývá54
        '
        Me.RbZbývá54.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá54.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá54.Name = "RbZbývá54"
        Me.RbZbývá54.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá54.TabIndex = 11
        Me.RbZbývá54.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev54
        '
        Me.RbNázev54.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev54.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev54.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev54.Name = "RbNázev54"
        Me.RbNázev54.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev54.TabIndex = 0
        Me.RbNázev54.Values.Text = "Název upomínky delší text"
        '
        'RbImage54
        '
        Me.RbImage54.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage54.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage54.Enabled = False
        Me.RbImage54.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage54.Location = New System.Drawing.Point(0, 0)
        Me.RbImage54.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage54.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage54.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage54.Name = "RbImage54"
        Me.RbImage54.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage54.Size = New System.Drawing.Size(45, 32)
        Me.RbImage54.TabIndex = 5
        Me.RbImage54.Text = "ImageSlider1"
        '
        'KryptonButton52
        '
        Me.KryptonButton52.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton52.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton52.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton52.Name = "KryptonButton52"
        Me.KryptonButton52.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton52.TabIndex = 10
        Me.KryptonButton52.Values.Text = "KryptonButton12"
        Me.KryptonButton52.Visible = False
        '
        'RbPanel55
        '
        Me.RbPanel55.Location = New System.Drawing.Point(5, 2251)
        Me.RbPanel55.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel55.Name = "RbPanel55"
        '
        'RbPanel55.Panel
        '
        Me.RbPanel55.Panel.Controls.Add(Me.RbZbývá55)
        Me.RbPanel55.Panel.Controls.Add(Me.RbNázev55)
        Me.RbPanel55.Panel.Controls.Add(Me.RbImage55)
        Me.RbPanel55.Panel.Controls.Add(Me.KryptonButton51)
        Me.RbPanel55.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel55.TabIndex = 38
        '
        'RbZbývá55
        '
        Me.RbZbývá55.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá55.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá55.Name = "RbZbývá55"
        Me.RbZbývá55.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá55.TabIndex = 11
        Me.RbZbývá55.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev55
        '
        Me.RbNázev55.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev55.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev55.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev55.Name = "RbNázev55"
        Me.RbNázev55.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev55.TabIndex = 0
        Me.RbNázev55.Values.Text = "Název upomínky delší text"
        '
        'RbImage55
        '
        Me.RbImage55.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage55.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage55.Enabled = False
        Me.RbImage55.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage55.Location = New System.Drawing.Point(0, 0)
        Me.RbImage55.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage55.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage55.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage55.Name = "RbImage55"
        Me.RbImage55.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage55.Size = New System.Drawing.Size(45, 32)
        Me.RbImage55.TabIndex = 5
        Me.RbImage55.Text = "ImageSlider1"
        '
        'KryptonButton51
        '
        Me.KryptonButton51.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton51.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton51.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton51.Name = "KryptonButton51"
        Me.KryptonButton51.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton51.TabIndex = 10
        Me.KryptonButton51.Values.Text = "KryptonButton12"
        Me.KryptonButton51.Visible = False
        '
        'RbPanel56
        '
        Me.RbPanel56.Location = New System.Drawing.Point(5, 2290)
        Me.RbPanel56.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel56.Name = "RbPanel56"
        '
        'RbPanel56.Panel
        '
        Me.RbPanel56.Panel.Controls.Add(Me.RbZbývá56)
        Me.RbPanel56.Panel.Controls.Add(Me.RbNázev56)
        Me.RbPanel56.Panel.Controls.Add(Me.RbImage56)
        Me.RbPanel56.Panel.Controls.Add(Me.KryptonButton50)
        Me.RbPanel56.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel56.TabIndex = 37
        '
        'RbZbývá56
        '
        Me.RbZbývá56.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá56.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá56.Name = "RbZbývá56"
        Me.RbZbývá56.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá56.TabIndex = 11
        Me.RbZbývá56.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev56
        '
        Me.RbNázev56.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev56.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev56.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev56.Name = "RbNázev56"
        Me.RbNázev56.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev56.TabIndex = 0
        Me.RbNázev56.Values.Text = "Název upomínky delší text"
        '
        'RbImage56
        '
        Me.RbImage56.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage56.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage56.Enabled = False
        Me.RbImage56.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage56.Location = New System.Drawing.Point(0, 0)
        Me.RbImage56.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage56.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage56.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage56.Name = "RbImage56"
        Me.RbImage56.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage56.Size = New System.Drawing.Size(45, 32)
        Me.RbImage56.TabIndex = 5
        Me.RbImage56.Text = "ImageSlider1"
        '
        'KryptonButton50
        '
        Me.KryptonButton50.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton50.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton50.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton50.Name = "KryptonButton50"
        Me.KryptonButton50.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton50.TabIndex = 10
        Me.KryptonButton50.Values.Text = "KryptonButton12"
        Me.KryptonButton50.Visible = False
        '
        'RbPanel57
        '
        Me.RbPanel57.Location = New System.Drawing.Point(5, 2329)
        Me.RbPanel57.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel57.Name = "RbPanel57"
        '
        'RbPanel57.Panel
        '
        Me.RbPanel57.Panel.Controls.Add(Me.RbZbývá57)
        Me.RbPanel57.Panel.Controls.Add(Me.RbNázev57)
        Me.RbPanel57.Panel.Controls.Add(Me.RbImage57)
        Me.RbPanel57.Panel.Controls.Add(Me.KryptonButton49)
        Me.RbPanel57.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel57.TabIndex = 36
        '
        'RbZbývá57
        '
        Me.RbZbývá57.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá57.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá57.Name = "RbZbývá57"
        Me.RbZbývá57.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá57.TabIndex = 11
        Me.RbZbývá57.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev57
        '
        Me.RbNázev57.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev57.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev57.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev57.Name = "RbNázev57"
        Me.RbNázev57.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev57.TabIndex = 0
        Me.RbNázev57.Values.Text = "Název upomínky delší text"
        '
        'RbImage57
        '
        Me.RbImage57.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage57.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage57.Enabled = False
        Me.RbImage57.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage57.Location = New System.Drawing.Point(0, 0)
        Me.RbImage57.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage57.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage57.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage57.Name = "RbImage57"
        Me.RbImage57.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage57.Size = New System.Drawing.Size(45, 32)
        Me.RbImage57.TabIndex = 5
        Me.RbImage57.Text = "ImageSlider1"
        '
        'KryptonButton49
        '
        Me.KryptonButton49.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton49.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton49.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton49.Name = "KryptonButton49"
        Me.KryptonButton49.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton49.TabIndex = 10
        Me.KryptonButton49.Values.Text = "KryptonButton12"
        Me.KryptonButton49.Visible = False
        '
        'RbPanel58
        '
        Me.RbPanel58.Location = New System.Drawing.Point(5, 2368)
        Me.RbPanel58.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel58.Name = "RbPanel58"
        '
        'RbPanel58.Panel
        '
        Me.RbPanel58.Panel.Controls.Add(Me.RbZbývá58)
        Me.RbPanel58.Panel.Controls.Add(Me.RbNázev58)
        Me.RbPanel58.Panel.Controls.Add(Me.RbImage58)
        Me.RbPanel58.Panel.Controls.Add(Me.KryptonButton48)
        Me.RbPanel58.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel58.TabIndex = 35
        '
        'RbZbývá58
        '
        Me.RbZbývá58.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá58.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá58.Name = "RbZbývá58"
        Me.RbZbývá58.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá58.TabIndex = 11
        Me.RbZbývá58.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev58
        '
        Me.RbNázev58.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev58.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev58.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev58.Name = "RbNázev58"
        Me.RbNázev58.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev58.TabIndex = 0
        Me.RbNázev58.Values.Text = "Název upomínky delší text"
        '
        'RbImage58
        '
        Me.RbImage58.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage58.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage58.Enabled = False
        Me.RbImage58.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage58.Location = New System.Drawing.Point(0, 0)
        Me.RbImage58.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage58.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage58.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage58.Name = "RbImage58"
        Me.RbImage58.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage58.Size = New System.Drawing.Size(45, 32)
        Me.RbImage58.TabIndex = 5
        Me.RbImage58.Text = "ImageSlider1"
        '
        'KryptonButton48
        '
        Me.KryptonButton48.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton48.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton48.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton48.Name = "KryptonButton48"
        Me.KryptonButton48.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton48.TabIndex = 10
        Me.KryptonButton48.Values.Text = "KryptonButton11"
        Me.KryptonButton48.Visible = False
        '
        'RbPanel59
        '
        Me.RbPanel59.Location = New System.Drawing.Point(5, 2407)
        Me.RbPanel59.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel59.Name = "RbPanel59"
        '
        'RbPanel59.Panel
        '
        Me.RbPanel59.Panel.Controls.Add(Me.RbZbývá59)
        Me.RbPanel59.Panel.Controls.Add(Me.RbNázev59)
        Me.RbPanel59.Panel.Controls.Add(Me.RbImage59)
        Me.RbPanel59.Panel.Controls.Add(Me.KryptonButton47)
        Me.RbPanel59.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel59.TabIndex = 34
        '
        'RbZbývá59
        '
        Me.RbZbývá59.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá59.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá59.Name = "RbZbývá59"
        Me.RbZbývá59.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá59.TabIndex = 11
        Me.RbZbývá59.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev59
        '
        Me.RbNázev59.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev59.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev59.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev59.Name = "RbNázev59"
        Me.RbNázev59.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev59.TabIndex = 0
        Me.RbNázev59.Values.Text = "Název upomínky delší text"
        '
        'RbImage59
        '
        Me.RbImage59.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage59.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage59.Enabled = False
        Me.RbImage59.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage59.Location = New System.Drawing.Point(0, 0)
        Me.RbImage59.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage59.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage59.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage59.Name = "RbImage59"
        Me.RbImage59.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage59.Size = New System.Drawing.Size(45, 32)
        Me.RbImage59.TabIndex = 5
        Me.RbImage59.Text = "ImageSlider1"
        '
        'KryptonButton47
        '
        Me.KryptonButton47.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton47.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton47.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton47.Name = "KryptonButton47"
        Me.KryptonButton47.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton47.TabIndex = 10
        Me.KryptonButton47.Values.Text = "KryptonButton10"
        Me.KryptonButton47.Visible = False
        '
        'RbPanel60
        '
        Me.RbPanel60.Location = New System.Drawing.Point(5, 2446)
        Me.RbPanel60.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel60.Name = "RbPanel60"
        '
        'RbPanel60.Panel
        '
        Me.RbPanel60.Panel.Controls.Add(Me.RbZbývá60)
        Me.RbPanel60.Panel.Controls.Add(Me.RbNázev60)
        Me.RbPanel60.Panel.Controls.Add(Me.RbImage60)
        Me.RbPanel60.Panel.Controls.Add(Me.KryptonButton46)
        Me.RbPanel60.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel60.TabIndex = 33
        '
        'RbZbývá60
        '
        Me.RbZbývá60.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá60.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá60.Name = "RbZbývá60"
        Me.RbZbývá60.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá60.TabIndex = 11
        Me.RbZbývá60.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev60
        '
        Me.RbNázev60.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev60.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.RbNázev60.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev60.Name = "RbNázev60"
        Me.RbNázev60.Size = New System.Drawing.Size(34, 32)
        Me.RbNázev60.TabIndex = 0
        Me.RbNázev60.Values.Text = "60"
        '
        'RbImage60
        '
        Me.RbImage60.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage60.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage60.Enabled = False
        Me.RbImage60.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.RbImage60.Location = New System.Drawing.Point(0, 0)
        Me.RbImage60.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage60.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.RbImage60.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage60.Name = "RbImage60"
        Me.RbImage60.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage60.Size = New System.Drawing.Size(45, 32)
        Me.RbImage60.TabIndex = 5
        Me.RbImage60.Text = "ImageSlider1"
        '
        'KryptonButton46
        '
        Me.KryptonButton46.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LinkLabel
        Me.KryptonButton46.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton46.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton46.Name = "KryptonButton46"
        Me.KryptonButton46.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton46.TabIndex = 10
        Me.KryptonButton46.Values.Text = "KryptonButton9"
        Me.KryptonButton46.Visible = False
        '
        'panVyrovnání
        '
        Me.panVyrovnání.Location = New System.Drawing.Point(3, 2483)
        Me.panVyrovnání.Name = "panVyrovnání"
        Me.panVyrovnání.Size = New System.Drawing.Size(508, 112)
        Me.panVyrovnání.TabIndex = 32
        '
        'panNačítáníNení
        '
        Me.panNačítáníNení.Location = New System.Drawing.Point(11, 36)
        Me.panNačítáníNení.Name = "panNačítáníNení"
        '
        'panNačítáníNení.Panel
        '
        Me.panNačítáníNení.Panel.Controls.Add(Me.KryptonLabel34)
        Me.panNačítáníNení.Size = New System.Drawing.Size(514, 34)
        Me.panNačítáníNení.TabIndex = 8
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.AutoSize = False
        Me.KryptonLabel34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.KryptonLabel34.Location = New System.Drawing.Point(128, -1)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(256, 36)
        Me.KryptonLabel34.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonLabel34.StateCommon.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonLabel34.TabIndex = 5
        Me.KryptonLabel34.Values.Text = "Načítání upomínek"
        '
        'KryptonHeader7
        '
        Me.KryptonHeader7.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.btnMinulé, Me.btnDnes, Me.btnTýden, Me.btnBudoucí, Me.btnVše})
        Me.KryptonHeader7.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader7.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader7.Name = "KryptonHeader7"
        Me.KryptonHeader7.Size = New System.Drawing.Size(537, 30)
        Me.KryptonHeader7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader7.TabIndex = 0
        Me.KryptonHeader7.Values.Description = ""
        Me.KryptonHeader7.Values.Heading = "Seznam upomínek"
        Me.KryptonHeader7.Values.Image = Nothing
        '
        'btnMinulé
        '
        Me.btnMinulé.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.CheckedNormal
        Me.btnMinulé.Text = "Minulé"
        Me.btnMinulé.UniqueName = "5F8FDC00EB724E6895BED298795146D4"
        '
        'btnDnes
        '
        Me.btnDnes.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.CheckedNormal
        Me.btnDnes.Text = "Dnešní"
        Me.btnDnes.UniqueName = "BFD195381F1E4542F5AAEC4AF5C4D3D5"
        '
        'btnTýden
        '
        Me.btnTýden.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.CheckedNormal
        Me.btnTýden.Text = "Do týdne"
        Me.btnTýden.UniqueName = "523B7BFB0E91440663B6C2FA10EABA39"
        '
        'btnBudoucí
        '
        Me.btnBudoucí.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.CheckedNormal
        Me.btnBudoucí.Text = "Budoucí"
        Me.btnBudoucí.UniqueName = "7D6C760122754BB7C794CEFA3D1F05B7"
        '
        'btnVše
        '
        Me.btnVše.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.UncheckedNormal
        Me.btnVše.Text = "Vše"
        Me.btnVše.UniqueName = "323FEFE83EC24E7B00A0508F602033C5"
        '
        'KryptonGroup11
        '
        Me.KryptonGroup11.Location = New System.Drawing.Point(555, 11)
        Me.KryptonGroup11.Name = "KryptonGroup11"
        '
        'KryptonGroup11.Panel
        '
        Me.KryptonGroup11.Panel.Controls.Add(Me.FlowLayoutPanel2)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonHeader10)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonGroup12)
        Me.KryptonGroup11.Size = New System.Drawing.Size(314, 417)
        Me.KryptonGroup11.TabIndex = 8
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel01)
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel02)
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel03)
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel04)
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel05)
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel06)
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel07)
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel08)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblHbPan01)
        Me.FlowLayoutPanel2.Controls.Add(Me.HbPanel09)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 30)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(312, 385)
        Me.FlowLayoutPanel2.TabIndex = 19
        Me.FlowLayoutPanel2.Visible = False
        '
        'HbPanel01
        '
        Me.HbPanel01.Location = New System.Drawing.Point(5, 5)
        Me.HbPanel01.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.HbPanel01.Name = "HbPanel01"
        '
        'HbPanel01.Panel
        '
        Me.HbPanel01.Panel.Controls.Add(Me.HbZbývá01)
        Me.HbPanel01.Panel.Controls.Add(Me.HbNázev01)
        Me.HbPanel01.Panel.Controls.Add(Me.HbImage01)
        Me.HbPanel01.Size = New System.Drawing.Size(302, 34)
        Me.HbPanel01.TabIndex = 14
        '
        'HbZbývá01
        '
        Me.HbZbývá01.Dock = System.Windows.Forms.DockStyle.Right
        Me.HbZbývá01.Location = New System.Drawing.Point(220, 0)
        Me.HbZbývá01.Name = "HbZbývá01"
        Me.HbZbývá01.Size = New System.Drawing.Size(80, 32)
        Me.HbZbývá01.TabIndex = 11
        Me.HbZbývá01.Values.Text = "Zbývá 15 dní"
        '
        'HbNázev01
        '
        Me.HbNázev01.Dock = System.Windows.Forms.DockStyle.Left
        Me.HbNázev01.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.LabelInputControl
        Me.HbNázev01.Location = New System.Drawing.Point(45, 0)
        Me.HbNázev01.Name = "HbNázev01"
    End Sub

End Class
