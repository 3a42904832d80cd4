' Stand-in for rtbPrint.RichTextBoxPrintCtrl written for this project, with only the members the
' program calls: the program uses it as a plain RichTextBox (it calls no print member).

Namespace rtbPrint.RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox
    End Class

End Namespace
