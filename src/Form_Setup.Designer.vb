<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Setup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Setup))
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBoxSqLDate = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBoxSQLTypId = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxSqlUser = New System.Windows.Forms.TextBox
        Me.TextBoxSqlVG01 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxSqlArtNr = New System.Windows.Forms.TextBox
        Me.TextBoxSqlArtText = New System.Windows.Forms.TextBox
        Me.TextBoxSqlValue1 = New System.Windows.Forms.TextBox
        Me.TextBoxSqlLagerort = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxSqlTable = New System.Windows.Forms.TextBox
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX_VgHeaderText = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TB_BTOrder = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.Button_Default = New DevComponents.DotNetBar.ButtonX
        Me.TB_BTInventur = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.TB_BTZugang = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.TB_BTAbgang = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.CheckBoxX_FreeArtNr = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.CheckBoxX_ChangeUser = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.TextBox_User = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX
        Me.LabelX_Note1 = New DevComponents.DotNetBar.LabelX
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 10)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(637, 452)
        Me.TabControl1.TabIndex = 8
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.GroupPanel7)
        Me.TabControlPanel1.Controls.Add(Me.GroupPanel6)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(637, 426)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 3
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'GroupPanel7
        '
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.TextBox2)
        Me.GroupPanel7.Controls.Add(Me.Label10)
        Me.GroupPanel7.Controls.Add(Me.Label25)
        Me.GroupPanel7.Controls.Add(Me.TextBoxSqLDate)
        Me.GroupPanel7.Controls.Add(Me.Label24)
        Me.GroupPanel7.Controls.Add(Me.TextBoxSQLTypId)
        Me.GroupPanel7.Controls.Add(Me.Label8)
        Me.GroupPanel7.Controls.Add(Me.Label7)
        Me.GroupPanel7.Controls.Add(Me.TextBoxSqlUser)
        Me.GroupPanel7.Controls.Add(Me.TextBoxSqlVG01)
        Me.GroupPanel7.Controls.Add(Me.Label11)
        Me.GroupPanel7.Controls.Add(Me.TextBoxSqlArtNr)
        Me.GroupPanel7.Controls.Add(Me.TextBoxSqlArtText)
        Me.GroupPanel7.Controls.Add(Me.TextBoxSqlValue1)
        Me.GroupPanel7.Controls.Add(Me.TextBoxSqlLagerort)
        Me.GroupPanel7.Controls.Add(Me.Label22)
        Me.GroupPanel7.Controls.Add(Me.Label12)
        Me.GroupPanel7.Controls.Add(Me.Label13)
        Me.GroupPanel7.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel7.Location = New System.Drawing.Point(13, 68)
        Me.GroupPanel7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(332, 351)
        '
        '
        '
        Me.GroupPanel7.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel7.TabIndex = 23
        Me.GroupPanel7.Text = "t_SQLFeldnamen"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(3, 286)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(309, 44)
        Me.TextBox2.TabIndex = 23
        Me.TextBox2.Text = "t_Leer_Wenn_Nicht_Benoetigt"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(9, 77)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Date"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(9, 29)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(39, 13)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "Typ ID"
        '
        'TextBoxSqLDate
        '
        Me.TextBoxSqLDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSqLDate.Location = New System.Drawing.Point(129, 75)
        Me.TextBoxSqLDate.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqLDate.Name = "TextBoxSqLDate"
        Me.TextBoxSqLDate.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxSqLDate.TabIndex = 0
        Me.TextBoxSqLDate.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(91, 11)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 13)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "SQL Name"
        '
        'TextBoxSQLTypId
        '
        Me.TextBoxSQLTypId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSQLTypId.Location = New System.Drawing.Point(129, 27)
        Me.TextBoxSQLTypId.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSQLTypId.Name = "TextBoxSQLTypId"
        Me.TextBoxSQLTypId.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxSQLTypId.TabIndex = 1
        Me.TextBoxSQLTypId.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(9, 197)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "xVG01"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(9, 173)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "xValue"
        '
        'TextBoxSqlUser
        '
        Me.TextBoxSqlUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSqlUser.Location = New System.Drawing.Point(129, 51)
        Me.TextBoxSqlUser.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqlUser.Name = "TextBoxSqlUser"
        Me.TextBoxSqlUser.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxSqlUser.TabIndex = 2
        Me.TextBoxSqlUser.TabStop = False
        '
        'TextBoxSqlVG01
        '
        Me.TextBoxSqlVG01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSqlVG01.Location = New System.Drawing.Point(129, 195)
        Me.TextBoxSqlVG01.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqlVG01.Name = "TextBoxSqlVG01"
        Me.TextBoxSqlVG01.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxSqlVG01.TabIndex = 7
        Me.TextBoxSqlVG01.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(10, 53)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "User"
        '
        'TextBoxSqlArtNr
        '
        Me.TextBoxSqlArtNr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSqlArtNr.Location = New System.Drawing.Point(129, 99)
        Me.TextBoxSqlArtNr.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqlArtNr.Name = "TextBoxSqlArtNr"
        Me.TextBoxSqlArtNr.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxSqlArtNr.TabIndex = 3
        Me.TextBoxSqlArtNr.TabStop = False
        '
        'TextBoxSqlArtText
        '
        Me.TextBoxSqlArtText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSqlArtText.Location = New System.Drawing.Point(129, 123)
        Me.TextBoxSqlArtText.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqlArtText.Name = "TextBoxSqlArtText"
        Me.TextBoxSqlArtText.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxSqlArtText.TabIndex = 4
        Me.TextBoxSqlArtText.TabStop = False
        '
        'TextBoxSqlValue1
        '
        Me.TextBoxSqlValue1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSqlValue1.Location = New System.Drawing.Point(129, 171)
        Me.TextBoxSqlValue1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqlValue1.Name = "TextBoxSqlValue1"
        Me.TextBoxSqlValue1.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxSqlValue1.TabIndex = 6
        Me.TextBoxSqlValue1.TabStop = False
        '
        'TextBoxSqlLagerort
        '
        Me.TextBoxSqlLagerort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSqlLagerort.Location = New System.Drawing.Point(129, 147)
        Me.TextBoxSqlLagerort.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqlLagerort.Name = "TextBoxSqlLagerort"
        Me.TextBoxSqlLagerort.Size = New System.Drawing.Size(181, 20)
        Me.TextBoxSqlLagerort.TabIndex = 5
        Me.TextBoxSqlLagerort.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(9, 149)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 13)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "xLagerort"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(9, 101)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "xArtNr"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(9, 125)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "xArtText"
        '
        'GroupPanel6
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.TextBoxSqlTable)
        Me.GroupPanel6.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel6.Location = New System.Drawing.Point(13, 15)
        Me.GroupPanel6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(332, 49)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel6.TabIndex = 22
        Me.GroupPanel6.Text = "t_SQLZieltabelle"
        '
        'TextBoxSqlTable
        '
        Me.TextBoxSqlTable.Location = New System.Drawing.Point(47, 2)
        Me.TextBoxSqlTable.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxSqlTable.Name = "TextBoxSqlTable"
        Me.TextBoxSqlTable.Size = New System.Drawing.Size(228, 20)
        Me.TextBoxSqlTable.TabIndex = 2
        Me.TextBoxSqlTable.TabStop = False
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "SQL Settings"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.GroupPanel3)
        Me.TabControlPanel2.Controls.Add(Me.GroupPanel1)
        Me.TabControlPanel2.Controls.Add(Me.GroupPanel2)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(637, 426)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.TextBoxX_VgHeaderText)
        Me.GroupPanel3.Controls.Add(Me.TB_BTOrder)
        Me.GroupPanel3.Controls.Add(Me.LabelX6)
        Me.GroupPanel3.Controls.Add(Me.LabelX5)
        Me.GroupPanel3.Controls.Add(Me.Button_Default)
        Me.GroupPanel3.Controls.Add(Me.TB_BTInventur)
        Me.GroupPanel3.Controls.Add(Me.LabelX4)
        Me.GroupPanel3.Controls.Add(Me.TB_BTZugang)
        Me.GroupPanel3.Controls.Add(Me.LabelX3)
        Me.GroupPanel3.Controls.Add(Me.TB_BTAbgang)
        Me.GroupPanel3.Controls.Add(Me.LabelX2)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(318, 10)
        Me.GroupPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(311, 352)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 7
        Me.GroupPanel3.Text = "Header Texte"
        '
        'TextBoxX_VgHeaderText
        '
        '
        '
        '
        Me.TextBoxX_VgHeaderText.Border.Class = "TextBoxBorder"
        Me.TextBoxX_VgHeaderText.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_VgHeaderText.FocusHighlightEnabled = True
        Me.TextBoxX_VgHeaderText.Location = New System.Drawing.Point(3, 244)
        Me.TextBoxX_VgHeaderText.Name = "TextBoxX_VgHeaderText"
        Me.TextBoxX_VgHeaderText.PreventEnterBeep = True
        Me.TextBoxX_VgHeaderText.Size = New System.Drawing.Size(199, 20)
        Me.TextBoxX_VgHeaderText.TabIndex = 16
        Me.TextBoxX_VgHeaderText.TabStop = False
        '
        'TB_BTOrder
        '
        '
        '
        '
        Me.TB_BTOrder.Border.Class = "TextBoxBorder"
        Me.TB_BTOrder.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_BTOrder.FocusHighlightEnabled = True
        Me.TB_BTOrder.Location = New System.Drawing.Point(3, 181)
        Me.TB_BTOrder.Name = "TB_BTOrder"
        Me.TB_BTOrder.PreventEnterBeep = True
        Me.TB_BTOrder.Size = New System.Drawing.Size(199, 20)
        Me.TB_BTOrder.TabIndex = 14
        Me.TB_BTOrder.TabStop = False
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(3, 222)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(117, 16)
        Me.LabelX6.TabIndex = 15
        Me.LabelX6.Text = "AddOn Header Text"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(3, 159)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(142, 16)
        Me.LabelX5.TabIndex = 13
        Me.LabelX5.Text = "t_ButtonOrder"
        '
        'Button_Default
        '
        Me.Button_Default.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_Default.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.Button_Default.Location = New System.Drawing.Point(247, 305)
        Me.Button_Default.Name = "Button_Default"
        Me.Button_Default.Size = New System.Drawing.Size(55, 23)
        Me.Button_Default.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button_Default.TabIndex = 12
        Me.Button_Default.Text = "Default"
        '
        'TB_BTInventur
        '
        '
        '
        '
        Me.TB_BTInventur.Border.Class = "TextBoxBorder"
        Me.TB_BTInventur.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_BTInventur.FocusHighlightEnabled = True
        Me.TB_BTInventur.Location = New System.Drawing.Point(3, 133)
        Me.TB_BTInventur.Name = "TB_BTInventur"
        Me.TB_BTInventur.PreventEnterBeep = True
        Me.TB_BTInventur.Size = New System.Drawing.Size(199, 20)
        Me.TB_BTInventur.TabIndex = 11
        Me.TB_BTInventur.TabStop = False
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(3, 111)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(142, 16)
        Me.LabelX4.TabIndex = 10
        Me.LabelX4.Text = "t_ButtonInventur"
        '
        'TB_BTZugang
        '
        '
        '
        '
        Me.TB_BTZugang.Border.Class = "TextBoxBorder"
        Me.TB_BTZugang.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_BTZugang.FocusHighlightEnabled = True
        Me.TB_BTZugang.Location = New System.Drawing.Point(3, 85)
        Me.TB_BTZugang.Name = "TB_BTZugang"
        Me.TB_BTZugang.PreventEnterBeep = True
        Me.TB_BTZugang.Size = New System.Drawing.Size(199, 20)
        Me.TB_BTZugang.TabIndex = 9
        Me.TB_BTZugang.TabStop = False
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(3, 63)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(142, 16)
        Me.LabelX3.TabIndex = 8
        Me.LabelX3.Text = "t_ButtonZugang"
        '
        'TB_BTAbgang
        '
        '
        '
        '
        Me.TB_BTAbgang.Border.Class = "TextBoxBorder"
        Me.TB_BTAbgang.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_BTAbgang.FocusHighlightEnabled = True
        Me.TB_BTAbgang.Location = New System.Drawing.Point(3, 37)
        Me.TB_BTAbgang.Name = "TB_BTAbgang"
        Me.TB_BTAbgang.PreventEnterBeep = True
        Me.TB_BTAbgang.Size = New System.Drawing.Size(199, 20)
        Me.TB_BTAbgang.TabIndex = 7
        Me.TB_BTAbgang.TabStop = False
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(3, 15)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(142, 16)
        Me.LabelX2.TabIndex = 6
        Me.LabelX2.Text = "t_ButtonAbgang"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.CheckBoxX_FreeArtNr)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(3, 107)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(311, 93)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 6
        '
        'CheckBoxX_FreeArtNr
        '
        Me.CheckBoxX_FreeArtNr.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_FreeArtNr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_FreeArtNr.Location = New System.Drawing.Point(3, 15)
        Me.CheckBoxX_FreeArtNr.Name = "CheckBoxX_FreeArtNr"
        Me.CheckBoxX_FreeArtNr.Size = New System.Drawing.Size(134, 23)
        Me.CheckBoxX_FreeArtNr.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_FreeArtNr.TabIndex = 5
        Me.CheckBoxX_FreeArtNr.TabStop = False
        Me.CheckBoxX_FreeArtNr.Text = "t_FreieArtNrerlaubt"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.CheckBoxX_ChangeUser)
        Me.GroupPanel2.Controls.Add(Me.LabelX1)
        Me.GroupPanel2.Controls.Add(Me.TextBox_User)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 10)
        Me.GroupPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(311, 93)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 2
        '
        'CheckBoxX_ChangeUser
        '
        Me.CheckBoxX_ChangeUser.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX_ChangeUser.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_ChangeUser.Location = New System.Drawing.Point(3, 15)
        Me.CheckBoxX_ChangeUser.Name = "CheckBoxX_ChangeUser"
        Me.CheckBoxX_ChangeUser.Size = New System.Drawing.Size(180, 23)
        Me.CheckBoxX_ChangeUser.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX_ChangeUser.TabIndex = 5
        Me.CheckBoxX_ChangeUser.TabStop = False
        Me.CheckBoxX_ChangeUser.Text = "t_Userwechsel_Verboten"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(3, 44)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(80, 23)
        Me.LabelX1.TabIndex = 3
        Me.LabelX1.Text = "User"
        '
        'TextBox_User
        '
        '
        '
        '
        Me.TextBox_User.Border.Class = "TextBoxBorder"
        Me.TextBox_User.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBox_User.FocusHighlightEnabled = True
        Me.TextBox_User.Location = New System.Drawing.Point(89, 44)
        Me.TextBox_User.Name = "TextBox_User"
        Me.TextBox_User.PreventEnterBeep = True
        Me.TextBox_User.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_User.TabIndex = 4
        Me.TextBox_User.TabStop = False
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "Addon"
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 505)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(655, 50)
        Me.ButtonX_Exit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Exit.TabIndex = 21
        Me.ButtonX_Exit.Text = "OK / Exit"
        '
        'LabelX_Note1
        '
        '
        '
        '
        Me.LabelX_Note1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Note1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX_Note1.Location = New System.Drawing.Point(9, 467)
        Me.LabelX_Note1.Name = "LabelX_Note1"
        Me.LabelX_Note1.Size = New System.Drawing.Size(345, 23)
        Me.LabelX_Note1.TabIndex = 22
        Me.LabelX_Note1.Text = "t_Aenderungen_neu_starten"
        '
        'Form_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 555)
        Me.Controls.Add(Me.LabelX_Note1)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Setup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.GroupPanel7.ResumeLayout(False)
        Me.GroupPanel7.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.TabControlPanel2.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX_Note1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBox_User As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxX_ChangeUser As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CheckBoxX_FreeArtNr As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TB_BTInventur As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_BTZugang As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_BTAbgang As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Button_Default As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TB_BTOrder As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_VgHeaderText As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSQLTypId As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSqLDate As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSqlUser As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSqlVG01 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSqlArtNr As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSqlArtText As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSqlValue1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSqlLagerort As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxSqlTable As System.Windows.Forms.TextBox
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Public myDGV As System.Windows.Forms.DataGridView
End Class
