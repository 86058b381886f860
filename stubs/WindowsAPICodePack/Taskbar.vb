' Stand-in for the Windows API Code Pack's taskbar jump list (Microsoft.WindowsAPICodePack.Taskbar),
' which no package registry serves here. This machine has no taskbar, so Refresh writes the list's
' categories and links to standard output.
Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class JumpListLink
        Public Property Path As String
        Public Property Title As String
        Public Property Arguments As String
        Public Sub New(pathValue As String, titleValue As String)
            Path = pathValue
            Title = titleValue
        End Sub
    End Class

    Public Class JumpListCustomCategory
        Public ReadOnly Property Name As String
        Public ReadOnly Property Items As New List(Of JumpListLink)()
        Public Sub New(categoryName As String)
            Name = categoryName
        End Sub
        Public Sub AddJumpListItems(ParamArray links As JumpListLink())
            Items.AddRange(links)
        End Sub
    End Class

    Public Class JumpList
        Public ReadOnly Property Categories As New List(Of JumpListCustomCategory)()
        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList()
        End Function
        Public Sub ClearAllUserTasks()
            Categories.Clear()
        End Sub
        Public Sub AddCustomCategories(ParamArray customCategories As JumpListCustomCategory())
            Categories.AddRange(customCategories)
        End Sub
        Public Sub Refresh()
            For Each category In Categories
                Console.WriteLine("[" & category.Name & "]")
                For Each link In category.Items
                    Console.WriteLine(link.Title & " | " & link.Path & " " & link.Arguments)
                Next
            Next
        End Sub
    End Class

End Namespace
