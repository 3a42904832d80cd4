' Stand-in for the Windows API Code Pack (Microsoft.WindowsAPICodePack.Taskbar) written for this
' project, with only the members the program calls. There is no Windows taskbar here: the jump list
' just keeps what it is given, and Refresh makes it the Current list so it can be read back.

Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class JumpList
        Public Shared Property Current As JumpList

        Public ReadOnly Property CustomCategories As New List(Of JumpListCustomCategory)

        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList()
        End Function

        ' The list holds no user tasks.
        Public Sub ClearAllUserTasks()
        End Sub

        Public Sub AddCustomCategories(ParamArray categories As JumpListCustomCategory())
            CustomCategories.AddRange(categories)
        End Sub

        Public Sub Refresh()
            Current = Me
        End Sub
    End Class

    Public Class JumpListCustomCategory
        Public Sub New(categoryName As String)
            Name = categoryName
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Items As New List(Of JumpListLink)

        Public Sub AddJumpListItems(ParamArray links As JumpListLink())
            Items.AddRange(links)
        End Sub
    End Class

    Public Class JumpListLink
        Public Sub New(pathValue As String, titleValue As String)
            Path = pathValue
            Title = titleValue
        End Sub

        Public ReadOnly Property Path As String
        Public Property Title As String
        Public Property Arguments As String
    End Class

End Namespace
