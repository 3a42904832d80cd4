Imports System.Threading

''' <summary>
''' Společná příprava testů: programová složka je složka testů (odtud běží xunit konzole), data
''' leží v dočasné složce, kterou set.ini určuje v [DataPath] pro uživatele.
''' </summary>
Public Class Pomoc
    Public Shared ReadOnly Program As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
    Public Shared Uživatel As String

    ''' <summary>Nový set.ini a prázdná datová složka; vrátí datovou složku.</summary>
    Public Shared Function Připrav(Optional ByVal setIni As String = "") As String
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("cs-CZ")
        My.User.InitializeWithWindowsUser()
        Uživatel = My.User.Name
        Dim data As String = Path.Combine(Path.GetTempPath(), "grb-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(data)
        File.WriteAllText(Path.Combine(Program, "set.ini"), "[DataPath]" & vbLf & Uživatel & "=" & data & vbLf & setIni)
        Return data
    End Function

    Public Shared Sub Zapiš(ByVal složka As String, ByVal soubor As String, ByVal obsah As String)
        File.WriteAllText(Path.Combine(složka, soubor), obsah)
    End Sub

    ''' <summary>Zpracovává zprávy okna po danou dobu (časovače, Shown).</summary>
    Public Shared Sub Čekej(ByVal ms As Integer)
        Dim konec As Date = Now.AddMilliseconds(ms)
        Do While Now < konec
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Provede akci a zavře okna zpráv (MessageBox), která při ní vyskočí, jako by uživatel stiskl
    ''' první tlačítko; vrátí jejich texty oddělené "|" ("" když žádné nebylo).
    ''' </summary>
    Public Shared Function Zprávy(ByVal akce As Action, Optional ByVal odpověď As DialogResult = DialogResult.OK) As String
        Dim texty As New List(Of String)
        Dim hlídač As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler hlídač.Tick,
            Sub()
                For Each okno As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If okno.GetType().Name = "MessageBoxForm" Then
                        texty.Add(CStr(okno.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(okno)))
                        okno.DialogResult = odpověď
                    End If
                Next
            End Sub
        hlídač.Start()
        Try
            akce()
        Finally
            hlídač.Stop()
        End Try
        Return String.Join("|", texty)
    End Function

    Public Shared Function Datum(ByVal dny As Integer) As String
        Return CStr(Today.AddDays(dny))
    End Function
End Class
