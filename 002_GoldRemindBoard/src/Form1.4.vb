Imports System.Threading
Imports System.Security.Permissions
Imports DevExpress.XtraTab

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
