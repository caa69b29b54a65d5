' Declares the designer-maintained half of the main form: its controls, data components, printing
' component and timer, plus the fields the rest of the class works with. The constructor builds
' every control through InitializeComponent and then points BindingSource1 at DataTable1 by name.
' Dispose releases the designer's component container before the base form tears down its window
' and child controls. The Public Shared fields exist once for the whole application, so every
' Form1 instance and any other class read and write the same values. The plain Dim fields belong
' to a single form instance.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run first because it creates BindingSource1 and DataTable1;
    ''' before it both fields are Nothing, and setting DataMember would throw
    ''' NullReferenceException. Using TableName instead of a literal keeps the binding correct if
    ''' the table is renamed in the designer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' Under Mono, BindingSource1 falls back to the whole DataSet1 once DataSet1 ends its
        ' initialisation and forgets its member; naming Table1 again binds it as on .NET.
        BindingSource1.DataMember = DataTable1.TableName
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form cleanup runs even when disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose call (disposing True),
            ' not from a finalizer. components stays Nothing when the form has no component that
            ' needs a container, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class attach to these objects' events with Handles
    ''' clauses. Friend makes the fields reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_User As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents BT_Abgang As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Zugang As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_Inventur As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel_Aktion As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label_Version As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents dgv1 As System.Windows.Forms.DataGridView
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' A DataSet holds its tables in memory only; filling or saving them needs separate code. Nine
    ''' DataColumn fields are declared: DataColumn1 to DataColumn8 here and DataColumn9 further
    ''' down.
    ''' </summary>
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDemo As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RadioButton_US As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RadioButton_DE As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ComboBox_Umlagerung As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Inventur As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Zugang As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Abgang As System.Windows.Forms.ComboBox
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BindingNavigatorEx1 As DevComponents.DotNetBar.Controls.BindingNavigatorEx
    Friend WithEvents BindingNavigatorAddNewItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorCountItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BindingNavigatorDeleteItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveFirstItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMovePreviousItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorPositionItem As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents BindingNavigatorMoveNextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveLastItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBoxX_ArtFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_BuchFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Service As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Debug As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Settings As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_Order As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ComboBox_Order As System.Windows.Forms.ComboBox
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    ''' <summary>
    ''' These grid column objects are separate from the DataColumn fields above. A
    ''' DataGridViewTextBoxColumn shows each value as text and edits it through a TextBox cell.
    ''' </summary>
    Friend WithEvents XTypDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xArtNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xArtText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xLagerort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xVG01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Resize As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_StartSql As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx_Sql As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RB_SqlConnection As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_SQLError As System.Windows.Forms.Panel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Vorgang As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX_Vg As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Bestand As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Lagerort As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_ArtText As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_AText As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_ANr As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label_ArtNr As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Bestand As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Lagerort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX_Menge As DevComponents.DotNetBar.LabelX
    Friend WithEvents BT_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TB_Menge As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel_Automenge As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX_Automenge As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBox_Automenge As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Label_Date As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Time As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can change controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel

    ''' <summary>
    ''' These are all Strings, including the date, time and quantity values, so any arithmetic or
    ''' comparison on them needs an explicit conversion. Being Shared, a value written by one form
    ''' instance replaces the value seen by every other instance.
    ''' </summary>
    Public Shared _VGTExtHeader As String
    Public Shared myAktion As String
    Public Shared myUser As String
    Public Shared myDate As String
    Public Shared myTime As String
    Public Shared myArtNr As String
    Public Shared myArt_TextNeu As String
    Public Shared myLagerort As String
    Public Shared myMenge As String
    Public Shared myVG01 As String

    ''' <summary>
    ''' Shared like the fields above, so the connection string and the Integer mode are one setting
    ''' for the whole application, not a per-form setting.
    ''' </summary>
    Public Shared SQLConnectionstringNeu As String
    Public Shared OpenMode As Integer
    ''' <summary>
    ''' Instance fields, unlike the Shared ones, are held separately by each Form1 object and start
    ''' as Nothing, False or zero.
    ''' </summary>
    Dim oStringFormat As StringFormat
    Dim oStringFormatComboBox As StringFormat
    Dim oButton As Button
    Dim oCheckbox As CheckBox
    Dim oComboBox As ComboBox
    ''' <summary>
    ''' Int16 tops out at 32767; with Visual Basic's default overflow checking, a larger width
    ''' throws OverflowException instead of wrapping.
    ''' </summary>
    Dim nTotalWidth As Int16
    ''' <summary>
    ''' As fields rather than locals, row position, new-page flag and page number keep their values
    ''' from one event call to the next. nPageNo is Int16, so with Visual Basic's default overflow
    ''' checking, counting past 32767 throws OverflowException.
    ''' </summary>
    Dim nRowPos As Integer
    Dim NewPage As Boolean
    Dim nPageNo As Int16

    ''' <summary>
    ''' This holds a reference to an existing grid, not a copy. The grid therefore cannot be
    ''' garbage-collected while the field still points to it, even after its form closes.
    ''' </summary>
    Public Shared DruckQuelleDGV As DataGridView
    Public Shared DruckHeader As String
    Public Shared DruckUserName As String

    ''' <summary>
    ''' StreamReader and Font are disposable, but Dispose above releases only the components
    ''' container. These Shared objects belong to no form instance, so whichever code assigns them
    ''' has to close or dispose them.
    ''' </summary>
    Public Shared streamToPrint As System.IO.StreamReader
    Public Shared printFont As Font

End Class
