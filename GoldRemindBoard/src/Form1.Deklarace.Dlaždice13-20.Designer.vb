Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents RbNázev13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage13 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton30 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel14 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage14 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton29 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel15 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage15 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton28 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel16 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage16 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton22 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel17 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage17 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton17 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel18 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage18 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton16 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel19 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage19 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton15 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RbPanel20 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents RbZbývá20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbNázev20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents RbImage20 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents KryptonButton14 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PbProgress6 As System.Windows.Forms.PictureBox
    Friend WithEvents PbProgress5 As System.Windows.Forms.PictureBox
    Friend WithEvents PbProgress4 As System.Windows.Forms.PictureBox
    Friend WithEvents PbProgress3 As System.Windows.Forms.PictureBox
    Friend WithEvents PbProgress2 As System.Windows.Forms.PictureBox
    Friend WithEvents PbProgress1 As System.Windows.Forms.PictureBox
    Friend WithEvents PbProgress0 As System.Windows.Forms.PictureBox
    Friend WithEvents PbProgressX As System.Windows.Forms.PictureBox

End Class
