Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' Naplní panel detailu pro upomínku v lblDetailNázev: popis, datum vytvoření a plánu, zbývající
    ''' dny, periodu na tlačítku odložení, obrázky priority a průběh. Volá se i s Nothing, Nothing.
    ''' </summary>
    Private Sub lblDetailNázev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDetailNázev.TextChanged
        Dim Upomínka As String = lblDetailNázev.Text
        lblRbPopis.Text = "Popis: " & iniRemind.ReadString(Upomínka, "Description", "")
        Dim Plán As String = iniRemind.ReadString(Upomínka, "Date", "")
        Try
            Plán = CDate(Plán).ToShortDateString
        Catch ex As Exception
        End Try
        lblRbTextA01.Text = "Vytvořeno " & iniRemind.ReadString(Upomínka, "Created", "-?-") & vbCrLf & "Plánováno na " & Plán & vbCrLf & ZbývajícíPočetDnů(Upomínka)
        KryptonButton12.Text = "Odložit o periodu " & iniRemind.ReadInteger(Upomínka, "PeriodM", 0) & "M/" & iniRemind.ReadInteger(Upomínka, "PeriodD", 0) & "D"

        ' Obrázky priority zleva: Žádná, Nízká, Normální, Vysoká, Nejvyšší; zvolená svítí.
        Dim Priorita As String = iniRemind.ReadString(Upomínka, "Priority", "")
        RbPbPriorita1.Image = If(Priorita = "Žádná", My.Resources.pri_zadna, My.Resources.pri_zadna_free)
        RbPbPriorita2.Image = If(Priorita = "Nízká", My.Resources.pri_nizka, My.Resources.pri_nizka_free)
        RbPbPriorita3.Image = If(Priorita = "Normální", My.Resources.pri_normalni, My.Resources.pri_normalni_free)
        RbPbPriorita4.Image = If(Priorita = "Vysoká", My.Resources.pri_vysoka, My.Resources.pri_vysoka_free)
        RbPbPriorita5.Image = If(Priorita = "Nejvyšší", My.Resources.pri_nejvyssi, My.Resources.pri_nejvyssi_free)
        OznačeníProgressu()
    End Sub
End Class
