' Holds the state of the main Krypton form: a settings reader on set.ini next to the executable,
' per-user reminder data readers in a folder named after the current user, activation and update
' flags, and filter state. Field initializers run when Form1 is constructed, before
' InitializeComponent.
Imports Gold_RemindBoard.CommonClass
Imports Gold_RemindBoard.workIni
Imports System.Runtime
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.ViewInfo
Imports Microsoft.WindowsAPICodePack

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Public pcverze As String = "352"
    Public ini As New Gold_RemindBoard.workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")

    Public oznaceniprogramu As String = "7135"

    'Condition: -1 not activated / 1 activated 
    Public aktivováno As SByte = -1
    Public Aktualizovat As SByte = -1
    Public actPointPage As String = "http://miniaplikace.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://activation.example/aktivace/GRB_35"


    Public timOProgramu_ID_mess As Integer = 0

    Private setGraphicsEffects As Boolean = True
    Private vyvoláníNeaktivace As Boolean = False
    Dim iniRemind As New IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini")
    Dim iniS As New IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\dataS.ini")
    Dim startFin As Boolean = False
    Dim RemindTypFiltru As String = "Vše"
    Dim HolydayZobrazenoOd As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, not during finalization,
            ' and Finally makes sure the base form is always disposed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
