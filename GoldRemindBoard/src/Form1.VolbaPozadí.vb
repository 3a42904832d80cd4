Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Volba pozadí"

    ''' <summary>Stáhne obrázek z adresy v tbUrlLayout do složky Layout a přidá ho do seznamu stylů.</summary>
    Private Sub btnVP00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVP00.Click
        Try
            Dim Soubor As String = IO.Path.GetFileName(New Uri(tbUrlLayout.Text).LocalPath)
            My.Computer.Network.DownloadFile(tbUrlLayout.Text, My.Application.Info.DirectoryPath & "\Layout\" & Soubor, "", "", False, 99999, True)
            If Not cbLayouts.Items.Contains(Soubor) Then cbLayouts.Items.Add(Soubor)
            cbLayouts.Text = Soubor
        Catch ex As Exception
            KryptonMessageBox.Show("Styl se nepodařilo stáhnout: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>Uloží zvolený styl s posunem a použije ho; "-Žádný styl-" žádný obrázek nemá, pozadí se tedy vymaže.</summary>
    Private Sub btnVP01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVP01.Click
        ini.Write("Settings", "Layout", cbLayouts.Text)
        ini.Write("Settings", "LayoutX", LayoutCorX.Value)
        ini.Write("Settings", "LayoutY", LayoutCorY.Value)
        LoadLayout()
    End Sub

    Private Sub btnVP02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVP02.Click
        Try
            Process.Start("http://remindboard.example/layout/")
        Catch ex As Exception
            KryptonMessageBox.Show("Nelze otevřít webovou stránku: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
