' Shows a small board in the bottom-right corner of the screen with the due, unfinished reminders
' and the next three name days or birthdays, all read from per-user INI files. Form1_Load finds
' the data folder through set.ini, checks that data.ini can be written, applies the opacity and
' on-top settings, and shrinks the form to 1×1 pixels. Timer1_Tick is what sizes and places the
' board. Each tick calls ReminderBoardCreator to fill the hidden list templistbox1 with due
' section names and copies up to five of them into headers coloured by priority. It then calls
' LoadSvátky for the three anniversary headers and sizes the window to fit. Snooze items hide the
' form and re-arm Timer1 with a delay, while the per-reminder menu items edit data.ini and re-arm
' it at 500 ms so the board rebuilds from the changed file.
Imports Gold_RemindBoard_2_GG.workIni

Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
#Region "Proměnné"
    ''' <summary>
    ''' Shared scratch date: Form1_Load sets it to today and LoadSvátky overwrites it for the second
    ''' and third anniversary; the postpone handlers declare a local of the same name, which hides
    ''' this field inside them.
    ''' </summary>
    Dim tempdate As Date
    ''' <summary>
    ''' Set in Form1_Load from data.ini in the per-user folder beside the program, not from the
    ''' DataPath folder that iniRemind is later switched to.
    ''' </summary>
    Dim změnaDat As Date
    ''' <summary>
    ''' Reminder store: each section is one reminder named by the section, with Date, Priority,
    ''' Progress, PeriodD and PeriodM keys. Form1_Load replaces this instance with one under the
    ''' configured DataPath.
    ''' </summary>
    Dim iniRemind As New workIni.IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini")
    ''' <summary>
    ''' Settings for all users: a DataPath entry per user name, plus GeneralGG keys for opacity,
    ''' on-top, the UAC launcher choice and the saved window position and width.
    ''' </summary>
    Public ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    ''' <summary>
    ''' Anniversary list, read by LoadSvátky from section SN_v2; Form1_Load also moves this reader
    ''' to the DataPath folder.
    ''' </summary>
    Dim iniS As New workIni.IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\dataS.ini")

