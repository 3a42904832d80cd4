' Declares the fields of a Krypton-styled form: Krypton and DevExpress controls grouped into tab
' pages and panels, a background worker, three UI timers, an embedded web browser and a few plain
' state fields. Each control field is declared WithEvents, so any handler that names it in a
' Handles clause is attached when the field is assigned and moved automatically if the field is
' later pointed at another control instance.
Imports System.Timers
Imports System.ComponentModel
Imports System.Globalization, System.Threading
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports Microsoft.WindowsAPICodePack
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The manager component holds the global palette that Krypton controls on the form draw with,
    ''' so changing its settings restyles every Krypton control at once.
    ''' </summary>
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents panStavProgramu As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SlideAktualizace As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so code there must not touch these controls directly.
    ''' ProgressChanged and RunWorkerCompleted are raised on the thread that called RunWorkerAsync,
    ''' which is the UI thread when that call comes from the form.
    ''' </summary>
    Friend WithEvents bgwAktualizace As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' The full type name keeps this apart from System.Timers.Timer, which the imports above also
    ''' bring in. This timer raises Tick through the message loop on the UI thread, so its handler
    ''' may update controls directly but blocks the form while it runs.
    ''' </summary>
    Friend WithEvents timAktualizace As System.Windows.Forms.Timer
    Friend WithEvents timStavProgramu As System.Windows.Forms.Timer
    Friend WithEvents SlideAktivace As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny1 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents btnVyřešit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents SlideAktual_img As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonHeader2 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents timOProgramu As System.Windows.Forms.Timer
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents SlideAktiv_img As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonHeader3 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonGroup3 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonHeader4 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonBorderEdge1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents tbActOverMail As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    ''' <summary>
    ''' The masked box enforces its input mask while the user types. Depending on TextMaskFormat,
    ''' its Text may or may not include the mask's literal characters, which matters when the value
    ''' is compared or stored.
    ''' </summary>
    Friend WithEvents tbActOverKlic As ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
    Friend WithEvents btnUložitKlíč As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnAktOnline As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Navigation in WebBrowser is asynchronous: Navigate returns at once, and the page is ready
    ''' only when DocumentCompleted is raised.
    ''' </summary>
    Friend WithEvents nwebbrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnAktualizovat As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblAktualizovat As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup4 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ImageSlider1 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonHeader5 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroup5 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents ImageSlider3 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonHeader6 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ImageSlider2 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chbGrEff As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    ''' <summary>
    ''' The track bar's Value is an integer clamped to its Minimum to Maximum range, so any mapping
    ''' to a fractional setting has to scale it.
    ''' </summary>
    Friend WithEvents tbPrůhlednost As ComponentFactory.Krypton.Toolkit.KryptonTrackBar
    Friend WithEvents chbOnTop As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chbOnTask As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnVP01 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblVP01 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeader20 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept within Minimum and Maximum, so it must be converted
    ''' before use as an integer pixel coordinate.
    ''' </summary>
    Friend WithEvents LayoutCorY As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LayoutCorX As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents tbEditNázev As ComponentFactory.Krypton.Toolkit.KryptonComboBox

    ''' <summary>
    ''' Holds Nothing until some code assigns it, so readers must handle the unset case.
    ''' </summary>
    Public netverze As String
    ''' <summary>
    ''' A Windows API Code Pack jump list is created for a window, and changes to it reach the
    ''' taskbar only after Refresh is called.
    ''' </summary>
    Public MYjumplist As Microsoft.WindowsAPICodePack.Taskbar.JumpList

    ''' <summary>
    ''' A class-level Dim is Private and starts at 0, so the first reader sees zero unless it has
    ''' been set earlier.
    ''' </summary>
    Dim checkPrint As Integer

End Class
