Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents RbImage22 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton44 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel23 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage23 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton43 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel24 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage24 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton42 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel25 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage25 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton41 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel26 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage26 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton40 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel27 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage27 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton39 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel28 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage28 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton38 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel29 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage29 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton37 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel30 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage30 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton36 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel31 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev31 As ComponentFactory.Krypton.Toolkit.KryptonLabel

End Class