#End Region
    ''' <summary>
    ''' Rebuilds and shows the board. Disabling the timer first makes every snooze fire only once: a
    ''' handler sets Interval and re-enables the timer, and the board reappears a single time.
    ''' NotifyIcon1_MouseDoubleClick also calls this method directly to show the board at once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        ' The form starts tiny so it is not seen at its old size while the headers are refilled;
        ' the final size is set at the end of this method.
        Me.Size = New Size(1, 1)
        Me.Show()
        ' Leaves in templistbox1 the names of reminders dated today or earlier that are not at
        ' 100% progress, oldest first; only the first five get a header.
        ReminderBoardCreator()
        If templistbox1.Items.Count > 0 Then
            ' Items(0) is the oldest due reminder, and the header text doubles as the data.ini
            ' section name that the context menus act on.
            KryptonHeader1.Text = templistbox1.Items(0)
            Try
                ' The reminder's Priority key picks the background colour. A missing or unknown
                ' priority falls to the grey Case Else, and an exception leaves the colour from
                ' the previous tick.
                Select Case iniRemind.ReadString(KryptonHeader1.Values.Heading, "Priority", "")
                    Case "Nízká"
                        KryptonHeader1.StateCommon.Back.Color1 = Color.FromArgb(192, 192, 255)
                    Case "Normální"
                        KryptonHeader1.StateCommon.Back.Color1 = Color.FromArgb(213, 192, 255)
                    Case "Vysoká"
                        KryptonHeader1.StateCommon.Back.Color1 = Color.FromArgb(223, 192, 255)
                    Case "Nejvyšší"
                        KryptonHeader1.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 254)
                    Case Is = "Žádná"
                        KryptonHeader1.StateCommon.Back.Color1 = Color.FromArgb(192, 211, 255)
                    Case Else
                        KryptonHeader1.StateCommon.Back.Color1 = Color.FromArgb(237, 237, 237)
                End Select
            Catch ex As Exception
            End Try
            KryptonHeader1.Visible = True
        Else
            KryptonHeader1.Text = ""
            KryptonHeader1.Visible = False
        End If

        ' Headers 2 to 5 repeat the same pattern for list positions 1 to 4; an unused header is
        ' cleared and hidden so that the size check below treats it as absent.
        If templistbox1.Items.Count > 1 Then
            KryptonHeader2.Text = templistbox1.Items(1)

            Try
                Select Case iniRemind.ReadString(KryptonHeader2.Values.Heading, "Priority", "")
                    Case "Nízká"
                        KryptonHeader2.StateCommon.Back.Color1 = Color.FromArgb(192, 192, 255)
                    Case "Normální"
                        KryptonHeader2.StateCommon.Back.Color1 = Color.FromArgb(213, 192, 255)
                    Case "Vysoká"
                        KryptonHeader2.StateCommon.Back.Color1 = Color.FromArgb(223, 192, 255)
                    Case "Nejvyšší"
                        KryptonHeader2.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 254)
                    Case Is = "Žádná"
                        KryptonHeader2.StateCommon.Back.Color1 = Color.FromArgb(192, 211, 255)
                    Case Else
                        KryptonHeader2.StateCommon.Back.Color1 = Color.FromArgb(237, 237, 237)
                End Select
            Catch ex As Exception
            End Try
            KryptonHeader2.Visible = True
        Else
            KryptonHeader2.Text = ""
            KryptonHeader2.Visible = False
        End If
        If templistbox1.Items.Count > 2 Then
            KryptonHeader3.Text = templistbox1.Items(2)
            Try
                Select Case iniRemind.ReadString(KryptonHeader3.Values.Heading, "Priority", "")
                    Case "Nízká"
                        KryptonHeader3.StateCommon.Back.Color1 = Color.FromArgb(192, 192, 255)
                    Case "Normální"
                        KryptonHeader3.StateCommon.Back.Color1 = Color.FromArgb(213, 192, 255)
                    Case "Vysoká"
                        KryptonHeader3.StateCommon.Back.Color1 = Color.FromArgb(223, 192, 255)
                    Case "Nejvyšší"
                        KryptonHeader3.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 254)
                    Case Is = "Žádná"
                        KryptonHeader3.StateCommon.Back.Color1 = Color.FromArgb(192, 211, 255)
                    Case Else
                        KryptonHeader3.StateCommon.Back.Color1 = Color.FromArgb(237, 237, 237)
                End Select
            Catch ex As Exception
            End Try
            KryptonHeader3.Visible = True
        Else
            KryptonHeader3.Text = ""
            KryptonHeader3.Visible = False
        End If
        If templistbox1.Items.Count > 3 Then
            KryptonHeader4.Text = templistbox1.Items(3)
            Try
                Select Case iniRemind.ReadString(KryptonHeader4.Values.Heading, "Priority", "")
                    Case "Nízká"
                        KryptonHeader4.StateCommon.Back.Color1 = Color.FromArgb(192, 192, 255)
                    Case "Normální"
                        KryptonHeader4.StateCommon.Back.Color1 = Color.FromArgb(213, 192, 255)
                    Case "Vysoká"
                        KryptonHeader4.StateCommon.Back.Color1 = Color.FromArgb(223, 192, 255)
                    Case "Nejvyšší"
                        KryptonHeader4.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 254)
                    Case Is = "Žádná"
                        KryptonHeader4.StateCommon.Back.Color1 = Color.FromArgb(192, 211, 255)
                    Case Else
                        KryptonHeader4.StateCommon.Back.Color1 = Color.FromArgb(237, 237, 237)
                End Select
            Catch ex As Exception
            End Try
            KryptonHeader4.Visible = True
        Else
            KryptonHeader4.Text = ""
            KryptonHeader4.Visible = False
        End If
        If templistbox1.Items.Count > 4 Then
            KryptonHeader5.Text = templistbox1.Items(4)
            Try
                Select Case iniRemind.ReadString(KryptonHeader5.Values.Heading, "Priority", "")
                    Case "Nízká"
                        KryptonHeader5.StateCommon.Back.Color1 = Color.FromArgb(192, 192, 255)
                    Case "Normální"
                        KryptonHeader5.StateCommon.Back.Color1 = Color.FromArgb(213, 192, 255)
                    Case "Vysoká"
                        KryptonHeader5.StateCommon.Back.Color1 = Color.FromArgb(223, 192, 255)
                    Case "Nejvyšší"
                        KryptonHeader5.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 254)
                    Case Is = "Žádná"
                        KryptonHeader5.StateCommon.Back.Color1 = Color.FromArgb(192, 211, 255)
                    Case Else
                        KryptonHeader5.StateCommon.Back.Color1 = Color.FromArgb(237, 237, 237)
                End Select
            Catch ex As Exception
            End Try
            KryptonHeader5.Visible = True
        Else
            KryptonHeader5.Text = ""
            KryptonHeader5.Visible = False
        End If

        ' More than five due reminders cannot all fit, so the button text turns red to point the
        ' user to the full list; both branches set the same text.
        If templistbox1.Items.Count > 5 Then
            KryptonButton1.StateCommon.Content.ShortText.Color1 = Color.Red
            KryptonButton1.Text = "Zobrazit všechny upomínky"
        Else
            ' Nothing assigns an empty colour, which clears the red left by an earlier tick.
            KryptonButton1.StateCommon.Content.ShortText.Color1 = Nothing
            KryptonButton1.Text = "Zobrazit všechny upomínky"
        End If
        ' LoadSvátky relies on the list being empty and sorted when it starts adding items, so
        ' these two steps must come first.
        lbLoadSvátky.Items.Clear()
        lbLoadSvátky.Sorted = True
        LoadSvátky()

        ' Headers fill from the top with no gaps, so the highest visible one gives the count.
        ' Heights run 189 with none, then 216, 238, 260 and 282, up to 305 with five.
        If KryptonHeader5.Visible Then
            Me.Size = New Size(260, 305)
        ElseIf KryptonHeader4.Visible Then
            Me.Size = New Size(260, 282)
        ElseIf KryptonHeader3.Visible Then
            Me.Size = New Size(260, 260)
        ElseIf KryptonHeader2.Visible Then
            Me.Size = New Size(260, 238)
        ElseIf KryptonHeader1.Visible Then
            Me.Size = New Size(260, 216)
        ElseIf Not (KryptonHeader1.Visible) Then
            Me.Size = New Size(260, 189)
        End If
        ' Anchors the bottom-right corner to the primary screen's working area, so the taskbar
        ' stays uncovered; a 1920×1040 working area and a 260×238 board put the form at (1660,
        ' 802).
        Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - Me.Size.Width, Screen.PrimaryScreen.WorkingArea.Height - Me.Size.Height)

    End Sub
    ''' <summary>
    ''' Fills KryptonHeader7 to 9 with the next three anniversaries from dataS.ini, counting from
    ''' today and wrapping past the year's end. Today's MMDD key is pushed into the sorted list as a
    ''' marker; the list is then rotated until the marker is at the front, and the marker is
    ''' dropped. Each stored entry starts with MMDD, has the type letter at index 10 and the name
    ''' from index 12 on.
    ''' </summary>
    Sub LoadSvátky()
        Dim kolosvatek As Integer
        ' Builds today's date as a four-character MMDD key, such as "0305" for 5 March, to match
        ' the prefix of the stored entries.
        Dim dendnes As String = Today.Month
        If dendnes < 10 Then
            dendnes = "0" & Today.Month
        Else
            dendnes = Today.Month
        End If
        If Today.Day < 10 Then
            dendnes = dendnes & "0" & Today.Day
        Else
            dendnes = dendnes & Today.Day
        End If
        lbLoadSvátky.Items.Add(dendnes)
        ' Reads the keys no0, no1, … in order and stops at the first missing one, which returns
        ' the sentinel default; at most 1000 entries are read, and a key that throws is skipped
        ' while the loop goes on.
        For i = 0 To 999
            Try
                Dim štítek As String = iniS.ReadString("SN_v2", "no" & i, "EscapeFromThis")
                If štítek = "EscapeFromThis" Then Exit For
                lbLoadSvátky.Items.Add(štítek)
            Catch ex As Exception
            End Try
        Next
        ' Turning sorting off keeps the current order but makes Add append at the end, which the
        ' rotation needs; with Sorted still on, the re-added items would fall back into place.
        lbLoadSvátky.Sorted = False
        ' Items ahead of the marker are moved to the end one by one until the marker reaches the
        ' front, and then it is removed. The marker is shorter than an entry with the same MMDD,
        ' so it sorts ahead of that day's entries and they come out first. For example, on 0610
        ' the entries 0105…, 0610…, 1224… end up as 0610…, 1224…, 0105….
        For t = 0 To lbLoadSvátky.Items.Count - 1
            If lbLoadSvátky.Items(0) = dendnes Then
                lbLoadSvátky.Items.RemoveAt(0)
                Exit For
            Else
                lbLoadSvátky.Items.Add(lbLoadSvátky.Items(0))
                lbLoadSvátky.Items.RemoveAt(0)
            End If
        Next
        ' Holds a day count first and a Czech phrase later; the language's implicit conversions
        ' let this String be compared with numbers.
        Dim tempdays As String
        If lbLoadSvátky.Items.Count > 0 Then
            kolosvatek = 0
            ' Entries must be at least 12 characters long for this Substring to succeed; the name
            ' is everything from index 12 on.
            KryptonHeader7.Values.Heading = lbLoadSvátky.Items(kolosvatek).ToString.Substring(12, lbLoadSvátky.Items(kolosvatek).ToString.Length - 12)
            ' Index 10 holds the type, S for svátek or N for narozeniny; any other letter leaves
            ' only the day phrase in the description.
            KryptonHeader7.Values.Description = lbLoadSvátky.Items(kolosvatek).ToString.Substring(10, 1)
            If KryptonHeader7.Values.Description = "S" Then
                KryptonHeader7.Values.Description = "svátek "
            ElseIf KryptonHeader7.Values.Description = "N" Then
                KryptonHeader7.Values.Description = "narozeniny "
            Else
                KryptonHeader7.Values.Description = ""
            End If
            Dim datum As Date
            ' Builds this year's date from the MMDD prefix. DateSerial rolls 29 February over to
            ' 1 March in a year that has no 29 February.
            datum = DateSerial(Today.Year, lbLoadSvátky.Items(kolosvatek).ToString.Substring(0, 2), lbLoadSvátky.Items(kolosvatek).ToString.Substring(2, 2))
            ' Both dates fall at midnight, so the difference is a whole number of days, and today
            ' itself gives 0.
            tempdays = DateDiff(DateInterval.Day, Today, datum)
            ' Dates already past this year wrap to the same day next year, counted in real days
            ' (leap years included), e.g. 17 days from 15 December to 1 January.
            If tempdays < 0 Then tempdays = DateDiff(DateInterval.Day, Today, DateSerial(Today.Year + 1, lbLoadSvátky.Items(kolosvatek).ToString.Substring(0, 2), lbLoadSvátky.Items(kolosvatek).ToString.Substring(2, 2)))
            ' The colour deepens as the day nears, in bands of 0 days, 1–2, 3–6, 7–13, and 14 or
            ' more for the palest.
            If tempdays = 0 Then
                KryptonHeader7.StateCommon.Back.Color1 = Color.FromArgb(255, 100, 255)
            ElseIf tempdays < 3 Then
                KryptonHeader7.StateCommon.Back.Color1 = Color.FromArgb(255, 150, 255)
            ElseIf tempdays < 7 Then
                KryptonHeader7.StateCommon.Back.Color1 = Color.FromArgb(255, 190, 255)
            ElseIf tempdays < 14 Then
                KryptonHeader7.StateCommon.Back.Color1 = Color.FromArgb(255, 220, 255)
            Else
                KryptonHeader7.StateCommon.Back.Color1 = Color.FromArgb(255, 250, 255)
            End If
            ' Czech wording: 0 is "dnes", 1 takes "den", 2–4 take "dny" and 5 or more take "dnů",
            ' so 9 days gives "za 9 dnů".
            If tempdays = 0 Then
                tempdays = "dnes"
            ElseIf tempdays = 1 Then
                tempdays = "za 1 den"
            ElseIf tempdays = 2 Then
                tempdays = "za 2 dny"
            ElseIf tempdays = 3 Then
                tempdays = "za 3 dny"
            ElseIf tempdays = 4 Then
                tempdays = "za 4 dny"
            Else
                tempdays = "za " & tempdays & " dnů"
            End If
            ' The type word already ends in a space, so this reads e.g. "svátek za 3 dny"; for
            ' today the two lines below rewrite the pair into a sentence.
            KryptonHeader7.Values.Description += tempdays
            If KryptonHeader7.Values.Description = "narozeniny dnes" Then
                KryptonHeader7.Values.Description = "má dnes narozeniny"
            End If
            If KryptonHeader7.Values.Description = "svátek dnes" Then
                KryptonHeader7.Values.Description = "má dnes svátek"
            End If
        Else
            ' With no entries the header is blanked and both colours are reset to empty, so no
            ' stale anniversary remains from an earlier tick.
            KryptonHeader7.Values.Heading = ""
            KryptonHeader7.Values.Description = ""
            KryptonHeader7.StateCommon.Back.Color1 = Nothing
            KryptonHeader7.StateCommon.Back.Color2 = Nothing
        End If
        ' KryptonHeader8 and 9 repeat the same steps for list positions 1 and 2, using the
        ' tempdate field where header 7 uses a local.
        If lbLoadSvátky.Items.Count > 1 Then
            kolosvatek = 1
            KryptonHeader8.Values.Heading = lbLoadSvátky.Items(kolosvatek).ToString.Substring(12, lbLoadSvátky.Items(kolosvatek).ToString.Length - 12)
            KryptonHeader8.Values.Description = lbLoadSvátky.Items(kolosvatek).ToString.Substring(10, 1)
            If KryptonHeader8.Values.Description = "S" Then
                KryptonHeader8.Values.Description = "svátek "
            ElseIf KryptonHeader8.Values.Description = "N" Then
                KryptonHeader8.Values.Description = "narozeniny "
            Else
                KryptonHeader8.Values.Description = ""
            End If
            tempdate = DateSerial(Today.Year, lbLoadSvátky.Items(kolosvatek).ToString.Substring(0, 2), lbLoadSvátky.Items(kolosvatek).ToString.Substring(2, 2))
            tempdays = DateDiff(DateInterval.Day, Today, tempdate)
            If tempdays < 0 Then tempdays = DateDiff(DateInterval.Day, Today, DateSerial(Today.Year + 1, lbLoadSvátky.Items(kolosvatek).ToString.Substring(0, 2), lbLoadSvátky.Items(kolosvatek).ToString.Substring(2, 2)))
            If tempdays = 0 Then
                KryptonHeader8.StateCommon.Back.Color1 = Color.FromArgb(255, 100, 255)
            ElseIf tempdays < 3 Then
                KryptonHeader8.StateCommon.Back.Color1 = Color.FromArgb(255, 150, 255)
            ElseIf tempdays < 7 Then
                KryptonHeader8.StateCommon.Back.Color1 = Color.FromArgb(255, 190, 255)
            ElseIf tempdays < 14 Then
                KryptonHeader8.StateCommon.Back.Color1 = Color.FromArgb(255, 220, 255)
            Else
                KryptonHeader8.StateCommon.Back.Color1 = Color.FromArgb(255, 250, 255)
            End If
            If tempdays = 0 Then
                tempdays = "dnes"
            ElseIf tempdays = 1 Then
                tempdays = "za 1 den"
            ElseIf tempdays = 2 Then
                tempdays = "za 2 dny"
            ElseIf tempdays = 3 Then
                tempdays = "za 3 dny"
            ElseIf tempdays = 4 Then
                tempdays = "za 4 dny"
            Else
                tempdays = "za " & tempdays & " dnů"
            End If
            KryptonHeader8.Values.Description += tempdays
            If KryptonHeader8.Values.Description = "narozeniny dnes" Then
                KryptonHeader8.Values.Description = "má dnes narozeniny"
            End If
            If KryptonHeader8.Values.Description = "svátek dnes" Then
                KryptonHeader8.Values.Description = "má dnes svátek"
            End If
        Else
            KryptonHeader8.Values.Heading = ""
            KryptonHeader8.Values.Description = ""
            KryptonHeader8.StateCommon.Back.Color1 = Nothing
            KryptonHeader8.StateCommon.Back.Color2 = Nothing
        End If
        If lbLoadSvátky.Items.Count > 2 Then
            kolosvatek = 2
            KryptonHeader9.Values.Heading = lbLoadSvátky.Items(kolosvatek).ToString.Substring(12, lbLoadSvátky.Items(kolosvatek).ToString.Length - 12)
            KryptonHeader9.Values.Description = lbLoadSvátky.Items(kolosvatek).ToString.Substring(10, 1)
            If KryptonHeader9.Values.Description = "S" Then
                KryptonHeader9.Values.Description = "svátek "
            ElseIf KryptonHeader9.Values.Description = "N" Then
                KryptonHeader9.Values.Description = "narozeniny "
            Else
                KryptonHeader9.Values.Description = ""
            End If
            tempdate = DateSerial(Today.Year, lbLoadSvátky.Items(kolosvatek).ToString.Substring(0, 2), lbLoadSvátky.Items(kolosvatek).ToString.Substring(2, 2))
            tempdays = DateDiff(DateInterval.Day, Today, tempdate)
            If tempdays < 0 Then tempdays = DateDiff(DateInterval.Day, Today, DateSerial(Today.Year + 1, lbLoadSvátky.Items(kolosvatek).ToString.Substring(0, 2), lbLoadSvátky.Items(kolosvatek).ToString.Substring(2, 2)))
            If tempdays = 0 Then
                KryptonHeader9.StateCommon.Back.Color1 = Color.FromArgb(255, 100, 255)
            ElseIf tempdays < 3 Then
                KryptonHeader9.StateCommon.Back.Color1 = Color.FromArgb(255, 150, 255)
            ElseIf tempdays < 7 Then
                KryptonHeader9.StateCommon.Back.Color1 = Color.FromArgb(255, 190, 255)
            ElseIf tempdays < 14 Then
                KryptonHeader9.StateCommon.Back.Color1 = Color.FromArgb(255, 220, 255)
            Else
                KryptonHeader9.StateCommon.Back.Color1 = Color.FromArgb(255, 250, 255)
            End If
            If tempdays = 0 Then
                tempdays = "dnes"
            ElseIf tempdays = 1 Then
                tempdays = "za 1 den"
            ElseIf tempdays = 2 Then
                tempdays = "za 2 dny"
            ElseIf tempdays = 3 Then
                tempdays = "za 3 dny"
            ElseIf tempdays = 4 Then
                tempdays = "za 4 dny"
            Else
                tempdays = "za " & tempdays & " dnů"
            End If
            KryptonHeader9.Values.Description += tempdays
            If KryptonHeader9.Values.Description = "narozeniny dnes" Then
                KryptonHeader9.Values.Description = "má dnes narozeniny"
            End If
            If KryptonHeader9.Values.Description = "svátek dnes" Then
                KryptonHeader9.Values.Description = "má dnes svátek"
            End If
        Else
            KryptonHeader9.Values.Heading = ""
            KryptonHeader9.Values.Description = ""
            KryptonHeader9.StateCommon.Back.Color1 = Nothing
            KryptonHeader9.StateCommon.Back.Color2 = Nothing
        End If
    End Sub

    Private Sub Form1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays at 1×1 pixels until Timer1_Tick sizes it for its content.
        Me.Size = New Size(1, 1)
        ' DataPath in set.ini is keyed by the user name and defaults to the per-user folder beside
        ' the program. Both stores are switched here, before any read, because the field
        ' initialisers point at the default folder.
        iniRemind = New IniReader(ini.ReadString("DataPath", My.User.Name, My.Application.Info.DirectoryPath & "\" & My.User.Name) & "\data.ini")
        iniS = New IniReader(ini.ReadString("DataPath", My.User.Name, My.Application.Info.DirectoryPath & "\" & My.User.Name) & "\dataS.ini")
        Me.Location = New Point((Screen.PrimaryScreen.WorkingArea.Width - Me.Size.Width) + 2, Screen.PrimaryScreen.WorkingArea.Height - Me.Size.Height)
        ' Write access is probed by writing a value and reading it back. If the write did not
        ' land, the read returns the default False and KH1–KH5 are disabled. The probe section is
        ' removed afterwards.
        iniRemind.Write("GRB_UAC_TEST", "Writable", True)
        If Not CBool(iniRemind.ReadString("GRB_UAC_TEST", "Writable", False)) Then
            KH1.Enabled = False
            KH2.Enabled = False
            KH3.Enabled = False
            KH4.Enabled = False
            KH5.Enabled = False
        End If
        iniRemind.DeleteSection("GRB_UAC_TEST")
        ' Opac is stored as a percentage, so 75 gives 0.75; anything under 20 is raised to 0.2 so
        ' the board never becomes nearly invisible.
        Opacity = ini.ReadInteger("GeneralGG", "Opac", 100) / 100
        If Opacity < 0.2 Then Opacity = 0.2
        TopMost = CBool(ini.ReadString("GeneralGG", "OnTop", "False"))
        Try
            ' Makes sure the default per-user folder exists; any error here is ignored.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Catch ex As Exception
        End Try
        tempdate = Date.Today
        změnaDat = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini").LastWriteTime
        Try
            ' Opens a fixed web page in a WebBrowser that is never added to the form; any failure
            ' is swallowed so startup carries on.
            Dim wb As New WebBrowser
            wb.Navigate("http://reminders.example/appRun/GRB GG.html")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each section gets a YYYYMMDD- prefix, a bare YYYYMMDD marker for tomorrow is added, and the
    ''' list is sorted once. Items ahead of the marker that are not finished are re-appended as bare
    ''' names, and every original item is removed. For example, on 15 May 2024 the entries
    ''' 20240510-A, 20240515-B and 20240516-C sort as A, B, the marker 20240516, then C, which
    ''' leaves the list A, B.
    ''' </summary>
    Public Sub ReminderBoardCreator()
        templistbox1.Items.Clear()
        Dim SectionDate As Date
        Dim TempDatePole(1) As String
        For zz = 0 To iniRemind.GetSectionNames().Count - 1
            If iniRemind.GetSectionNames().Count = 0 Then
                Exit Sub
            End If
            Try
                ' A section whose Date cannot be parsed is left off the board.
                SectionDate = CDate(iniRemind.ReadString(iniRemind.GetSectionNames()(zz), "Date", Nothing))
            Catch ex As Exception
                Continue For
            End Try

            ' Zero-padding month and day makes string order match date order; the prefix is
            ' expected to be nine characters (four-digit year, month, day, dash), as the later
            ' Remove(0, 9) relies on.
            If SectionDate.Month < 10 Then
                TempDatePole(0) = "0" & SectionDate.Month
            Else
                TempDatePole(0) = SectionDate.Month
            End If
            If SectionDate.Day < 10 Then
                TempDatePole(1) = "0" & SectionDate.Day
            Else
                TempDatePole(1) = SectionDate.Day
            End If

            templistbox1.Items.Add(SectionDate.Year & TempDatePole(0) & TempDatePole(1) & "-" & iniRemind.GetSectionNames()(zz))
        Next zz

        If Now.Month < 10 Then
            TempDatePole(0) = "0" & Now.Month
        Else
            TempDatePole(0) = Now.Month
        End If
        Dim zítra As String = Now.Day + 1
        If zítra < 10 Then
            TempDatePole(1) = "0" & zítra
        Else
            TempDatePole(1) = zítra
        End If
        ' The marker has no dash, so it sorts after every earlier date and before any reminder
        ' dated tomorrow, which makes it the cutoff.
        TempDatePole(0) = Now.Year & TempDatePole(0) & TempDatePole(1)
        templistbox1.Items.Add(TempDatePole(0))
        ' Sorting once and then switching Sorted off keeps the sorted order while letting the loop
        ' below append at the end.
        templistbox1.Sorted = True
        templistbox1.Sorted = False
        Dim ConditionSetted As Boolean = False
        ' Runs once per original item and always takes item 0. Items appended during the loop sit
        ' behind the originals, so after the last pass only they remain.
        For c = 0 To templistbox1.Items.Count - 1
            If ConditionSetted = True Then
                'doing nothing
            Else
                If templistbox1.Items(0) = TempDatePole(0) Then
                    ConditionSetted = True
                Else
                    Try
                        ' Remove(0, 9) strips the YYYYMMDD- prefix to get the section name;
                        ' reminders whose Progress is exactly "100" are dropped, and errors skip
                        ' the item.
                        If iniRemind.ReadString(templistbox1.Items(0).ToString.Remove(0, 9), "Progress", "-") <> "100" Then templistbox1.Items.Add(templistbox1.Items(0).ToString.Remove(0, 9))
                    Catch ex As Exception
                    End Try
                End If
            End If
            templistbox1.Items.RemoveAt(0)
        Next c
    End Sub

    Private Sub ButtonSpecAny4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub ButtonSpecAny6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub ButtonSpecAny5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny5.Click
    End Sub
    ''' <summary>
    ''' Saves the window position and width to set.ini under GeneralGG.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ini.Write("GeneralGG", "LocX", Me.Location.X)
        ini.Write("GeneralGG", "LocY", Me.Location.Y)
        ini.Write("GeneralGG", "Wid", Me.Size.Width)
    End Sub
    Private Sub KryptonContextMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem1.Click
        Me.Close()
    End Sub
    Private Sub KryptonContextMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem2.Click
        ' Shares the launch logic of the ButtonSpecAny6 button.
        ButtonSpecAny6_Click_1(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Starts the main program from the program folder, choosing the UAC variant when GeneralGG/UAC
    ''' is True; a failure to start is shown to the user.
    ''' </summary>
    Private Sub ButtonSpecAny6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny6.Click
        Try
            If CBool(ini.ReadString("GeneralGG", "UAC", "False")) Then
                Process.Start(My.Application.Info.DirectoryPath & "\Gold! RemindBoard_UAC.exe")
                Exit Sub
            End If
            Process.Start(My.Application.Info.DirectoryPath & "\Gold! RemindBoard.exe")
        Catch ex As Exception
            KryptonMessageBox.Show("Vyskytl se problém při spouštění hlavního programu: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub timLoadSvátky_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLoadSvátky.Tick
    End Sub
    Private Sub KryptonHeader8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Hides the board and lets Timer1_Tick bring it back after 5 seconds; the handler below does
    ''' the same after 10 seconds.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
        Timer1.Interval = 5000
        Timer1.Enabled = True
    End Sub
    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
        Timer1.Interval = 10000
        Timer1.Enabled = True
    End Sub
  
    ''' <summary>
    ''' A single click behaves like a double-click and toggles the board.
    ''' </summary>
    Private Sub NotifyIcon1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
        NotifyIcon1_MouseDoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Each snooze item hides the board and arms Timer1 with its delay in milliseconds; 1,800,000
    ''' ms is 30 minutes.
    ''' </summary>
    Private Sub cmi30minut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmi30minut.Click
        Me.Hide()
        Timer1.Interval = 1800000
        Timer1.Enabled = True
    End Sub

    Private Sub cmiUkončit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiUkončit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 3,600,000 ms is 1 hour; the next two items use 2 and 4 hours.
    ''' </summary>
    Private Sub cmi1hodina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmi1hodina.Click
        Me.Hide()
        Timer1.Interval = 3600000
        Timer1.Enabled = True
    End Sub

    Private Sub cmi2Hodiny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmi2Hodiny.Click
        Me.Hide()
        Timer1.Interval = 7200000
        Timer1.Enabled = True
    End Sub

    Private Sub cmi4hodiny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmi4hodiny.Click
        Me.Hide()
        Timer1.Interval = 14400000
        Timer1.Enabled = True
    End Sub

    Private Sub cmiHlavní_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Hide()
            ' Counts the whole minutes left until midnight, ignoring seconds, and converts them to
            ' milliseconds. At 22:30 that is 1440 − 1320 − 30 = 90 minutes, or 5,400,000 ms; at
            ' 00:00 it is a full day.
            Dim doPůlnoci As ULong = 1440 - Now.Hour * 60 - Now.Minute
            doPůlnoci = doPůlnoci * 60000
            Timer1.Interval = doPůlnoci
            Timer1.Enabled = True
        Catch ex As Exception
            KryptonMessageBox.Show("Vyskytl se problém při spouštění hlavního programu: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' When the board is shown, this hides it for 30 minutes; when it is hidden, this rebuilds and
    ''' shows it at once through Timer1_Tick.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        If Me.Visible = True Then
            Me.Hide()
            Timer1.Interval = 1800000
            Timer1.Enabled = True
        Else
            Timer1_Tick(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' 21,600,000 ms is 6 hours; the 43,200,000 ms below is 12 hours.
    ''' </summary>
    Private Sub cmi6hodin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmi6hodin.Click
        Me.Hide()
        Timer1.Interval = 21600000
        Timer1.Enabled = True
    End Sub
    Private Sub cmi12hodin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmi12hodin.Click
        Me.Hide()
        Timer1.Interval = 43200000
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Hides the board until midnight, then starts the main program, its UAC variant when
    ''' GeneralGG/UAC is True, as ButtonSpecAny6 does.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click, cmiHlavní.Click
        cmiZítra_Click(Nothing, Nothing)
        Try
            Process.Start(My.Application.Info.DirectoryPath & If(CBool(ini.ReadString("GeneralGG", "UAC", "False")), "\Gold! RemindBoard_UAC.exe", "\Gold! RemindBoard.exe"))
        Catch ex As Exception
            KryptonMessageBox.Show("Nepodařilo se spustit hlavní program", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the five header menus offers the same three actions on the reminder named by that
    ''' header's text: mark it done, delete it, or postpone it by its period. Each action then arms
    ''' Timer1 at 500 ms so the board is rebuilt from the changed data.ini.
    ''' </summary>
    Private Sub KryptonContextMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem18.Click
        ' A Progress of "100" is what ReminderBoardCreator filters out, so the reminder leaves the
        ' board on the next tick.
        iniRemind.Write(KryptonHeader1.Text, "Progress", "100")
        KryptonMessageBox.Show("Průběh nastaven na 100%- splněno", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem5.Click
        ' Removes the whole reminder section from data.ini.
        iniRemind.DeleteSection(KryptonHeader1.Text)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem8.Click
        ' A reminder whose PeriodD and PeriodM add up to 0, missing keys counting as 0, cannot be
        ' postponed.
        If iniRemind.ReadInteger(KryptonHeader1.Text, "PeriodD", 0) + iniRemind.ReadInteger(KryptonHeader1.Text, "PeriodM", 0) = 0 Then
            KryptonMessageBox.Show("Nelze odložit o periodu (0D/0M)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' This local hides the tempdate field for the rest of the handler.
        Dim tempdate As Date
        tempdate = CDate(iniRemind.ReadString(KryptonHeader1.Text, "Date", ""))
        tempdatecontrol.Value = tempdate
        ' Days are added before months, so 30 Jan 2024 with PeriodD 1 and PeriodM 1 becomes 31 Jan
        ' and then 29 Feb, since AddMonths clamps to the month's last day.
        tempdate = tempdate.AddDays(iniRemind.ReadInteger(KryptonHeader1.Text, "PeriodD", 0))
        tempdate = tempdate.AddMonths(iniRemind.ReadInteger(KryptonHeader1.Text, "PeriodM", 0))
        tempdatecontrol.Value = tempdate
        ' The new date is stored as text with CStr, in the current culture's format, which is the
        ' format the CDate above and ReminderBoardCreator read back.
        iniRemind.Write(KryptonHeader1.Text, "Date", CStr(tempdatecontrol.Value))
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem9.Click
        ' Deletes the second header's reminder; the handlers below repeat the three actions for
        ' headers 2 to 5.
        iniRemind.DeleteSection(KryptonHeader2.Text)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem7.Click
        If iniRemind.ReadInteger(KryptonHeader2.Text, "PeriodD", 0) + iniRemind.ReadInteger(KryptonHeader2.Text, "PeriodM", 0) = 0 Then
            KryptonMessageBox.Show("Nelze odložit o periodu (0D/0M)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim tempdate As Date
        tempdate = CDate(iniRemind.ReadString(KryptonHeader2.Text, "Date", ""))
        tempdatecontrol.Value = tempdate
        tempdate = tempdate.AddDays(iniRemind.ReadInteger(KryptonHeader2.Text, "PeriodD", 0))
        tempdate = tempdate.AddMonths(iniRemind.ReadInteger(KryptonHeader2.Text, "PeriodM", 0))
        tempdatecontrol.Value = tempdate
        iniRemind.Write(KryptonHeader2.Text, "Date", CStr(tempdatecontrol.Value))
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem6.Click
        iniRemind.Write(KryptonHeader2.Text, "Progress", "100")
        KryptonMessageBox.Show("Průběh nastaven na 100%- splněno", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem11.Click
        ' Marks the third header's reminder as done.
        iniRemind.Write(KryptonHeader3.Text, "Progress", "100")
        KryptonMessageBox.Show("Průběh nastaven na 100%- splněno", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem12.Click
        If iniRemind.ReadInteger(KryptonHeader3.Text, "PeriodD", 0) + iniRemind.ReadInteger(KryptonHeader3.Text, "PeriodM", 0) = 0 Then
            KryptonMessageBox.Show("Nelze odložit o periodu (0D/0M)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim tempdate As Date
        tempdate = CDate(iniRemind.ReadString(KryptonHeader3.Text, "Date", ""))
        tempdatecontrol.Value = tempdate
        tempdate = tempdate.AddDays(iniRemind.ReadInteger(KryptonHeader3.Text, "PeriodD", 0))
        tempdate = tempdate.AddMonths(iniRemind.ReadInteger(KryptonHeader3.Text, "PeriodM", 0))
        tempdatecontrol.Value = tempdate
        iniRemind.Write(KryptonHeader3.Text, "Date", CStr(tempdatecontrol.Value))
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem13.Click
        ' Deletes the third header's reminder section.
        iniRemind.DeleteSection(KryptonHeader3.Text)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem15.Click
        If iniRemind.ReadInteger(KryptonHeader4.Text, "PeriodD", 0) + iniRemind.ReadInteger(KryptonHeader4.Text, "PeriodM", 0) = 0 Then
            KryptonMessageBox.Show("Nelze odložit o periodu (0D/0M)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim tempdate As Date
        tempdate = CDate(iniRemind.ReadString(KryptonHeader4.Text, "Date", ""))
        tempdatecontrol.Value = tempdate
        tempdate = tempdate.AddDays(iniRemind.ReadInteger(KryptonHeader4.Text, "PeriodD", 0))
        tempdate = tempdate.AddMonths(iniRemind.ReadInteger(KryptonHeader4.Text, "PeriodM", 0))
        tempdatecontrol.Value = tempdate
        iniRemind.Write(KryptonHeader4.Text, "Date", CStr(tempdatecontrol.Value))
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem16.Click
        ' Deletes the fourth header's reminder section.
        iniRemind.DeleteSection(KryptonHeader4.Text)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem14.Click
        iniRemind.Write(KryptonHeader4.Text, "Progress", "100")
        KryptonMessageBox.Show("Průběh nastaven na 100%- splněno", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem17.Click
        ' Marks the fifth header's reminder as done.
        iniRemind.Write(KryptonHeader5.Text, "Progress", "100")
        KryptonMessageBox.Show("Průběh nastaven na 100%- splněno", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem19.Click
        If iniRemind.ReadInteger(KryptonHeader5.Text, "PeriodD", 0) + iniRemind.ReadInteger(KryptonHeader5.Text, "PeriodM", 0) = 0 Then
            KryptonMessageBox.Show("Nelze odložit o periodu (0D/0M)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim tempdate As Date
        tempdate = CDate(iniRemind.ReadString(KryptonHeader5.Text, "Date", ""))
        tempdatecontrol.Value = tempdate
        tempdate = tempdate.AddDays(iniRemind.ReadInteger(KryptonHeader5.Text, "PeriodD", 0))
        tempdate = tempdate.AddMonths(iniRemind.ReadInteger(KryptonHeader5.Text, "PeriodM", 0))
        tempdatecontrol.Value = tempdate
        iniRemind.Write(KryptonHeader5.Text, "Date", CStr(tempdatecontrol.Value))
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    Private Sub KryptonContextMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem20.Click
        ' Deletes the fifth header's reminder section.
        iniRemind.DeleteSection(KryptonHeader5.Text)
        Timer1.Interval = 500
        Timer1.Enabled = True
        Exit Sub
    End Sub

    ''' <summary>
    ''' Hides the board until midnight through cmiHlavní_Click; starts nothing.
    ''' </summary>
    Private Sub cmiZítra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiZítra.Click
        cmiHlavní_Click(Nothing, Nothing)
    End Sub

    Private Sub KryptonLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLabel2.Click
        ' A Shift-click widens the board to 483×302 and re-anchors it to the bottom-right corner;
        ' a plain click does nothing.
        If My.Computer.Keyboard.ShiftKeyDown Then
            Me.Size = New Size(483, 302)
            Me.Refresh()
            Me.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - Me.Size.Width, Screen.PrimaryScreen.WorkingArea.Height - Me.Size.Height)
            Me.Refresh()
        End If
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub
End Class
