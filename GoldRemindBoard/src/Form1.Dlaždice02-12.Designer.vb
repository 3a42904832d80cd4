Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RbPbPriorita3.Location = New System.Drawing.Point(78, 0)
        Me.RbPbPriorita3.Name = "RbPbPriorita3"
        Me.RbPbPriorita3.Size = New System.Drawing.Size(39, 22)
        Me.RbPbPriorita3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RbPbPriorita3.TabIndex = 34
        Me.RbPbPriorita3.TabStop = False
        '
        'RbPbPriorita2
        '
        Me.RbPbPriorita2.BackColor = System.Drawing.Color.White
        Me.RbPbPriorita2.Location = New System.Drawing.Point(39, 0)
        Me.RbPbPriorita2.Name = "RbPbPriorita2"
        Me.RbPbPriorita2.Size = New System.Drawing.Size(39, 22)
        Me.RbPbPriorita2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RbPbPriorita2.TabIndex = 33
        Me.RbPbPriorita2.TabStop = False
        '
        'KryptonButton19
        '
        Me.KryptonButton19.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton19.Location = New System.Drawing.Point(364, 84)
        Me.KryptonButton19.Name = "KryptonButton19"
        Me.KryptonButton19.Size = New System.Drawing.Size(87, 25)
        Me.KryptonButton19.TabIndex = 46
        Me.KryptonButton19.TabStop = False
        Me.KryptonButton19.Values.Text = "Smazat"
        '
        'tempdatecontrol
        '
        Me.tempdatecontrol.CalendarTodayDate = New Date(0L)
        Me.tempdatecontrol.CalendarTodayText = "Dnes:"
        Me.tempdatecontrol.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tempdatecontrol.Location = New System.Drawing.Point(11, 71)
        Me.tempdatecontrol.Name = "tempdatecontrol"
        Me.tempdatecontrol.Size = New System.Drawing.Size(55, 21)
        Me.tempdatecontrol.TabIndex = 22
        Me.tempdatecontrol.TabStop = False
        Me.tempdatecontrol.Visible = False
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(198, 29)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel23.TabIndex = 10
        Me.KryptonLabel23.Values.Text = "Priorita:"
        '
        'KryptonButton18
        '
        Me.KryptonButton18.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton18.Location = New System.Drawing.Point(3, 84)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.Size = New System.Drawing.Size(87, 25)
        Me.KryptonButton18.TabIndex = 45
        Me.KryptonButton18.TabStop = False
        Me.KryptonButton18.Values.Text = "Odložit"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(198, 58)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel20.TabIndex = 16
        Me.KryptonLabel20.Values.Text = "Průběh:"
        '
        'lblDetailNázev
        '
        Me.lblDetailNázev.Location = New System.Drawing.Point(336, 4)
        Me.lblDetailNázev.Name = "lblDetailNázev"
        Me.lblDetailNázev.Size = New System.Drawing.Size(44, 20)
        Me.lblDetailNázev.TabIndex = 0
        Me.lblDetailNázev.Values.Text = "Název"
        Me.lblDetailNázev.Visible = False
        '
        'KryptonButton12
        '
        Me.KryptonButton12.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonButton12.Location = New System.Drawing.Point(96, 84)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(169, 25)
        Me.KryptonButton12.TabIndex = 15
        Me.KryptonButton12.TabStop = False
        Me.KryptonButton12.Values.Text = "Odložit o periodu 17M/14D"
        '
        'KryptonButton11
        '
        Me.KryptonButton11.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton11.Location = New System.Drawing.Point(433, 0)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton11.TabIndex = 14
        Me.KryptonButton11.TabStop = False
        Me.KryptonButton11.Values.Image = CType(resources.GetObject("KryptonButton11.Values.Image"), System.Drawing.Image)
        Me.KryptonButton11.Values.Text = ""
        '
        'lblRbPopis
        '
        Me.lblRbPopis.AutoSize = False
        Me.lblRbPopis.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblRbPopis.Location = New System.Drawing.Point(3, 4)
        Me.lblRbPopis.Name = "lblRbPopis"
        Me.lblRbPopis.Size = New System.Drawing.Size(420, 21)
        Me.lblRbPopis.TabIndex = 13
        Me.lblRbPopis.Values.Text = "Popis: 1234 6789 1234 6789 1234 6789 1234 6789 1234 6789 1234 6789 "
        '
        'lblRbTextA01
        '
        Me.lblRbTextA01.Location = New System.Drawing.Point(3, 27)
        Me.lblRbTextA01.Name = "lblRbTextA01"
        Me.lblRbTextA01.Size = New System.Drawing.Size(139, 52)
        Me.lblRbTextA01.TabIndex = 8
        Me.lblRbTextA01.Values.Text = "Vytvořeno 15.1.2011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Plánováno na 7.10.2012" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zbývá 14 dní"
        '
        'RbPanel02
        '
        Me.RbPanel02.Location = New System.Drawing.Point(5, 184)
        Me.RbPanel02.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel02.Name = "RbPanel02"
        '
        'RbPanel02.Panel
        '
        Me.RbPanel02.Panel.Controls.Add(Me.RbZbývá02)
        Me.RbPanel02.Panel.Controls.Add(Me.RbNázev02)
        Me.RbPanel02.Panel.Controls.Add(Me.RbImage02)
        Me.RbPanel02.Panel.Controls.Add(Me.RbButton02)
        Me.RbPanel02.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel02.TabIndex = 13
        '
        'RbZbývá02
        '
        Me.RbZbývá02.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá02.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá02.Name = "RbZbývá02"
        Me.RbZbývá02.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá02.TabIndex = 11
        Me.RbZbývá02.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev02
        '
        Me.RbNázev02.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev02.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev02.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev02.Name = "RbNázev02"
        Me.RbNázev02.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev02.TabIndex = 0
        Me.RbNázev02.Values.Text = "Název upomínky delší text"
        '
        'RbImage02
        '
        Me.RbImage02.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage02.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage02.Enabled = False
        Me.RbImage02.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage02.Location = New System.Drawing.Point(0, 0)
        Me.RbImage02.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage02.Name = "RbImage02"
        Me.RbImage02.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage02.Size = New System.Drawing.Size(45, 32)
        Me.RbImage02.TabIndex = 5
        Me.RbImage02.Text = "ImageSlider1"
        '
        'RbButton02
        '
        Me.RbButton02.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.RbButton02.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbButton02.Location = New System.Drawing.Point(469, 0)
        Me.RbButton02.Name = "RbButton02"
        Me.RbButton02.Size = New System.Drawing.Size(35, 32)
        Me.RbButton02.TabIndex = 10
        Me.RbButton02.Values.Text = "KryptonButton9"
        Me.RbButton02.Visible = False
        '
        'RbPanel03
        '
        Me.RbPanel03.Location = New System.Drawing.Point(5, 223)
        Me.RbPanel03.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel03.Name = "RbPanel03"
        '
        'RbPanel03.Panel
        '
        Me.RbPanel03.Panel.Controls.Add(Me.RbZbývá03)
        Me.RbPanel03.Panel.Controls.Add(Me.RbNázev03)
        Me.RbPanel03.Panel.Controls.Add(Me.RbImage03)
        Me.RbPanel03.Panel.Controls.Add(Me.RbButton03)
        Me.RbPanel03.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel03.TabIndex = 14
        '
        'RbZbývá03
        '
        Me.RbZbývá03.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá03.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá03.Name = "RbZbývá03"
        Me.RbZbývá03.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá03.TabIndex = 11
        Me.RbZbývá03.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev03
        '
        Me.RbNázev03.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev03.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev03.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev03.Name = "RbNázev03"
        Me.RbNázev03.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev03.TabIndex = 0
        Me.RbNázev03.Values.Text = "Název upomínky delší text"
        '
        'RbImage03
        '
        Me.RbImage03.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage03.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage03.Enabled = False
        Me.RbImage03.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage03.Location = New System.Drawing.Point(0, 0)
        Me.RbImage03.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage03.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage03.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage03.Name = "RbImage03"
        Me.RbImage03.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage03.Size = New System.Drawing.Size(45, 32)
        Me.RbImage03.TabIndex = 5
        Me.RbImage03.Text = "ImageSlider1"
        '
        'RbButton03
        '
        Me.RbButton03.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.RbButton03.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbButton03.Location = New System.Drawing.Point(469, 0)
        Me.RbButton03.Name = "RbButton03"
        Me.RbButton03.Size = New System.Drawing.Size(35, 32)
        Me.RbButton03.TabIndex = 10
        Me.RbButton03.Values.Text = "KryptonButton10"
        Me.RbButton03.Visible = False
        '
        'RbPanel04
        '
        Me.RbPanel04.Location = New System.Drawing.Point(5, 262)
        Me.RbPanel04.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel04.Name = "RbPanel04"
        '
        'RbPanel04.Panel
        '
        Me.RbPanel04.Panel.Controls.Add(Me.RbZbývá04)
        Me.RbPanel04.Panel.Controls.Add(Me.RbNázev04)
        Me.RbPanel04.Panel.Controls.Add(Me.RbImage04)
        Me.RbPanel04.Panel.Controls.Add(Me.RbButton04)
        Me.RbPanel04.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel04.TabIndex = 15
        '
        'RbZbývá04
        '
        Me.RbZbývá04.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá04.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá04.Name = "RbZbývá04"
        Me.RbZbývá04.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá04.TabIndex = 11
        Me.RbZbývá04.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev04
        '
        Me.RbNázev04.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev04.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev04.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev04.Name = "RbNázev04"
        Me.RbNázev04.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev04.TabIndex = 0
        Me.RbNázev04.Values.Text = "Název upomínky delší text"
        '
        'RbImage04
        '
        Me.RbImage04.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage04.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage04.Enabled = False
        Me.RbImage04.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage04.Location = New System.Drawing.Point(0, 0)
        Me.RbImage04.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage04.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage04.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage04.Name = "RbImage04"
        Me.RbImage04.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage04.Size = New System.Drawing.Size(45, 32)
        Me.RbImage04.TabIndex = 5
        Me.RbImage04.Text = "ImageSlider1"
        '
        'RbButton04
        '
        Me.RbButton04.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.RbButton04.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbButton04.Location = New System.Drawing.Point(469, 0)
        Me.RbButton04.Name = "RbButton04"
        Me.RbButton04.Size = New System.Drawing.Size(35, 32)
        Me.RbButton04.TabIndex = 10
        Me.RbButton04.Values.Text = "KryptonButton11"
        Me.RbButton04.Visible = False
        '
        'RbPanel05
        '
        Me.RbPanel05.Location = New System.Drawing.Point(5, 301)
        Me.RbPanel05.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel05.Name = "RbPanel05"
        '
        'RbPanel05.Panel
        '
        Me.RbPanel05.Panel.Controls.Add(Me.RbZbývá05)
        Me.RbPanel05.Panel.Controls.Add(Me.RbNázev05)
        Me.RbPanel05.Panel.Controls.Add(Me.RbImage05)
        Me.RbPanel05.Panel.Controls.Add(Me.RbButton05)
        Me.RbPanel05.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel05.TabIndex = 16
        '
        'RbZbývá05
        '
        Me.RbZbývá05.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá05.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá05.Name = "RbZbývá05"
        Me.RbZbývá05.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá05.TabIndex = 11
        Me.RbZbývá05.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev05
        '
        Me.RbNázev05.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev05.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev05.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev05.Name = "RbNázev05"
        Me.RbNázev05.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev05.TabIndex = 0
        Me.RbNázev05.Values.Text = "Název upomínky delší text"
        '
        'RbImage05
        '
        Me.RbImage05.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage05.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage05.Enabled = False
        Me.RbImage05.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage05.Location = New System.Drawing.Point(0, 0)
        Me.RbImage05.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage05.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage05.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage05.Name = "RbImage05"
        Me.RbImage05.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage05.Size = New System.Drawing.Size(45, 32)
        Me.RbImage05.TabIndex = 5
        Me.RbImage05.Text = "ImageSlider1"
        '
        'RbButton05
        '
        Me.RbButton05.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.RbButton05.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbButton05.Location = New System.Drawing.Point(469, 0)
        Me.RbButton05.Name = "RbButton05"
        Me.RbButton05.Size = New System.Drawing.Size(35, 32)
        Me.RbButton05.TabIndex = 10
        Me.RbButton05.Values.Text = "KryptonButton12"
        Me.RbButton05.Visible = False
        '
        'RbPanel06
        '
        Me.RbPanel06.Location = New System.Drawing.Point(5, 340)
        Me.RbPanel06.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel06.Name = "RbPanel06"
        '
        'RbPanel06.Panel
        '
        Me.RbPanel06.Panel.Controls.Add(Me.RbZbývá06)
        Me.RbPanel06.Panel.Controls.Add(Me.RbNázev06)
        Me.RbPanel06.Panel.Controls.Add(Me.RbImage06)
        Me.RbPanel06.Panel.Controls.Add(Me.KryptonButton4)
        Me.RbPanel06.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel06.TabIndex = 17
        '
        'RbZbývá06
        '
        Me.RbZbývá06.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá06.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá06.Name = "RbZbývá06"
        Me.RbZbývá06.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá06.TabIndex = 11
        Me.RbZbývá06.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev06
        '
        Me.RbNázev06.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev06.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev06.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev06.Name = "RbNázev06"
        Me.RbNázev06.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev06.TabIndex = 0
        Me.RbNázev06.Values.Text = "Název upomínky delší text"
        '
        'RbImage06
        '
        Me.RbImage06.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage06.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage06.Enabled = False
        Me.RbImage06.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage06.Location = New System.Drawing.Point(0, 0)
        Me.RbImage06.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage06.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage06.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage06.Name = "RbImage06"
        Me.RbImage06.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage06.Size = New System.Drawing.Size(45, 32)
        Me.RbImage06.TabIndex = 5
        Me.RbImage06.Text = "ImageSlider1"
        '
        'KryptonButton4
        '
        Me.KryptonButton4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton4.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton4.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton4.TabIndex = 10
        Me.KryptonButton4.Values.Text = "KryptonButton12"
        Me.KryptonButton4.Visible = False
        '
        'RbPanel07
        '
        Me.RbPanel07.Location = New System.Drawing.Point(5, 379)
        Me.RbPanel07.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel07.Name = "RbPanel07"
        '
        'RbPanel07.Panel
        '
        Me.RbPanel07.Panel.Controls.Add(Me.RbZbývá07)
        Me.RbPanel07.Panel.Controls.Add(Me.RbNázev07)
        Me.RbPanel07.Panel.Controls.Add(Me.RbImage07)
        Me.RbPanel07.Panel.Controls.Add(Me.KryptonButton5)
        Me.RbPanel07.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel07.TabIndex = 18
        '
        'RbZbývá07
        '
        Me.RbZbývá07.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá07.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá07.Name = "RbZbývá07"
        Me.RbZbývá07.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá07.TabIndex = 11
        Me.RbZbývá07.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev07
        '
        Me.RbNázev07.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev07.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev07.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev07.Name = "RbNázev07"
        Me.RbNázev07.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev07.TabIndex = 0
        Me.RbNázev07.Values.Text = "Název upomínky delší text"
        '
        'RbImage07
        '
        Me.RbImage07.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage07.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage07.Enabled = False
        Me.RbImage07.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage07.Location = New System.Drawing.Point(0, 0)
        Me.RbImage07.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage07.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage07.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage07.Name = "RbImage07"
        Me.RbImage07.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage07.Size = New System.Drawing.Size(45, 32)
        Me.RbImage07.TabIndex = 5
        Me.RbImage07.Text = "ImageSlider1"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton5.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton5.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton5.TabIndex = 10
        Me.KryptonButton5.Values.Text = "KryptonButton12"
        Me.KryptonButton5.Visible = False
        '
        'RbPanel08
        '
        Me.RbPanel08.Location = New System.Drawing.Point(5, 418)
        Me.RbPanel08.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel08.Name = "RbPanel08"
        '
        'RbPanel08.Panel
        '
        Me.RbPanel08.Panel.Controls.Add(Me.RbZbývá08)
        Me.RbPanel08.Panel.Controls.Add(Me.RbNázev08)
        Me.RbPanel08.Panel.Controls.Add(Me.RbImage08)
        Me.RbPanel08.Panel.Controls.Add(Me.KryptonButton7)
        Me.RbPanel08.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel08.TabIndex = 19
        '
        'RbZbývá08
        '
        Me.RbZbývá08.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá08.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá08.Name = "RbZbývá08"
        Me.RbZbývá08.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá08.TabIndex = 11
        Me.RbZbývá08.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev08
        '
        Me.RbNázev08.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev08.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev08.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev08.Name = "RbNázev08"
        Me.RbNázev08.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev08.TabIndex = 0
        Me.RbNázev08.Values.Text = "Název upomínky delší text"
        '
        'RbImage08
        '
        Me.RbImage08.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage08.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage08.Enabled = False
        Me.RbImage08.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage08.Location = New System.Drawing.Point(0, 0)
        Me.RbImage08.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage08.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage08.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage08.Name = "RbImage08"
        Me.RbImage08.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage08.Size = New System.Drawing.Size(45, 32)
        Me.RbImage08.TabIndex = 5
        Me.RbImage08.Text = "ImageSlider1"
        '
        'KryptonButton7
        '
        Me.KryptonButton7.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton7.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton7.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton7.TabIndex = 10
        Me.KryptonButton7.Values.Text = "KryptonButton12"
        Me.KryptonButton7.Visible = False
        '
        'RbPanel09
        '
        Me.RbPanel09.Location = New System.Drawing.Point(5, 457)
        Me.RbPanel09.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel09.Name = "RbPanel09"
        '
        'RbPanel09.Panel
        '
        Me.RbPanel09.Panel.Controls.Add(Me.RbZbývá09)
        Me.RbPanel09.Panel.Controls.Add(Me.RbNázev09)
        Me.RbPanel09.Panel.Controls.Add(Me.RbImage09)
        Me.RbPanel09.Panel.Controls.Add(Me.KryptonButton8)
        Me.RbPanel09.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel09.TabIndex = 20
        '
        'RbZbývá09
        '
        Me.RbZbývá09.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá09.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá09.Name = "RbZbývá09"
        Me.RbZbývá09.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá09.TabIndex = 11
        Me.RbZbývá09.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev09
        '
        Me.RbNázev09.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev09.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev09.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev09.Name = "RbNázev09"
        Me.RbNázev09.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev09.TabIndex = 0
        Me.RbNázev09.Values.Text = "Název upomínky delší text"
        '
        'RbImage09
        '
        Me.RbImage09.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage09.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage09.Enabled = False
        Me.RbImage09.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage09.Location = New System.Drawing.Point(0, 0)
        Me.RbImage09.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage09.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage09.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage09.Name = "RbImage09"
        Me.RbImage09.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage09.Size = New System.Drawing.Size(45, 32)
        Me.RbImage09.TabIndex = 5
        Me.RbImage09.Text = "ImageSlider1"
        '
        'KryptonButton8
        '
        Me.KryptonButton8.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton8.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton8.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton8.TabIndex = 10
        Me.KryptonButton8.Values.Text = "KryptonButton12"
        Me.KryptonButton8.Visible = False
        '
        'RbPanel10
        '
        Me.RbPanel10.Location = New System.Drawing.Point(5, 496)
        Me.RbPanel10.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel10.Name = "RbPanel10"
        '
        'RbPanel10.Panel
        '
        Me.RbPanel10.Panel.Controls.Add(Me.RbZbývá10)
        Me.RbPanel10.Panel.Controls.Add(Me.RbNázev10)
        Me.RbPanel10.Panel.Controls.Add(Me.RbImage10)
        Me.RbPanel10.Panel.Controls.Add(Me.KryptonButton10)
        Me.RbPanel10.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel10.TabIndex = 22
        '
        'RbZbývá10
        '
        Me.RbZbývá10.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá10.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá10.Name = "RbZbývá10"
        Me.RbZbývá10.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá10.TabIndex = 11
        Me.RbZbývá10.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev10
        '
        Me.RbNázev10.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev10.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev10.Name = "RbNázev10"
        Me.RbNázev10.Size = New System.Drawing.Size(34, 32)
        Me.RbNázev10.TabIndex = 0
        Me.RbNázev10.Values.Text = "10"
        '
        'RbImage10
        '
        Me.RbImage10.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage10.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage10.Enabled = False
        Me.RbImage10.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage10.Location = New System.Drawing.Point(0, 0)
        Me.RbImage10.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage10.Name = "RbImage10"
        Me.RbImage10.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage10.Size = New System.Drawing.Size(45, 32)
        Me.RbImage10.TabIndex = 5
        Me.RbImage10.Text = "ImageSlider1"
        '
        'KryptonButton10
        '
        Me.KryptonButton10.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton10.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton10.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton10.TabIndex = 10
        Me.KryptonButton10.Values.Text = "KryptonButton12"
        Me.KryptonButton10.Visible = False
        '
        'RbPanel11
        '
        Me.RbPanel11.Location = New System.Drawing.Point(5, 535)
        Me.RbPanel11.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel11.Name = "RbPanel11"
        '
        'RbPanel11.Panel
        '
        Me.RbPanel11.Panel.Controls.Add(Me.RbZbývá11)
        Me.RbPanel11.Panel.Controls.Add(Me.RbNázev11)
        Me.RbPanel11.Panel.Controls.Add(Me.RbImage11)
        Me.RbPanel11.Panel.Controls.Add(Me.KryptonButton9)
        Me.RbPanel11.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel11.TabIndex = 21
        '
        'RbZbývá11
        '
        Me.RbZbývá11.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá11.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá11.Name = "RbZbývá11"
        Me.RbZbývá11.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá11.TabIndex = 11
        Me.RbZbývá11.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev11
        '
        Me.RbNázev11.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev11.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev11.Name = "RbNázev11"
        Me.RbNázev11.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev11.TabIndex = 0
        Me.RbNázev11.Values.Text = "Název upomínky delší text"
        '
        'RbImage11
        '
        Me.RbImage11.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage11.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage11.Enabled = False
        Me.RbImage11.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage11.Location = New System.Drawing.Point(0, 0)
        Me.RbImage11.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage11.Name = "RbImage11"
        Me.RbImage11.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage11.Size = New System.Drawing.Size(45, 32)
        Me.RbImage11.TabIndex = 5
        Me.RbImage11.Text = "ImageSlider1"
        '
        'KryptonButton9
        '
        Me.KryptonButton9.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton9.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton9.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton9.TabIndex = 10
        Me.KryptonButton9.Values.Text = "KryptonButton12"
        Me.KryptonButton9.Visible = False
        '
        'RbPanel12
        '
        Me.RbPanel12.Location = New System.Drawing.Point(5, 574)
        Me.RbPanel12.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel12.Name = "RbPanel12"
        '
        'RbPanel12.Panel
        '
        Me.RbPanel12.Panel.Controls.Add(Me.RbZbývá12)
        Me.RbPanel12.Panel.Controls.Add(Me.RbNázev12)
        Me.RbPanel12.Panel.Controls.Add(Me.RbImage12)
        Me.RbPanel12.Panel.Controls.Add(Me.KryptonButton13)
        Me.RbPanel12.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel12.TabIndex = 23
        '
        'RbZbývá12
        '
        Me.RbZbývá12.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá12.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá12.Name = "RbZbývá12"
        Me.RbZbývá12.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá12.TabIndex = 11
        Me.RbZbývá12.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev12
        '
        Me.RbNázev12.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev12.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev12.Name = "RbNázev12"
        Me.RbNázev12.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev12.TabIndex = 0
        Me.RbNázev12.Values.Text = "Název upomínky delší text"
        '
        'RbImage12
        '
        Me.RbImage12.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage12.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage12.Enabled = False
        Me.RbImage12.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage12.Location = New System.Drawing.Point(0, 0)
        Me.RbImage12.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage12.Name = "RbImage12"
        Me.RbImage12.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage12.Size = New System.Drawing.Size(45, 32)
        Me.RbImage12.TabIndex = 5
    End Sub

End Class
