' Sets up the main window when it loads. It opens the two per-user data files and restores
' position, size, opacity and the three checkbox options from the settings reader `ini`. It then
' checks that the application folder can be written to, and if not, relaunches the executable
' elevated and quits. With graphics effects off, it makes every slide and image animation nearly
' instant. It then puts a placeholder image into each Rb and Hb image control and calls
' LoadCategories, LoadLayout and zápisJumplistu in that order.
Imports System.IO


Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports Microsoft.WindowsAPICodePack.Taskbar

Imports Microsoft

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both files live in the folder stored under the current user's name in the DataPath
        ' section. With no entry, the default is a folder named after the user beside the
        ' executable, for example "<app dir>\<user>\data.ini" and "<app dir>\<user>\dataS.ini".
        iniRemind = New workIni.IniReader(ini.ReadString("DataPath", My.User.Name, My.Application.Info.DirectoryPath & "\" & My.User.Name) & "\data.ini")
        iniS = New workIni.IniReader(ini.ReadString("DataPath", My.User.Name, My.Application.Info.DirectoryPath & "\" & My.User.Name) & "\dataS.ini")

        ' Missing keys default to (150,150).
        Me.Location = New Point(ini.ReadInteger("General", "LocX", 150), ini.ReadInteger("General", "LocY", 150))
        ' Only the top-left corner is checked against the working area of the screen it is on or
        ' nearest to. A window that is partly off screen keeps its place, and one whose corner lies
        ' on no screen moves to (0,0).
        If Not Screen.FromPoint(Me.Location).WorkingArea.Contains(Me.Location) Then
            Me.Location = New Point(0, 0)
        End If
        ' The current size is the default, so missing SizX or SizY keys leave the designer size in
        ' place.
        Me.Size = New Size(ini.ReadInteger("General", "SizX", Me.Size.Width), ini.ReadInteger("General", "SizY", Me.Size.Height))

        ' Opac is stored as a whole percent and VB's "/" divides as floating point, so 75 becomes
        ' 0.75 and the default 100 gives a fully opaque window.
        Me.Opacity = ini.ReadInteger("General", "Opac", 100) / 100

        chbOnTop.Checked = ini.ReadBoolean("General", "OnTop", False)
        ' The handler is called directly because setting Checked raises CheckedChanged only when
        ' the value actually changes. Calling it ensures the stored state is applied even when it
        ' matches the default. Both handlers get Nothing for sender and e, so they must not depend
        ' on those arguments.
        chbOnTop_CheckedChanged(Nothing, Nothing)
        chbOnTask.Checked = ini.ReadBoolean("General", "OnTask", True)
        chbOnTask_CheckedChanged(Nothing, Nothing)
        chbGrEff.Checked = ini.ReadBoolean("General", "GrEff", True)
        ' Captured here and tested after the write check to decide whether animations are cut
        ' short.
        setGraphicsEffects = chbGrEff.Checked


        ' LayoutCorX and LayoutCorY must hold their values before LoadLayout runs further down,
        ' because it reads them for the panel image offset.
        LayoutCorX.Value = ini.ReadLong("Settings", "LayoutX", 0)
        LayoutCorY.Value = ini.ReadLong("Settings", "LayoutY", 0)

        Try
            ' Creating and then deleting a folder named after the current month number, such as
            ' "\3" in March, tests whether the application folder is writable.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath + "\" & Now.Month)
            My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath + "\" & Now.Month, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            ' On failure, the executable is started again through the shell with the "runas" verb,
            ' which needs UseShellExecute set to True. The window is shrunk to zero size first. If
            ' the new process cannot start, or the user refuses the prompt, the error is ignored
            ' and this instance still exits.
            Dim p As New ProcessStartInfo
            p.UseShellExecute = True
            p.WorkingDirectory = Environment.CurrentDirectory
            p.FileName = Application.ExecutablePath
            p.Verb = "runas"
            Me.MinimumSize = New Size(0, 0)
            Me.Size = Me.MinimumSize
            Try
                Process.Start(p)
            Catch oEx As Exception
            End Try

            ' Exit Sub stops the rest of the load from running in an instance that is shutting
            ' down.
            Application.Exit()
            Exit Sub
        End Try

        If setGraphicsEffects = False Then

            ' An AnimationTime of 1 makes each transition effectively immediate, and
            ' timEnabledPriority is set to an interval of 20.
            SlideAktual_img.AnimationTime = 1
            SlideAktiv_img.AnimationTime = 1
            SlideAktualizace.AnimationTime = 1
            SlideAktivace.AnimationTime = 1
            timEnabledPriority.Interval = 20

            'RBPupy
            RbImage01.AnimationTime = 1
            RbImage02.AnimationTime = 1
            RbImage03.AnimationTime = 1
            RbImage04.AnimationTime = 1
            RbImage05.AnimationTime = 1
            RbImage06.AnimationTime = 1
            RbImage07.AnimationTime = 1
            RbImage08.AnimationTime = 1
            RbImage09.AnimationTime = 1
            RbImage10.AnimationTime = 1
            RbImage11.AnimationTime = 1
            RbImage12.AnimationTime = 1
            RbImage13.AnimationTime = 1
            RbImage14.AnimationTime = 1
            RbImage15.AnimationTime = 1
            RbImage16.AnimationTime = 1
            RbImage17.AnimationTime = 1
            RbImage18.AnimationTime = 1
            RbImage19.AnimationTime = 1
            RbImage20.AnimationTime = 1
            RbImage21.AnimationTime = 1
            RbImage22.AnimationTime = 1
            RbImage23.AnimationTime = 1
            RbImage24.AnimationTime = 1
            RbImage25.AnimationTime = 1
            RbImage26.AnimationTime = 1
            RbImage27.AnimationTime = 1
            RbImage28.AnimationTime = 1
            RbImage29.AnimationTime = 1
            RbImage30.AnimationTime = 1
            RbImage31.AnimationTime = 1
            RbImage32.AnimationTime = 1
            RbImage33.AnimationTime = 1
            RbImage34.AnimationTime = 1
            RbImage35.AnimationTime = 1
            RbImage36.AnimationTime = 1
            RbImage37.AnimationTime = 1
            RbImage38.AnimationTime = 1
            RbImage39.AnimationTime = 1
            RbImage40.AnimationTime = 1
            RbImage41.AnimationTime = 1
            RbImage42.AnimationTime = 1
            RbImage43.AnimationTime = 1
            RbImage44.AnimationTime = 1
            RbImage45.AnimationTime = 1
            RbImage46.AnimationTime = 1
            RbImage47.AnimationTime = 1
            RbImage48.AnimationTime = 1
            RbImage49.AnimationTime = 1
            RbImage50.AnimationTime = 1
            RbImage51.AnimationTime = 1
            RbImage52.AnimationTime = 1
            RbImage53.AnimationTime = 1
            RbImage54.AnimationTime = 1
            RbImage55.AnimationTime = 1
            RbImage56.AnimationTime = 1
            RbImage57.AnimationTime = 1
            RbImage58.AnimationTime = 1
            RbImage59.AnimationTime = 1
            RbImage60.AnimationTime = 1

            '--------------------------------------------------------------------------------------------

            'HBPupi
            HbImage01.AnimationTime = 1
            HbImage02.AnimationTime = 1
            HbImage03.AnimationTime = 1
            HbImage04.AnimationTime = 1
            HbImage05.AnimationTime = 1
            HbImage06.AnimationTime = 1
            HbImage07.AnimationTime = 1
            HbImage08.AnimationTime = 1
            HbImage09.AnimationTime = 1

        End If

        ' Height 0 with widths 460 and 256 starts both labels collapsed.
        lblRbPan01.Size = New Size(460, 0)
        lblHbPan01.Size = New Size(256, 0)

        ' Runs before LoadCategories and LoadLayout, so every image control already holds the
        ' placeholder image when they are called.
        ClearSlide() 'zruseni slidu

        LoadCategories()


        LoadLayout()
        zápisJumplistu()

    End Sub


    ''' <summary>
    ''' Loads the layout image named by Settings/Layout from the Layout folder next to the
    ''' executable and uses it as the header background. From it, two 700x350 bitmaps are cut: one
    ''' for the form background and one, offset by LayoutCorX and LayoutCorY, for KryptonPanel2. If
    ''' the file cannot be loaded, all three images are cleared and nothing else happens. The method
    ''' can be called again after the offsets change.
    ''' </summary>
    Public Sub LoadLayout()
        Dim b As Bitmap
        Dim r As Rectangle
        Dim img As Image

        Try
            ' Image.FromFile keeps the file locked for as long as the header image is alive.
            StateCommon.Header.Back.Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Layout", ini.ReadString("Settings", "Layout", "")))

        Catch ex As Exception
            StateCommon.Header.Back.Image = Nothing
            StateCommon.Back.Image = Nothing
            KryptonPanel2.StateCommon.Image = Nothing
            Exit Sub
        End Try
        ' The top-left 700x350 pixels are copied at the same scale. A smaller source leaves the
        ' rest of the bitmap transparent.
        Dim rectSource As New Rectangle(0, 0, 700, 350)
        img = StateCommon.Header.Back.Image
        b = New Bitmap(rectSource.Width, rectSource.Height)
        Using g As Graphics = Graphics.FromImage(b)
            g.DrawImage(img, New Rectangle(0, 0, rectSource.Width, rectSource.Height), rectSource, GraphicsUnit.Pixel)

            StateCommon.Back.Image = b
        End Using

        r = New Rectangle(0, 0, 700, 350)
        img = StateCommon.Header.Back.Image
        b = New Bitmap(r.Width, r.Height)

        Using g As Graphics = Graphics.FromImage(b)
            ' The copy is shifted by (X+8, Y-30). With both offsets 0, it is drawn at (8,-30): the
            ' top 30 source rows fall outside the bitmap, and the left 8 columns stay empty.
            g.DrawImage(img, New Rectangle(LayoutCorX.Value + 8, LayoutCorY.Value - 30, r.Width, r.Height), r, GraphicsUnit.Pixel)
            KryptonPanel2.StateCommon.Image = b

        End Using


    End Sub


    ''' <summary>
    ''' Adds the ImgFree resource to the Images list of each of the 60 Rb and 9 Hb controls. Every
    ''' call adds one more entry to each list, so calling it again adds a further copy.
    ''' </summary>
    Public Sub ClearSlide()


        'RBPupy
        RbImage01.Images.Add(My.Resources.ImgFree)
        RbImage02.Images.Add(My.Resources.ImgFree)
        RbImage03.Images.Add(My.Resources.ImgFree)
        RbImage04.Images.Add(My.Resources.ImgFree)
        RbImage05.Images.Add(My.Resources.ImgFree)
        RbImage06.Images.Add(My.Resources.ImgFree)
        RbImage07.Images.Add(My.Resources.ImgFree)
        RbImage08.Images.Add(My.Resources.ImgFree)
        RbImage09.Images.Add(My.Resources.ImgFree)
        RbImage10.Images.Add(My.Resources.ImgFree)
        RbImage11.Images.Add(My.Resources.ImgFree)
        RbImage12.Images.Add(My.Resources.ImgFree)
        RbImage13.Images.Add(My.Resources.ImgFree)
        RbImage14.Images.Add(My.Resources.ImgFree)
        RbImage15.Images.Add(My.Resources.ImgFree)
        RbImage16.Images.Add(My.Resources.ImgFree)
        RbImage17.Images.Add(My.Resources.ImgFree)
        RbImage18.Images.Add(My.Resources.ImgFree)
        RbImage19.Images.Add(My.Resources.ImgFree)
        RbImage20.Images.Add(My.Resources.ImgFree)
        RbImage21.Images.Add(My.Resources.ImgFree)
        RbImage22.Images.Add(My.Resources.ImgFree)
        RbImage23.Images.Add(My.Resources.ImgFree)
        RbImage24.Images.Add(My.Resources.ImgFree)
        RbImage25.Images.Add(My.Resources.ImgFree)
        RbImage26.Images.Add(My.Resources.ImgFree)
        RbImage27.Images.Add(My.Resources.ImgFree)
        RbImage28.Images.Add(My.Resources.ImgFree)
        RbImage29.Images.Add(My.Resources.ImgFree)
        RbImage30.Images.Add(My.Resources.ImgFree)
        RbImage31.Images.Add(My.Resources.ImgFree)
        RbImage32.Images.Add(My.Resources.ImgFree)
        RbImage33.Images.Add(My.Resources.ImgFree)
        RbImage34.Images.Add(My.Resources.ImgFree)
        RbImage35.Images.Add(My.Resources.ImgFree)
        RbImage36.Images.Add(My.Resources.ImgFree)
        RbImage37.Images.Add(My.Resources.ImgFree)
        RbImage38.Images.Add(My.Resources.ImgFree)
        RbImage39.Images.Add(My.Resources.ImgFree)
        RbImage40.Images.Add(My.Resources.ImgFree)
        RbImage41.Images.Add(My.Resources.ImgFree)
        RbImage42.Images.Add(My.Resources.ImgFree)
        RbImage43.Images.Add(My.Resources.ImgFree)
        RbImage44.Images.Add(My.Resources.ImgFree)
        RbImage45.Images.Add(My.Resources.ImgFree)
        RbImage46.Images.Add(My.Resources.ImgFree)
        RbImage47.Images.Add(My.Resources.ImgFree)
        RbImage48.Images.Add(My.Resources.ImgFree)
        RbImage49.Images.Add(My.Resources.ImgFree)
        RbImage50.Images.Add(My.Resources.ImgFree)
        RbImage51.Images.Add(My.Resources.ImgFree)
        RbImage52.Images.Add(My.Resources.ImgFree)
        RbImage53.Images.Add(My.Resources.ImgFree)
        RbImage54.Images.Add(My.Resources.ImgFree)
        RbImage55.Images.Add(My.Resources.ImgFree)
        RbImage56.Images.Add(My.Resources.ImgFree)
        RbImage57.Images.Add(My.Resources.ImgFree)
        RbImage58.Images.Add(My.Resources.ImgFree)
        RbImage59.Images.Add(My.Resources.ImgFree)
        RbImage60.Images.Add(My.Resources.ImgFree)

        '--------------------------------------------------------------------------------------------

        'HBPupi
        HbImage01.Images.Add(My.Resources.ImgFree)
        HbImage02.Images.Add(My.Resources.ImgFree)
        HbImage03.Images.Add(My.Resources.ImgFree)
        HbImage04.Images.Add(My.Resources.ImgFree)
        HbImage05.Images.Add(My.Resources.ImgFree)
        HbImage06.Images.Add(My.Resources.ImgFree)
        HbImage07.Images.Add(My.Resources.ImgFree)
        HbImage08.Images.Add(My.Resources.ImgFree)
        HbImage09.Images.Add(My.Resources.ImgFree)

    End Sub


    ''' <summary>
    ''' Only hides the status panel.
    ''' </summary>
    Private Sub ButtonSpecAny1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpecAny1.Click
        panStavProgramu.Visible = False
    End Sub

    Private Sub btnVyřešit_Click(sender As System.Object, e As System.EventArgs) Handles btnVyřešit.Click
        panStavProgramu.Visible = False
        ' Also switches the tab control to the page at zero-based index 5, the sixth page.
        XtraTabControl1.SelectedTabPageIndex = 5
    End Sub

End Class
