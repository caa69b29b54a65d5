' Stand-in for DevComponents DotNetBar (not served by any registry): the menu bar and its items,
' built on the Windows Forms menu strip so that menus open, items click and check for real.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' An item of a Bar. BeginGroup puts a separator before it once its bar is initialised.
    ''' </summary>
    Public Class BaseItem
        Inherits ToolStripMenuItem

        Public Property BeginGroup As Boolean
    End Class

    ''' <summary>
    ''' A menu entry: its SubItems open on click, and AutoCheckOnClick toggles Checked.
    ''' </summary>
    Public Class ButtonItem
        Inherits BaseItem

        Public Property AutoExpandOnClick As Boolean
        Public Property ShowSubItems As Boolean

        Public ReadOnly Property SubItems As ToolStripItemCollection
            Get
                Return DropDownItems
            End Get
        End Property

        Public Property AutoCheckOnClick As Boolean
            Get
                Return CheckOnClick
            End Get
            Set(ByVal value As Boolean)
                CheckOnClick = value
            End Set
        End Property
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    ''' <summary>
    ''' A text field of a bar; the navigator shows the current position in it.
    ''' </summary>
    Public Class TextBoxItem
        Inherits BaseItem

        Public Shadows Property TextAlign As HorizontalAlignment
        Public Property TextBoxWidth As Integer
        Public Property WatermarkColor As Color
    End Class

    Public Class Bar
        Inherits MenuStrip
        Implements ISupportInitialize

        Public Property AntiAlias As Boolean
        Public Property ItemSpacing As Integer
        Public Property Style As eDotNetBarStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            AddGroupSeparators(Items)
        End Sub

        ''' <summary>
        ''' Puts a separator before each item that begins a group, in this list and in every sub menu.
        ''' </summary>
        Friend Shared Sub AddGroupSeparators(ByVal list As ToolStripItemCollection)
            For i As Integer = list.Count - 1 To 0 Step -1
                Dim item As BaseItem = TryCast(list(i), BaseItem)
                If item Is Nothing Then Continue For
                AddGroupSeparators(item.DropDownItems)
                If item.BeginGroup AndAlso i > 0 Then list.Insert(i, New ToolStripSeparator())
            Next
        End Sub
    End Class

End Namespace
