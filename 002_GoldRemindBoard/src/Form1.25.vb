Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' Naplní seznam lbSvátky záznamy dataS.ini [SN_v2] no0, no1, … až po první chybějící klíč.
    ''' </summary>
    Sub LoadSvátky()
        lbSvátky.Items.Clear()
        For i As Integer = 0 To 999
            Dim Záznam As String = iniS.ReadString("SN_v2", "no" & i, "EscapeFromThis")
            If Záznam = "EscapeFromThis" Then Exit For
            lbSvátky.Items.Add(Záznam)
        Next
    End Sub
End Class
