' Stand-in for the Windows API Code Pack (Microsoft.WindowsAPICodePack.Taskbar and .Shell): the
' Windows taskbar is not here, so these keep what they are given, and JumpList.Refresh writes the
' jump list to standard output to show what the taskbar would get.
Namespace Microsoft.WindowsAPICodePack.Shell
    Public Structure IconReference
        Public ReadOnly Property ModuleName As String
        Public ReadOnly Property ResourceId As Integer

        Public Sub New(moduleName As String, resourceId As Integer)
            Me.ModuleName = moduleName
            Me.ResourceId = resourceId
        End Sub
    End Structure
End Namespace

Namespace Microsoft.WindowsAPICodePack.Taskbar
    Public Enum TaskbarProgressBarState
        NoProgress
        Indeterminate
        Normal
        [Error]
        Paused
    End Enum

    Public Class TaskbarManager
        Public Shared ReadOnly Property Instance As New TaskbarManager
        Public ReadOnly Property ThumbnailToolbars As New ThumbnailToolbarManager
        Public Property ProgressState As TaskbarProgressBarState
        Public Property ProgressValue As Integer
        Public Property ProgressMaximum As Integer

        Public Sub SetProgressState(state As TaskbarProgressBarState)
            ProgressState = state
        End Sub

        Public Sub SetProgressValue(currentValue As Integer, maximumValue As Integer)
            ProgressValue = currentValue
            ProgressMaximum = maximumValue
        End Sub
    End Class

    Public Class ThumbnailToolbarManager
        Public ReadOnly Property Buttons As New List(Of ThumbnailToolbarButton)

        Public Sub AddButtons(windowHandle As IntPtr, ParamArray buttons As ThumbnailToolbarButton())
            Me.Buttons.AddRange(buttons)
        End Sub
    End Class

    Public Class ThumbnailToolbarButton
        Public ReadOnly Property Icon As Icon
        Public ReadOnly Property Tooltip As String
        ''' <summary>
        ''' This event is never raised in this stub, so its handlers never run; on Windows the Code
        ''' Pack raises it when the thumbnail button is clicked. AddButtons here also ignores the
        ''' window handle.
        ''' </summary>
        Public Event Click As EventHandler

        Public Sub New(icon As Icon, tooltip As String)
            Me.Icon = icon
            Me.Tooltip = tooltip
        End Sub
    End Class

    Public Class JumpListLink
        Public Property Path As String
        Public Property Title As String
        Public Property Arguments As String
        Public Property IconReference As Shell.IconReference

        Public Sub New(pathValue As String, titleValue As String)
            Path = pathValue
            Title = titleValue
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

    Public Class JumpList
        Public ReadOnly Property Categories As New List(Of JumpListCustomCategory)

        Public Shared Function CreateJumpList() As JumpList
            Return New JumpList
        End Function

        Public Sub ClearAllUserTasks()
            Categories.Clear()
        End Sub

        Public Sub AddCustomCategories(ParamArray customCategories As JumpListCustomCategory())
            Categories.AddRange(customCategories)
        End Sub

        ''' <summary>Writes each category and its links (title, path, arguments) to standard output.</summary>
        Public Sub Refresh()
            For Each category As JumpListCustomCategory In Categories
                Console.WriteLine("[" & category.Name & "]")
                For Each link As JumpListLink In category.Items
                    Console.WriteLine(link.Title & vbTab & link.Path & vbTab & link.Arguments)
                Next
            Next
            Console.Out.Flush()
        End Sub
    End Class
End Namespace
