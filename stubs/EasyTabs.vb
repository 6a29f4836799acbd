' Stand-in for the EasyTabs library, which NuGet does not serve here: only the members
' WebFormFiller calls. It draws no tabs in the title bar; it shows the selected tab's form.
Namespace EasyTabs

    Public Class TitleBarTab
        Public Property Content As Form

        Public Sub New(parent As TitleBarTabs)
        End Sub
    End Class

    Public Class TitleBarTabs
        Inherits Form

        Public ReadOnly Property Tabs As New List(Of TitleBarTab)

        Private _selectedTabIndex As Integer = -1
        Public Property SelectedTabIndex As Integer
            Get
                Return _selectedTabIndex
            End Get
            Set(value As Integer)
                _selectedTabIndex = value
                Controls.Clear()
                Dim content As Form = Tabs(value).Content
                content.TopLevel = False
                content.Dock = DockStyle.Fill
                Controls.Add(content)
                content.Show()
            End Set
        End Property
    End Class

    Public Class TitleBarTabsApplicationContext
        Inherits ApplicationContext

        Public Sub Start(form As TitleBarTabs)
            MainForm = form
            form.Show()
        End Sub
    End Class

End Namespace
