' Stand-in for DevComponents DotNetBar (not served by any registry): the controls of the program's
' forms, each on the nearest Windows Forms control. Properties that only change the look are
' plain stored properties.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A push button; Checked draws a frame around it, so the chosen button stands out.
    ''' </summary>
    Public Class ButtonX
        Inherits Button

        Private _Checked As Boolean

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle

        Public Property Checked As Boolean
            Get
                Return _Checked
            End Get
            Set(ByVal value As Boolean)
                _Checked = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _Checked Then
                Using framePen As New Pen(SystemColors.Highlight, 3)
                    e.Graphics.DrawRectangle(framePen, 1, 1, Width - 3, Height - 3)
                End Using
            End If
        End Sub
    End Class

    Public Class LabelX
        Inherits Label

        Public Property BackgroundStyle As New ElementStyle
    End Class

    Public Class PanelEx
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property ShowFocusRectangle As Boolean
        Public Property Style As New ElementStyle
    End Class

    Public Class StyleManager
        Inherits Component

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    ''' <summary>
    ''' A tab control whose pages are TabControlPanels, shown in the order of Tabs under the text of
    ''' their TabItem.
    ''' </summary>
    Public Class TabControl
        Inherits System.Windows.Forms.TabControl
        Implements ISupportInitialize

        Public ReadOnly Property Tabs As New List(Of TabItem)
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabLayoutType As eTabLayoutType

        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For i As Integer = 0 To Tabs.Count - 1
                Dim page As TabPage = Tabs(i).AttachedControl
                page.Text = Tabs(i).Text
                TabPages.Remove(page)
                TabPages.Insert(i, page)
            Next
            SelectedIndex = 0
        End Sub
    End Class

    Public Class TabControlPanel
        Inherits TabPage

        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle
        Public Property TabItem As TabItem
    End Class

    Public Class TabItem
        Inherits Component

        Public Property AttachedControl As TabControlPanel
        Public Property Name As String
        Public Property Text As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Public Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property FocusHighlightEnabled As Boolean
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkImageAlignment As ContentAlignment
    End Class

    ''' <summary>
    ''' A check box; in the RadioButton style, checking it unchecks the other radio-style boxes of
    ''' the same parent.
    ''' </summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If Checked AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each other As Control In Parent.Controls
                    Dim box As CheckBoxX = TryCast(other, CheckBoxX)
                    If box IsNot Nothing AndAlso box IsNot Me AndAlso box.CheckBoxStyle = eCheckBoxStyle.RadioButton Then
                        box.Checked = False
                    End If
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>
    ''' A group box: its Text is the caption, and disabling it disables the controls inside.
    ''' </summary>
    Public Class GroupPanel
        Inherits GroupBox

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle
    End Class

    ''' <summary>
    ''' The record navigator of the Windows Forms library under the names of the designer: its
    ''' buttons move through BindingSource, and the position and count items follow it.
    ''' </summary>
    Public Class BindingNavigatorEx
        Inherits BindingNavigator
        Implements ISupportInitialize

        Public Property AntiAlias As Boolean
        Public Property DockSide As eDockSide
        Public Property Style As eDotNetBarStyle

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Public WriteOnly Property MoveFirstButton As ButtonItem
            Set(ByVal value As ButtonItem)
                MoveFirstItem = value
            End Set
        End Property

        Public WriteOnly Property MovePreviousButton As ButtonItem
            Set(ByVal value As ButtonItem)
                MovePreviousItem = value
            End Set
        End Property

        Public WriteOnly Property MoveNextButton As ButtonItem
            Set(ByVal value As ButtonItem)
                MoveNextItem = value
            End Set
        End Property

        Public WriteOnly Property MoveLastButton As ButtonItem
            Set(ByVal value As ButtonItem)
                MoveLastItem = value
            End Set
        End Property

        Public WriteOnly Property AddNewRecordButton As ButtonItem
            Set(ByVal value As ButtonItem)
                AddNewItem = value
            End Set
        End Property

        Public WriteOnly Property DeleteButton As ButtonItem
            Set(ByVal value As ButtonItem)
                DeleteItem = value
            End Set
        End Property

        Public WriteOnly Property PositionTextBox As TextBoxItem
            Set(ByVal value As TextBoxItem)
                PositionItem = value
            End Set
        End Property

        Public WriteOnly Property CountLabel As LabelItem
            Set(ByVal value As LabelItem)
                CountItem = value
            End Set
        End Property

        Public WriteOnly Property CountLabelFormat As String
            Set(ByVal value As String)
                CountItemFormat = value
            End Set
        End Property

        Public Shadows Sub BeginInit() Implements ISupportInitialize.BeginInit
            MyBase.BeginInit()
        End Sub

        Public Shadows Sub EndInit() Implements ISupportInitialize.EndInit
            MyBase.EndInit()
            Bar.AddGroupSeparators(Items)
        End Sub
    End Class

    Public Class DataGridViewX
        Inherits DataGridView

        Private boundSource As BindingSource

        Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
            If boundSource IsNot Nothing Then RemoveHandler boundSource.ListChanged, AddressOf SourceListChanged
            boundSource = TryCast(DataSource, BindingSource)
            If boundSource IsNot Nothing Then AddHandler boundSource.ListChanged, AddressOf SourceListChanged
            MyBase.OnDataSourceChanged(e)
        End Sub

        ''' <summary>
        ''' Mono's DataView reports a new row twice, at AddNew and at EndEdit, and Mono's grid adds a
        ''' row each time; a grid with more rows than its list then shows the list afresh.
        ''' </summary>
        Private Sub SourceListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemAdded AndAlso IsHandleCreated Then
                BeginInvoke(New MethodInvoker(Sub() If RowCount > boundSource.Count AndAlso Not AllowUserToAddRows Then boundSource.ResetBindings(False)))
            End If
        End Sub

        ''' <summary>
        ''' On .NET a column's InheritedStyle takes font and colour from the grid's DefaultCellStyle;
        ''' Mono's leaves them empty, so the columns get them here.
        ''' </summary>
        Protected Overrides Sub OnDefaultCellStyleChanged(ByVal e As EventArgs)
            MyBase.OnDefaultCellStyleChanged(e)
            For Each column As DataGridViewColumn In Columns
                InheritGridStyle(column)
            Next
        End Sub

        Protected Overrides Sub OnColumnDefaultCellStyleChanged(ByVal e As DataGridViewColumnEventArgs)
            MyBase.OnColumnDefaultCellStyleChanged(e)
            InheritGridStyle(e.Column)
        End Sub

        Private Sub InheritGridStyle(ByVal column As DataGridViewColumn)
            If column.DefaultCellStyle.Font Is Nothing Then column.DefaultCellStyle.Font = DefaultCellStyle.Font
            If column.DefaultCellStyle.ForeColor.IsEmpty Then column.DefaultCellStyle.ForeColor = DefaultCellStyle.ForeColor
        End Sub
    End Class

    Public Class ReflectionLabel
        Inherits Label

        Public Property BackgroundStyle As New ElementStyle
    End Class

End Namespace
