' Stand-in for the taskbar jump list of the Windows API Code Pack (Microsoft.WindowsAPICodePack.Taskbar),
' which no registry here serves. There is no Windows taskbar here: the jump list keeps the categories
' and links that it is given, and Refresh hands them to no taskbar.
Imports System.Collections.Generic

Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class JumpList
        Public ReadOnly Property Categories As New List(Of JumpListCustomCategory)
        Public Property RefreshedCategories As New List(Of JumpListCustomCategory)

        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList()
        End Function

        Public Sub ClearAllUserTasks()
            Categories.Clear()
        End Sub

        Public Sub AddCustomCategories(ParamArray customCategories As JumpListCustomCategory())
            Categories.AddRange(customCategories)
        End Sub

        ''' <summary>Commits the categories, as the taskbar would show them after this call.</summary>
        Public Sub Refresh()
            RefreshedCategories = New List(Of JumpListCustomCategory)(Categories)
        End Sub
    End Class

    Public Class JumpListCustomCategory
        Public ReadOnly Property Name As String
        Public ReadOnly Property Items As New List(Of JumpListLink)

        Public Sub New(categoryName As String)
            Name = categoryName
        End Sub

        Public Sub AddJumpListItems(ParamArray links As JumpListLink())
            Items.AddRange(links)
        End Sub
    End Class

    Public Class JumpListLink
        Public ReadOnly Property PathValue As String
        Public Property Title As String
        Public Property Arguments As String

        Public Sub New(pathValue As String, title As String)
            Me.PathValue = pathValue
            Me.Title = title
        End Sub
    End Class
End Namespace
