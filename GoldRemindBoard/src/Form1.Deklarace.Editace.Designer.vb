Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents panVyrovnání As System.Windows.Forms.Panel
    Friend WithEvents KryptonButton18 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents tempdatecontrol As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents KryptonButton19 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton20 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents numPerMon As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents numPerDen As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblEditLast As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tbEditPlán As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents tbEditPopis As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents tbEditPriorita As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tbeditvytvořeno As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnUložit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblDošloKeZměně As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnZachovat As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnNahradit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnZrušit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroup7 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonHeader8 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonLinkLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonBorderEdge2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonGroup8 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonHeader9 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panToday1 As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup10 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonGroup9 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents btnMinulé As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents btnDnes As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents btnTýden As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents btnBudoucí As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents btnVše As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents panNačítáníNení As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel34 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    Friend WithEvents RbPanel21 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage21 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton21 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel22 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev22 As ComponentFactory.Krypton.Toolkit.KryptonLabel

End Class
