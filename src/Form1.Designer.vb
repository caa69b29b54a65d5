Partial Public Class Form1
  Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.TB_User = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.PanelDemo = New System.Windows.Forms.Panel()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.dgv1 = New System.Windows.Forms.DataGridView()
    Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
    Me.XTypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.XUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.xDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.xTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.xArtNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.xArtText = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.xLagerort = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.xValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.xVG01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.DataSet1 = New System.Data.DataSet()
    Me.DataTable1 = New System.Data.DataTable()
    Me.DataColumn1 = New System.Data.DataColumn()
    Me.DataColumn2 = New System.Data.DataColumn()
    Me.DataColumn3 = New System.Data.DataColumn()
    Me.DataColumn4 = New System.Data.DataColumn()
    Me.DataColumn5 = New System.Data.DataColumn()
    Me.DataColumn6 = New System.Data.DataColumn()
    Me.DataColumn7 = New System.Data.DataColumn()
    Me.DataColumn8 = New System.Data.DataColumn()
    Me.DataColumn9 = New System.Data.DataColumn()
    Me.BT_Abgang = New DevComponents.DotNetBar.ButtonX()
    Me.BT_Zugang = New DevComponents.DotNetBar.ButtonX()
    Me.BT_Inventur = New DevComponents.DotNetBar.ButtonX()
    Me.Bar1 = New DevComponents.DotNetBar.Bar()
    Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
    Me.BT_StartSql = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem_Service = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem_Debug = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem_Settings = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
    Me.Label_Version = New DevComponents.DotNetBar.LabelItem()
    Me.GroupPanel_Aktion = New DevComponents.DotNetBar.Controls.GroupPanel()
    Me.GroupPanel_Automenge = New DevComponents.DotNetBar.Controls.GroupPanel()
    Me.TextBoxX_Automenge = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.CheckBox_Automenge = New DevComponents.DotNetBar.Controls.CheckBoxX()
    Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
    Me.LabelX_Menge = New DevComponents.DotNetBar.LabelX()
    Me.BT_OK = New DevComponents.DotNetBar.ButtonX()
    Me.TB_Menge = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.Label_Bestand = New DevComponents.DotNetBar.LabelX()
    Me.Label_Lagerort = New DevComponents.DotNetBar.LabelX()
    Me.Label_ArtText = New DevComponents.DotNetBar.LabelX()
    Me.TB_AText = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TB_ANr = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.Label_ArtNr = New DevComponents.DotNetBar.LabelX()
    Me.TB_Bestand = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TB_Lagerort = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TB_Vorgang = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.LabelX_Vg = New DevComponents.DotNetBar.LabelX()
    Me.PanelEx_Sql = New DevComponents.DotNetBar.PanelEx()
    Me.RB_SqlConnection = New System.Windows.Forms.RadioButton()
    Me.BT_Order = New DevComponents.DotNetBar.ButtonX()
    Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
    Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
    Me.ComboBox_Order = New System.Windows.Forms.ComboBox()
    Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
    Me.RadioButton_US = New DevComponents.DotNetBar.Controls.CheckBoxX()
    Me.RadioButton_DE = New DevComponents.DotNetBar.Controls.CheckBoxX()
    Me.ComboBox_Umlagerung = New System.Windows.Forms.ComboBox()
    Me.ComboBox_Inventur = New System.Windows.Forms.ComboBox()
    Me.ComboBox_Zugang = New System.Windows.Forms.ComboBox()
    Me.ComboBox_Abgang = New System.Windows.Forms.ComboBox()
    Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
    Me.Panel_SQLError = New System.Windows.Forms.Panel()
    Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
    Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
    Me.BindingNavigatorEx1 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
    Me.BindingNavigatorAddNewItem = New DevComponents.DotNetBar.ButtonItem()
    Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem()
    Me.BindingNavigatorDeleteItem = New DevComponents.DotNetBar.ButtonItem()
    Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem()
    Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem()
    Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem()
    Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem()
    Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
    Me.ButtonItem_Resize = New DevComponents.DotNetBar.ButtonItem()
    Me.TextBoxX_ArtFile = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.TextBoxX_BuchFile = New DevComponents.DotNetBar.Controls.TextBoxX()
    Me.Label_Date = New DevComponents.DotNetBar.LabelX()
    Me.Label_Time = New DevComponents.DotNetBar.LabelX()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
    Me.PanelDemo.SuspendLayout()
    CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupPanel_Aktion.SuspendLayout()
    Me.GroupPanel_Automenge.SuspendLayout()
    Me.PanelEx_Sql.SuspendLayout()
    Me.GroupPanel1.SuspendLayout()
    Me.PanelEx1.SuspendLayout()
    Me.GroupPanel3.SuspendLayout()
    Me.Panel_SQLError.SuspendLayout()
    Me.PanelEx2.SuspendLayout()
    CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupPanel2.SuspendLayout()
    Me.SuspendLayout()
    '
    'StyleManager1
    '
    Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Windows7Blue
    Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
    '
    'Label1
    '
    Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(342, 651)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(76, 13)
    Me.Label1.TabIndex = 16
    Me.Label1.Text = "t_Artikeltabelle"
    '
    'Label2
    '
    Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(7, 651)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(91, 13)
    Me.Label2.TabIndex = 17
    Me.Label2.Text = "t_Buchungsdaten"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.BackColor = System.Drawing.Color.Transparent
    Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(3, 8)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(29, 13)
    Me.Label7.TabIndex = 13
    Me.Label7.Text = "User"
    '
    'TB_User
    '
    '
    '
    '
    Me.TB_User.Border.Class = "TextBoxBorder"
    Me.TB_User.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TB_User.DisabledBackColor = System.Drawing.Color.White
    Me.TB_User.FocusHighlightEnabled = True
    Me.TB_User.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TB_User.Location = New System.Drawing.Point(153, 3)
    Me.TB_User.Margin = New System.Windows.Forms.Padding(2)
    Me.TB_User.Name = "TB_User"
    Me.TB_User.PreventEnterBeep = True
    Me.TB_User.Size = New System.Drawing.Size(159, 23)
    Me.TB_User.TabIndex = 0
    '
    'PanelDemo
    '
    Me.PanelDemo.BackColor = System.Drawing.Color.Black
    Me.PanelDemo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.PanelDemo.Controls.Add(Me.Label3)
    Me.PanelDemo.Location = New System.Drawing.Point(108, 206)
    Me.PanelDemo.Name = "PanelDemo"
    Me.PanelDemo.Size = New System.Drawing.Size(449, 39)
    Me.PanelDemo.TabIndex = 67
    Me.PanelDemo.Visible = False
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.BackColor = System.Drawing.Color.Black
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Red
    Me.Label3.Location = New System.Drawing.Point(37, 6)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(375, 20)
    Me.Label3.TabIndex = 14
    Me.Label3.Text = "DemoVersion - Demo Version - Demo Version"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'dgv1
    '
    Me.dgv1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgv1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
    Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgv1.Cursor = System.Windows.Forms.Cursors.No
    DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.dgv1.DefaultCellStyle = DataGridViewCellStyle10
    Me.dgv1.Location = New System.Drawing.Point(206, 63)
    Me.dgv1.Name = "dgv1"
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgv1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
    Me.dgv1.RowTemplate.Height = 24
    Me.dgv1.Size = New System.Drawing.Size(194, 153)
    Me.dgv1.TabIndex = 66
    Me.dgv1.TabStop = False
    Me.dgv1.Visible = False
    '
    'DataGridViewX1
    '
    Me.DataGridViewX1.AllowUserToAddRows = False
    Me.DataGridViewX1.AllowUserToDeleteRows = False
    Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DataGridViewX1.AutoGenerateColumns = False
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
    Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.XTypDataGridViewTextBoxColumn, Me.XUserDataGridViewTextBoxColumn, Me.xDate, Me.xTime, Me.xArtNr, Me.xArtText, Me.xLagerort, Me.xValue, Me.xVG01})
    Me.DataGridViewX1.DataSource = Me.BindingSource1
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle6
    Me.DataGridViewX1.EnableHeadersVisualStyles = False
    Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
    Me.DataGridViewX1.Location = New System.Drawing.Point(2, 37)
    Me.DataGridViewX1.Margin = New System.Windows.Forms.Padding(2)
    Me.DataGridViewX1.Name = "DataGridViewX1"
    Me.DataGridViewX1.ReadOnly = True
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGridViewX1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
    Me.DataGridViewX1.RowTemplate.Height = 24
    Me.DataGridViewX1.Size = New System.Drawing.Size(1003, 255)
    Me.DataGridViewX1.TabIndex = 0
    Me.DataGridViewX1.TabStop = False
    '
    'XTypDataGridViewTextBoxColumn
    '
    Me.XTypDataGridViewTextBoxColumn.DataPropertyName = "xTyp"
    Me.XTypDataGridViewTextBoxColumn.HeaderText = "Typ"
    Me.XTypDataGridViewTextBoxColumn.Name = "XTypDataGridViewTextBoxColumn"
    Me.XTypDataGridViewTextBoxColumn.ReadOnly = True
    '
    'XUserDataGridViewTextBoxColumn
    '
    Me.XUserDataGridViewTextBoxColumn.DataPropertyName = "xUser"
    Me.XUserDataGridViewTextBoxColumn.HeaderText = "User"
    Me.XUserDataGridViewTextBoxColumn.Name = "XUserDataGridViewTextBoxColumn"
    Me.XUserDataGridViewTextBoxColumn.ReadOnly = True
    '
    'xDate
    '
    Me.xDate.DataPropertyName = "xDate"
    Me.xDate.HeaderText = "t_Datum"
    Me.xDate.Name = "xDate"
    Me.xDate.ReadOnly = True
    '
    'xTime
    '
    Me.xTime.DataPropertyName = "xTime"
    DataGridViewCellStyle7.Format = "T"
    DataGridViewCellStyle7.NullValue = Nothing
    Me.xTime.DefaultCellStyle = DataGridViewCellStyle7
    Me.xTime.HeaderText = "t_Zeit"
    Me.xTime.Name = "xTime"
    Me.xTime.ReadOnly = True
    '
    'xArtNr
    '
    Me.xArtNr.DataPropertyName = "xArtNr"
    Me.xArtNr.HeaderText = "t_ArtNr"
    Me.xArtNr.Name = "xArtNr"
    Me.xArtNr.ReadOnly = True
    '
    'xArtText
    '
    Me.xArtText.DataPropertyName = "xArtText"
    Me.xArtText.HeaderText = "ArtText"
    Me.xArtText.Name = "xArtText"
    Me.xArtText.ReadOnly = True
    '
    'xLagerort
    '
    Me.xLagerort.DataPropertyName = "xLagerort"
    Me.xLagerort.HeaderText = "t_Lagerort"
    Me.xLagerort.Name = "xLagerort"
    Me.xLagerort.ReadOnly = True
    '
    'xValue
    '
    Me.xValue.DataPropertyName = "xValue"
    Me.xValue.HeaderText = "t_Menge"
    Me.xValue.Name = "xValue"
    Me.xValue.ReadOnly = True
    '
    'xVG01
    '
    Me.xVG01.DataPropertyName = "xVG01"
    Me.xVG01.HeaderText = "t_VG01"
    Me.xVG01.Name = "xVG01"
    Me.xVG01.ReadOnly = True
    '
    'BindingSource1
    '
    Me.BindingSource1.DataMember = "Table1"
    Me.BindingSource1.DataSource = Me.DataSet1
    '
    'DataSet1
    '
    Me.DataSet1.DataSetName = "NewDataSet"
    Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
    '
    'DataTable1
    '
    Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9})
    Me.DataTable1.TableName = "Table1"
    '
    'DataColumn1
    '
    Me.DataColumn1.AllowDBNull = False
    Me.DataColumn1.Caption = "Typ"
    Me.DataColumn1.ColumnName = "xTyp"
    '
    'DataColumn2
    '
    Me.DataColumn2.Caption = "User"
    Me.DataColumn2.ColumnName = "xUser"
    '
    'DataColumn3
    '
    Me.DataColumn3.Caption = "Date"
    Me.DataColumn3.ColumnName = "xDate"
    '
    'DataColumn4
    '
    Me.DataColumn4.Caption = "Time"
    Me.DataColumn4.ColumnName = "xTime"
    '
    'DataColumn5
    '
    Me.DataColumn5.Caption = "ArtNr"
    Me.DataColumn5.ColumnName = "xArtNr"
    '
    'DataColumn6
    '
    Me.DataColumn6.Caption = "Lagerort"
    Me.DataColumn6.ColumnName = "xLagerort"
    '
    'DataColumn7
    '
    Me.DataColumn7.Caption = "Value"
    Me.DataColumn7.ColumnName = "xValue"
    Me.DataColumn7.DataType = GetType(Decimal)
    '
    'DataColumn8
    '
    Me.DataColumn8.Caption = "VG01"
    Me.DataColumn8.ColumnName = "xVG01"
    '
    'DataColumn9
    '
    Me.DataColumn9.Caption = "ArtText"
    Me.DataColumn9.ColumnName = "xArtText"
    '
    'BT_Abgang
    '
    Me.BT_Abgang.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BT_Abgang.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.BT_Abgang.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BT_Abgang.Location = New System.Drawing.Point(6, 2)
    Me.BT_Abgang.Margin = New System.Windows.Forms.Padding(2)
    Me.BT_Abgang.Name = "BT_Abgang"
    Me.BT_Abgang.Size = New System.Drawing.Size(121, 33)
    Me.BT_Abgang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.BT_Abgang.TabIndex = 2
    Me.BT_Abgang.Text = "t_Abgang"
    '
    'BT_Zugang
    '
    Me.BT_Zugang.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BT_Zugang.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.BT_Zugang.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BT_Zugang.Location = New System.Drawing.Point(131, 2)
    Me.BT_Zugang.Margin = New System.Windows.Forms.Padding(2)
    Me.BT_Zugang.Name = "BT_Zugang"
    Me.BT_Zugang.Size = New System.Drawing.Size(121, 33)
    Me.BT_Zugang.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.BT_Zugang.TabIndex = 3
    Me.BT_Zugang.Text = "t_Zugang"
    '
    'BT_Inventur
    '
    Me.BT_Inventur.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BT_Inventur.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.BT_Inventur.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BT_Inventur.Location = New System.Drawing.Point(256, 2)
    Me.BT_Inventur.Margin = New System.Windows.Forms.Padding(2)
    Me.BT_Inventur.Name = "BT_Inventur"
    Me.BT_Inventur.Size = New System.Drawing.Size(121, 33)
    Me.BT_Inventur.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.BT_Inventur.TabIndex = 4
    Me.BT_Inventur.Text = "t_Inventur"
    '
    'Bar1
    '
    Me.Bar1.AntiAlias = True
    Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
    Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem1, Me.ButtonItem13, Me.ButtonItem5, Me.Label_Version})
    Me.Bar1.ItemSpacing = 10
    Me.Bar1.Location = New System.Drawing.Point(0, 0)
    Me.Bar1.Margin = New System.Windows.Forms.Padding(2)
    Me.Bar1.Name = "Bar1"
    Me.Bar1.Size = New System.Drawing.Size(1026, 25)
    Me.Bar1.Stretch = True
    Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.Bar1.TabIndex = 0
    Me.Bar1.TabStop = False
    Me.Bar1.Text = "Bar1"
    '
    'ButtonItem7
    '
    Me.ButtonItem7.AutoExpandOnClick = True
    Me.ButtonItem7.Name = "ButtonItem7"
    Me.ButtonItem7.ShowSubItems = False
    Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem9, Me.ButtonItem8, Me.BT_StartSql, Me.ButtonItem10})
    Me.ButtonItem7.Text = "t_Datei"
    '
    'ButtonItem4
    '
    Me.ButtonItem4.Name = "ButtonItem4"
    Me.ButtonItem4.Text = "XLS CSV Daten laden"
    '
    'ButtonItem9
    '
    Me.ButtonItem9.BeginGroup = True
    Me.ButtonItem9.Image = CType(resources.GetObject("ButtonItem9.Image"), System.Drawing.Image)
    Me.ButtonItem9.Name = "ButtonItem9"
    Me.ButtonItem9.Text = "Tabelle Seitenansicht"
    '
    'ButtonItem8
    '
    Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
    Me.ButtonItem8.Name = "ButtonItem8"
    Me.ButtonItem8.Text = "Tabelle Drucken"
    '
    'BT_StartSql
    '
    Me.BT_StartSql.BeginGroup = True
    Me.BT_StartSql.Image = CType(resources.GetObject("BT_StartSql.Image"), System.Drawing.Image)
    Me.BT_StartSql.Name = "BT_StartSql"
    Me.BT_StartSql.Text = "Start SQL Mode: Connect"
    '
    'ButtonItem10
    '
    Me.ButtonItem10.BeginGroup = True
    Me.ButtonItem10.Image = CType(resources.GetObject("ButtonItem10.Image"), System.Drawing.Image)
    Me.ButtonItem10.Name = "ButtonItem10"
    Me.ButtonItem10.Text = "Exit"
    '
    'ButtonItem1
    '
    Me.ButtonItem1.AutoExpandOnClick = True
    Me.ButtonItem1.Name = "ButtonItem1"
    Me.ButtonItem1.ShowSubItems = False
    Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem11, Me.ButtonItem2, Me.ButtonItem3})
    Me.ButtonItem1.Text = "t_Daten"
    '
    'ButtonItem11
    '
    Me.ButtonItem11.Name = "ButtonItem11"
    Me.ButtonItem11.Text = "Artikeltabelle festlegen"
    '
    'ButtonItem2
    '
    Me.ButtonItem2.Name = "ButtonItem2"
    Me.ButtonItem2.Text = "Artikeltabelle anzeigen"
    '
    'ButtonItem3
    '
    Me.ButtonItem3.BeginGroup = True
    Me.ButtonItem3.Name = "ButtonItem3"
    Me.ButtonItem3.Text = "Erfassungsdaten festlegen"
    '
    'ButtonItem13
    '
    Me.ButtonItem13.AutoExpandOnClick = True
    Me.ButtonItem13.Name = "ButtonItem13"
    Me.ButtonItem13.ShowSubItems = False
    Me.ButtonItem13.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_Service, Me.ButtonItem_Debug, Me.ButtonItem_Settings})
    Me.ButtonItem13.Text = "Extras"
    '
    'ButtonItem_Service
    '
    Me.ButtonItem_Service.Name = "ButtonItem_Service"
    Me.ButtonItem_Service.Text = "Service Path"
    '
    'ButtonItem_Debug
    '
    Me.ButtonItem_Debug.AutoCheckOnClick = True
    Me.ButtonItem_Debug.Name = "ButtonItem_Debug"
    Me.ButtonItem_Debug.Text = "Debug Mode"
    '
    'ButtonItem_Settings
    '
    Me.ButtonItem_Settings.BeginGroup = True
    Me.ButtonItem_Settings.Image = CType(resources.GetObject("ButtonItem_Settings.Image"), System.Drawing.Image)
    Me.ButtonItem_Settings.Name = "ButtonItem_Settings"
    Me.ButtonItem_Settings.Text = "Settings"
    '
    'ButtonItem5
    '
    Me.ButtonItem5.AutoExpandOnClick = True
    Me.ButtonItem5.Name = "ButtonItem5"
    Me.ButtonItem5.ShowSubItems = False
    Me.ButtonItem5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem6})
    Me.ButtonItem5.Text = "?"
    '
    'ButtonItem6
    '
    Me.ButtonItem6.BeginGroup = True
    Me.ButtonItem6.Name = "ButtonItem6"
    Me.ButtonItem6.Text = "Info"
    '
    'Label_Version
    '
    Me.Label_Version.BeginGroup = True
    Me.Label_Version.Name = "Label_Version"
    Me.Label_Version.Text = "t_Version"
    '
    'GroupPanel_Aktion
    '
    Me.GroupPanel_Aktion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupPanel_Aktion.CanvasColor = System.Drawing.SystemColors.Control
    Me.GroupPanel_Aktion.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
    Me.GroupPanel_Aktion.Controls.Add(Me.GroupPanel_Automenge)
    Me.GroupPanel_Aktion.Controls.Add(Me.ButtonX1)
    Me.GroupPanel_Aktion.Controls.Add(Me.LabelX_Menge)
    Me.GroupPanel_Aktion.Controls.Add(Me.BT_OK)
    Me.GroupPanel_Aktion.Controls.Add(Me.TB_Menge)
    Me.GroupPanel_Aktion.Controls.Add(Me.Label_Bestand)
    Me.GroupPanel_Aktion.Controls.Add(Me.Label_Lagerort)
    Me.GroupPanel_Aktion.Controls.Add(Me.Label_ArtText)
    Me.GroupPanel_Aktion.Controls.Add(Me.TB_AText)
    Me.GroupPanel_Aktion.Controls.Add(Me.TB_ANr)
    Me.GroupPanel_Aktion.Controls.Add(Me.Label_ArtNr)
    Me.GroupPanel_Aktion.Controls.Add(Me.TB_Bestand)
    Me.GroupPanel_Aktion.Controls.Add(Me.TB_Lagerort)
    Me.GroupPanel_Aktion.Controls.Add(Me.TB_Vorgang)
    Me.GroupPanel_Aktion.Controls.Add(Me.LabelX_Vg)
    Me.GroupPanel_Aktion.Controls.Add(Me.TB_User)
    Me.GroupPanel_Aktion.Controls.Add(Me.Label7)
    Me.GroupPanel_Aktion.DisabledBackColor = System.Drawing.Color.Empty
    Me.GroupPanel_Aktion.Enabled = False
    Me.GroupPanel_Aktion.Location = New System.Drawing.Point(7, 112)
    Me.GroupPanel_Aktion.Margin = New System.Windows.Forms.Padding(2)
    Me.GroupPanel_Aktion.Name = "GroupPanel_Aktion"
    Me.GroupPanel_Aktion.Size = New System.Drawing.Size(1013, 169)
    '
    '
    '
    Me.GroupPanel_Aktion.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.GroupPanel_Aktion.Style.BackColorGradientAngle = 90
    Me.GroupPanel_Aktion.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.GroupPanel_Aktion.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.GroupPanel_Aktion.Style.BorderBottomWidth = 1
    Me.GroupPanel_Aktion.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.GroupPanel_Aktion.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.GroupPanel_Aktion.Style.BorderLeftWidth = 1
    Me.GroupPanel_Aktion.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.GroupPanel_Aktion.Style.BorderRightWidth = 1
    Me.GroupPanel_Aktion.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.GroupPanel_Aktion.Style.BorderTopWidth = 1
    Me.GroupPanel_Aktion.Style.CornerDiameter = 4
    Me.GroupPanel_Aktion.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
    Me.GroupPanel_Aktion.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
    Me.GroupPanel_Aktion.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.GroupPanel_Aktion.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
    '
    '
    '
    Me.GroupPanel_Aktion.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
    '
    '
    '
    Me.GroupPanel_Aktion.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.GroupPanel_Aktion.TabIndex = 0
    '
    'GroupPanel_Automenge
    '
    Me.GroupPanel_Automenge.CanvasColor = System.Drawing.SystemColors.Control
    Me.GroupPanel_Automenge.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
    Me.GroupPanel_Automenge.Controls.Add(Me.TextBoxX_Automenge)
    Me.GroupPanel_Automenge.Controls.Add(Me.CheckBox_Automenge)
    Me.GroupPanel_Automenge.DisabledBackColor = System.Drawing.Color.Empty
    Me.GroupPanel_Automenge.Location = New System.Drawing.Point(830, 3)
    Me.GroupPanel_Automenge.Name = "GroupPanel_Automenge"
    Me.GroupPanel_Automenge.Size = New System.Drawing.Size(174, 46)
    '
    '
    '
    Me.GroupPanel_Automenge.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.GroupPanel_Automenge.Style.BackColorGradientAngle = 90
    Me.GroupPanel_Automenge.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.GroupPanel_Automenge.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.GroupPanel_Automenge.Style.BorderBottomWidth = 1
    Me.GroupPanel_Automenge.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.GroupPanel_Automenge.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.GroupPanel_Automenge.Style.BorderLeftWidth = 1
    Me.GroupPanel_Automenge.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.GroupPanel_Automenge.Style.BorderRightWidth = 1
    Me.GroupPanel_Automenge.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
    Me.GroupPanel_Automenge.Style.BorderTopWidth = 1
    Me.GroupPanel_Automenge.Style.CornerDiameter = 4
    Me.GroupPanel_Automenge.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
    Me.GroupPanel_Automenge.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
    Me.GroupPanel_Automenge.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.GroupPanel_Automenge.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
    '
    '
    '
    Me.GroupPanel_Automenge.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
    '
    '
    '
    Me.GroupPanel_Automenge.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.GroupPanel_Automenge.TabIndex = 47
    '
    'TextBoxX_Automenge
    '
    '
    '
    '
    Me.TextBoxX_Automenge.Border.Class = "TextBoxBorder"
    Me.TextBoxX_Automenge.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TextBoxX_Automenge.Location = New System.Drawing.Point(110, 7)
    Me.TextBoxX_Automenge.Name = "TextBoxX_Automenge"
    Me.TextBoxX_Automenge.PreventEnterBeep = True
    Me.TextBoxX_Automenge.Size = New System.Drawing.Size(49, 20)
    Me.TextBoxX_Automenge.TabIndex = 34
    Me.TextBoxX_Automenge.TabStop = False
    Me.TextBoxX_Automenge.Text = "1"
    Me.TextBoxX_Automenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'CheckBox_Automenge
    '
    Me.CheckBox_Automenge.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.CheckBox_Automenge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.CheckBox_Automenge.Location = New System.Drawing.Point(3, 5)
    Me.CheckBox_Automenge.Name = "CheckBox_Automenge"
    Me.CheckBox_Automenge.Size = New System.Drawing.Size(100, 23)
    Me.CheckBox_Automenge.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.CheckBox_Automenge.TabIndex = 33
    Me.CheckBox_Automenge.TabStop = False
    Me.CheckBox_Automenge.Text = "t_Automenge"
    '
    'ButtonX1
    '
    Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.ButtonX1.Location = New System.Drawing.Point(391, 56)
    Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2)
    Me.ButtonX1.Name = "ButtonX1"
    Me.ButtonX1.Size = New System.Drawing.Size(28, 28)
    Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.ButtonX1.TabIndex = 46
    Me.ButtonX1.Text = "..."
    '
    'LabelX_Menge
    '
    Me.LabelX_Menge.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.LabelX_Menge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX_Menge.Location = New System.Drawing.Point(646, 3)
    Me.LabelX_Menge.Name = "LabelX_Menge"
    Me.LabelX_Menge.Size = New System.Drawing.Size(75, 23)
    Me.LabelX_Menge.TabIndex = 45
    Me.LabelX_Menge.Text = "t_Menge"
    '
    'BT_OK
    '
    Me.BT_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BT_OK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.BT_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BT_OK.Location = New System.Drawing.Point(526, 60)
    Me.BT_OK.Margin = New System.Windows.Forms.Padding(2)
    Me.BT_OK.Name = "BT_OK"
    Me.BT_OK.Size = New System.Drawing.Size(204, 67)
    Me.BT_OK.TabIndex = 44
    Me.BT_OK.Text = "Save / OK"
    '
    'TB_Menge
    '
    '
    '
    '
    Me.TB_Menge.Border.Class = "TextBoxBorder"
    Me.TB_Menge.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TB_Menge.DisabledBackColor = System.Drawing.Color.White
    Me.TB_Menge.FocusHighlightEnabled = True
    Me.TB_Menge.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TB_Menge.Location = New System.Drawing.Point(646, 28)
    Me.TB_Menge.Margin = New System.Windows.Forms.Padding(2)
    Me.TB_Menge.Name = "TB_Menge"
    Me.TB_Menge.PreventEnterBeep = True
    Me.TB_Menge.Size = New System.Drawing.Size(84, 28)
    Me.TB_Menge.TabIndex = 43
    Me.TB_Menge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Label_Bestand
    '
    Me.Label_Bestand.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.Label_Bestand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.Label_Bestand.Location = New System.Drawing.Point(526, 3)
    Me.Label_Bestand.Name = "Label_Bestand"
    Me.Label_Bestand.Size = New System.Drawing.Size(75, 23)
    Me.Label_Bestand.TabIndex = 42
    Me.Label_Bestand.Text = "t_Bestand"
    '
    'Label_Lagerort
    '
    Me.Label_Lagerort.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.Label_Lagerort.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.Label_Lagerort.Location = New System.Drawing.Point(6, 132)
    Me.Label_Lagerort.Name = "Label_Lagerort"
    Me.Label_Lagerort.Size = New System.Drawing.Size(75, 23)
    Me.Label_Lagerort.TabIndex = 41
    Me.Label_Lagerort.Text = "t_Lagerort"
    '
    'Label_ArtText
    '
    Me.Label_ArtText.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.Label_ArtText.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.Label_ArtText.Location = New System.Drawing.Point(6, 86)
    Me.Label_ArtText.Name = "Label_ArtText"
    Me.Label_ArtText.Size = New System.Drawing.Size(75, 23)
    Me.Label_ArtText.TabIndex = 40
    Me.Label_ArtText.Text = "Art Text"
    '
    'TB_AText
    '
    '
    '
    '
    Me.TB_AText.Border.Class = "TextBoxBorder"
    Me.TB_AText.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TB_AText.DisabledBackColor = System.Drawing.Color.White
    Me.TB_AText.FocusHighlightEnabled = True
    Me.TB_AText.Location = New System.Drawing.Point(153, 88)
    Me.TB_AText.Margin = New System.Windows.Forms.Padding(2)
    Me.TB_AText.Multiline = True
    Me.TB_AText.Name = "TB_AText"
    Me.TB_AText.PreventEnterBeep = True
    Me.TB_AText.ReadOnly = True
    Me.TB_AText.Size = New System.Drawing.Size(234, 43)
    Me.TB_AText.TabIndex = 36
    Me.TB_AText.TabStop = False
    '
    'TB_ANr
    '
    '
    '
    '
    Me.TB_ANr.Border.Class = "TextBoxBorder"
    Me.TB_ANr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TB_ANr.DisabledBackColor = System.Drawing.Color.White
    Me.TB_ANr.FocusHighlightEnabled = True
    Me.TB_ANr.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TB_ANr.Location = New System.Drawing.Point(153, 56)
    Me.TB_ANr.Margin = New System.Windows.Forms.Padding(2)
    Me.TB_ANr.Name = "TB_ANr"
    Me.TB_ANr.PreventEnterBeep = True
    Me.TB_ANr.Size = New System.Drawing.Size(234, 28)
    Me.TB_ANr.TabIndex = 35
    '
    'Label_ArtNr
    '
    Me.Label_ArtNr.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.Label_ArtNr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.Label_ArtNr.Location = New System.Drawing.Point(6, 60)
    Me.Label_ArtNr.Name = "Label_ArtNr"
    Me.Label_ArtNr.Size = New System.Drawing.Size(75, 23)
    Me.Label_ArtNr.TabIndex = 39
    Me.Label_ArtNr.Text = "t_ArtNr"
    '
    'TB_Bestand
    '
    '
    '
    '
    Me.TB_Bestand.Border.Class = "TextBoxBorder"
    Me.TB_Bestand.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TB_Bestand.DisabledBackColor = System.Drawing.Color.White
    Me.TB_Bestand.FocusHighlightEnabled = True
    Me.TB_Bestand.Location = New System.Drawing.Point(526, 35)
    Me.TB_Bestand.Margin = New System.Windows.Forms.Padding(2)
    Me.TB_Bestand.Name = "TB_Bestand"
    Me.TB_Bestand.PreventEnterBeep = True
    Me.TB_Bestand.ReadOnly = True
    Me.TB_Bestand.Size = New System.Drawing.Size(84, 20)
    Me.TB_Bestand.TabIndex = 38
    Me.TB_Bestand.TabStop = False
    Me.TB_Bestand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.TB_Bestand.WatermarkImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TB_Lagerort
    '
    '
    '
    '
    Me.TB_Lagerort.Border.Class = "TextBoxBorder"
    Me.TB_Lagerort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TB_Lagerort.DisabledBackColor = System.Drawing.Color.White
    Me.TB_Lagerort.FocusHighlightEnabled = True
    Me.TB_Lagerort.Location = New System.Drawing.Point(153, 135)
    Me.TB_Lagerort.Margin = New System.Windows.Forms.Padding(2)
    Me.TB_Lagerort.Name = "TB_Lagerort"
    Me.TB_Lagerort.PreventEnterBeep = True
    Me.TB_Lagerort.ReadOnly = True
    Me.TB_Lagerort.Size = New System.Drawing.Size(234, 20)
    Me.TB_Lagerort.TabIndex = 37
    Me.TB_Lagerort.TabStop = False
    '
    'TB_Vorgang
    '
    '
    '
    '
    Me.TB_Vorgang.Border.Class = "TextBoxBorder"
    Me.TB_Vorgang.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TB_Vorgang.FocusHighlightEnabled = True
    Me.TB_Vorgang.Location = New System.Drawing.Point(153, 31)
    Me.TB_Vorgang.Name = "TB_Vorgang"
    Me.TB_Vorgang.PreventEnterBeep = True
    Me.TB_Vorgang.Size = New System.Drawing.Size(234, 20)
    Me.TB_Vorgang.TabIndex = 33
    '
    'LabelX_Vg
    '
    Me.LabelX_Vg.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.LabelX_Vg.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX_Vg.Location = New System.Drawing.Point(6, 28)
    Me.LabelX_Vg.Name = "LabelX_Vg"
    Me.LabelX_Vg.Size = New System.Drawing.Size(114, 23)
    Me.LabelX_Vg.TabIndex = 34
    Me.LabelX_Vg.Text = "LabelX_Vg"
    '
    'PanelEx_Sql
    '
    Me.PanelEx_Sql.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx_Sql.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
    Me.PanelEx_Sql.Controls.Add(Me.RB_SqlConnection)
    Me.PanelEx_Sql.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx_Sql.Location = New System.Drawing.Point(830, 3)
    Me.PanelEx_Sql.Name = "PanelEx_Sql"
    Me.PanelEx_Sql.Size = New System.Drawing.Size(174, 26)
    Me.PanelEx_Sql.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx_Sql.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx_Sql.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx_Sql.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx_Sql.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx_Sql.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx_Sql.Style.GradientAngle = 90
    Me.PanelEx_Sql.TabIndex = 26
    Me.PanelEx_Sql.Visible = False
    '
    'RB_SqlConnection
    '
    Me.RB_SqlConnection.AutoCheck = False
    Me.RB_SqlConnection.AutoSize = True
    Me.RB_SqlConnection.BackColor = System.Drawing.Color.Transparent
    Me.RB_SqlConnection.Checked = True
    Me.RB_SqlConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RB_SqlConnection.Location = New System.Drawing.Point(3, 3)
    Me.RB_SqlConnection.Name = "RB_SqlConnection"
    Me.RB_SqlConnection.Size = New System.Drawing.Size(119, 17)
    Me.RB_SqlConnection.TabIndex = 2
    Me.RB_SqlConnection.Text = "SQL Mode Running"
    Me.RB_SqlConnection.UseVisualStyleBackColor = False
    '
    'BT_Order
    '
    Me.BT_Order.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.BT_Order.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.BT_Order.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BT_Order.Location = New System.Drawing.Point(381, 2)
    Me.BT_Order.Margin = New System.Windows.Forms.Padding(2)
    Me.BT_Order.Name = "BT_Order"
    Me.BT_Order.Size = New System.Drawing.Size(121, 33)
    Me.BT_Order.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.BT_Order.TabIndex = 14
    Me.BT_Order.Text = "t_Order"
    '
    'GroupPanel1
    '
    Me.GroupPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
    Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
    Me.GroupPanel1.Controls.Add(Me.ComboBox_Order)
    Me.GroupPanel1.Controls.Add(Me.PanelEx1)
    Me.GroupPanel1.Controls.Add(Me.ComboBox_Umlagerung)
    Me.GroupPanel1.Controls.Add(Me.ComboBox_Inventur)
    Me.GroupPanel1.Controls.Add(Me.ComboBox_Zugang)
    Me.GroupPanel1.Controls.Add(Me.ComboBox_Abgang)
    Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
    Me.GroupPanel1.Location = New System.Drawing.Point(7, 604)
    Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
    Me.GroupPanel1.Name = "GroupPanel1"
    Me.GroupPanel1.Size = New System.Drawing.Size(688, 35)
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
    Me.GroupPanel1.TabIndex = 25
    '
    'ComboBox_Order
    '
    Me.ComboBox_Order.FormattingEnabled = True
    Me.ComboBox_Order.Items.AddRange(New Object() {"Bestellung", "Order"})
    Me.ComboBox_Order.Location = New System.Drawing.Point(442, 5)
    Me.ComboBox_Order.Margin = New System.Windows.Forms.Padding(2)
    Me.ComboBox_Order.Name = "ComboBox_Order"
    Me.ComboBox_Order.Size = New System.Drawing.Size(106, 21)
    Me.ComboBox_Order.TabIndex = 87
    Me.ComboBox_Order.TabStop = False
    '
    'PanelEx1
    '
    Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx1.Controls.Add(Me.RadioButton_US)
    Me.PanelEx1.Controls.Add(Me.RadioButton_DE)
    Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx1.Location = New System.Drawing.Point(568, 3)
    Me.PanelEx1.Margin = New System.Windows.Forms.Padding(2)
    Me.PanelEx1.Name = "PanelEx1"
    Me.PanelEx1.ShowFocusRectangle = True
    Me.PanelEx1.Size = New System.Drawing.Size(112, 24)
    Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx1.Style.GradientAngle = 90
    Me.PanelEx1.TabIndex = 86
    '
    'RadioButton_US
    '
    '
    '
    '
    Me.RadioButton_US.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.RadioButton_US.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
    Me.RadioButton_US.Location = New System.Drawing.Point(51, 2)
    Me.RadioButton_US.Margin = New System.Windows.Forms.Padding(2)
    Me.RadioButton_US.Name = "RadioButton_US"
    Me.RadioButton_US.Size = New System.Drawing.Size(54, 19)
    Me.RadioButton_US.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.RadioButton_US.TabIndex = 5
    Me.RadioButton_US.TabStop = False
    Me.RadioButton_US.Text = "EN US"
    '
    'RadioButton_DE
    '
    '
    '
    '
    Me.RadioButton_DE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.RadioButton_DE.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
    Me.RadioButton_DE.Location = New System.Drawing.Point(2, 2)
    Me.RadioButton_DE.Margin = New System.Windows.Forms.Padding(2)
    Me.RadioButton_DE.Name = "RadioButton_DE"
    Me.RadioButton_DE.Size = New System.Drawing.Size(45, 19)
    Me.RadioButton_DE.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.RadioButton_DE.TabIndex = 4
    Me.RadioButton_DE.TabStop = False
    Me.RadioButton_DE.Text = "DE"
    '
    'ComboBox_Umlagerung
    '
    Me.ComboBox_Umlagerung.FormattingEnabled = True
    Me.ComboBox_Umlagerung.Items.AddRange(New Object() {"Umlagerung", "Relocation"})
    Me.ComboBox_Umlagerung.Location = New System.Drawing.Point(332, 5)
    Me.ComboBox_Umlagerung.Margin = New System.Windows.Forms.Padding(2)
    Me.ComboBox_Umlagerung.Name = "ComboBox_Umlagerung"
    Me.ComboBox_Umlagerung.Size = New System.Drawing.Size(106, 21)
    Me.ComboBox_Umlagerung.TabIndex = 3
    Me.ComboBox_Umlagerung.TabStop = False
    '
    'ComboBox_Inventur
    '
    Me.ComboBox_Inventur.FormattingEnabled = True
    Me.ComboBox_Inventur.Items.AddRange(New Object() {"Inventur", "Inventory"})
    Me.ComboBox_Inventur.Location = New System.Drawing.Point(222, 5)
    Me.ComboBox_Inventur.Margin = New System.Windows.Forms.Padding(2)
    Me.ComboBox_Inventur.Name = "ComboBox_Inventur"
    Me.ComboBox_Inventur.Size = New System.Drawing.Size(106, 21)
    Me.ComboBox_Inventur.TabIndex = 2
    Me.ComboBox_Inventur.TabStop = False
    '
    'ComboBox_Zugang
    '
    Me.ComboBox_Zugang.FormattingEnabled = True
    Me.ComboBox_Zugang.Items.AddRange(New Object() {"Zugang", "Approach"})
    Me.ComboBox_Zugang.Location = New System.Drawing.Point(112, 6)
    Me.ComboBox_Zugang.Margin = New System.Windows.Forms.Padding(2)
    Me.ComboBox_Zugang.Name = "ComboBox_Zugang"
    Me.ComboBox_Zugang.Size = New System.Drawing.Size(106, 21)
    Me.ComboBox_Zugang.TabIndex = 1
    Me.ComboBox_Zugang.TabStop = False
    '
    'ComboBox_Abgang
    '
    Me.ComboBox_Abgang.FormattingEnabled = True
    Me.ComboBox_Abgang.Items.AddRange(New Object() {"Abgang", "Dispatch"})
    Me.ComboBox_Abgang.Location = New System.Drawing.Point(2, 6)
    Me.ComboBox_Abgang.Margin = New System.Windows.Forms.Padding(2)
    Me.ComboBox_Abgang.Name = "ComboBox_Abgang"
    Me.ComboBox_Abgang.Size = New System.Drawing.Size(106, 21)
    Me.ComboBox_Abgang.TabIndex = 0
    Me.ComboBox_Abgang.TabStop = False
    '
    'GroupPanel3
    '
    Me.GroupPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
    Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
    Me.GroupPanel3.Controls.Add(Me.Panel_SQLError)
    Me.GroupPanel3.Controls.Add(Me.PanelEx2)
    Me.GroupPanel3.Controls.Add(Me.PanelDemo)
    Me.GroupPanel3.Controls.Add(Me.dgv1)
    Me.GroupPanel3.Controls.Add(Me.DataGridViewX1)
    Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
    Me.GroupPanel3.Location = New System.Drawing.Point(9, 285)
    Me.GroupPanel3.Margin = New System.Windows.Forms.Padding(2)
    Me.GroupPanel3.Name = "GroupPanel3"
    Me.GroupPanel3.Size = New System.Drawing.Size(1011, 315)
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
    Me.GroupPanel3.TabIndex = 26
    Me.GroupPanel3.Text = "Data"
    '
    'Panel_SQLError
    '
    Me.Panel_SQLError.BackColor = System.Drawing.Color.Red
    Me.Panel_SQLError.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Panel_SQLError.Controls.Add(Me.LabelX1)
    Me.Panel_SQLError.Location = New System.Drawing.Point(110, 108)
    Me.Panel_SQLError.Name = "Panel_SQLError"
    Me.Panel_SQLError.Size = New System.Drawing.Size(449, 39)
    Me.Panel_SQLError.TabIndex = 68
    Me.Panel_SQLError.Visible = False
    '
    'LabelX1
    '
    '
    '
    '
    Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelX1.ForeColor = System.Drawing.Color.Yellow
    Me.LabelX1.Location = New System.Drawing.Point(61, -2)
    Me.LabelX1.Name = "LabelX1"
    Me.LabelX1.Size = New System.Drawing.Size(307, 39)
    Me.LabelX1.TabIndex = 0
    Me.LabelX1.Text = "SQL Error! Programm stopped"
    '
    'PanelEx2
    '
    Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
    Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.PanelEx2.Controls.Add(Me.BindingNavigatorEx1)
    Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
    Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
    Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
    Me.PanelEx2.Margin = New System.Windows.Forms.Padding(2)
    Me.PanelEx2.Name = "PanelEx2"
    Me.PanelEx2.Size = New System.Drawing.Size(1005, 28)
    Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
    Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
    Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
    Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
    Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
    Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
    Me.PanelEx2.Style.GradientAngle = 90
    Me.PanelEx2.TabIndex = 68
    '
    'BindingNavigatorEx1
    '
    Me.BindingNavigatorEx1.AddNewRecordButton = Me.BindingNavigatorAddNewItem
    Me.BindingNavigatorEx1.AntiAlias = True
    Me.BindingNavigatorEx1.BindingSource = Me.BindingSource1
    Me.BindingNavigatorEx1.CountLabel = Me.BindingNavigatorCountItem
    Me.BindingNavigatorEx1.CountLabelFormat = "of {0}"
    Me.BindingNavigatorEx1.DeleteButton = Me.BindingNavigatorDeleteItem
    Me.BindingNavigatorEx1.Dock = System.Windows.Forms.DockStyle.Top
    Me.BindingNavigatorEx1.DockSide = DevComponents.DotNetBar.eDockSide.Top
    Me.BindingNavigatorEx1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
    Me.BindingNavigatorEx1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ButtonItem12})
    Me.BindingNavigatorEx1.Location = New System.Drawing.Point(0, 0)
    Me.BindingNavigatorEx1.Margin = New System.Windows.Forms.Padding(2)
    Me.BindingNavigatorEx1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
    Me.BindingNavigatorEx1.MoveLastButton = Me.BindingNavigatorMoveLastItem
    Me.BindingNavigatorEx1.MoveNextButton = Me.BindingNavigatorMoveNextItem
    Me.BindingNavigatorEx1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
    Me.BindingNavigatorEx1.Name = "BindingNavigatorEx1"
    Me.BindingNavigatorEx1.PositionTextBox = Me.BindingNavigatorPositionItem
    Me.BindingNavigatorEx1.Size = New System.Drawing.Size(1005, 25)
    Me.BindingNavigatorEx1.Stretch = True
    Me.BindingNavigatorEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
    Me.BindingNavigatorEx1.TabIndex = 0
    Me.BindingNavigatorEx1.TabStop = False
    Me.BindingNavigatorEx1.Text = "BindingNavigatorEx1"
    '
    'BindingNavigatorAddNewItem
    '
    Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
    Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
    Me.BindingNavigatorAddNewItem.Text = "Add new"
    Me.BindingNavigatorAddNewItem.Visible = False
    '
    'BindingNavigatorCountItem
    '
    Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
    Me.BindingNavigatorCountItem.Text = "of {0}"
    '
    'BindingNavigatorDeleteItem
    '
    Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
    Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
    Me.BindingNavigatorDeleteItem.Text = "Delete"
    Me.BindingNavigatorDeleteItem.Visible = False
    '
    'BindingNavigatorMoveFirstItem
    '
    Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
    Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
    Me.BindingNavigatorMoveFirstItem.Text = "Move first"
    '
    'BindingNavigatorMovePreviousItem
    '
    Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
    Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
    Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
    '
    'BindingNavigatorPositionItem
    '
    Me.BindingNavigatorPositionItem.AccessibleName = "Position"
    Me.BindingNavigatorPositionItem.BeginGroup = True
    Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
    Me.BindingNavigatorPositionItem.Text = "-1"
    Me.BindingNavigatorPositionItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
    Me.BindingNavigatorPositionItem.TextBoxWidth = 54
    Me.BindingNavigatorPositionItem.WatermarkColor = System.Drawing.SystemColors.GrayText
    '
    'BindingNavigatorMoveNextItem
    '
    Me.BindingNavigatorMoveNextItem.BeginGroup = True
    Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
    Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
    Me.BindingNavigatorMoveNextItem.Text = "Move next"
    '
    'BindingNavigatorMoveLastItem
    '
    Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
    Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
    Me.BindingNavigatorMoveLastItem.Text = "Move last"
    '
    'ButtonItem12
    '
    Me.ButtonItem12.AutoExpandOnClick = True
    Me.ButtonItem12.BeginGroup = True
    Me.ButtonItem12.Name = "ButtonItem12"
    Me.ButtonItem12.ShowSubItems = False
    Me.ButtonItem12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_Resize})
    Me.ButtonItem12.Text = "View"
    '
    'ButtonItem_Resize
    '
    Me.ButtonItem_Resize.Name = "ButtonItem_Resize"
    Me.ButtonItem_Resize.Text = "Resize Columns"
    '
    'TextBoxX_ArtFile
    '
    Me.TextBoxX_ArtFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    '
    '
    '
    Me.TextBoxX_ArtFile.Border.Class = "TextBoxBorder"
    Me.TextBoxX_ArtFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TextBoxX_ArtFile.Location = New System.Drawing.Point(344, 666)
    Me.TextBoxX_ArtFile.Margin = New System.Windows.Forms.Padding(2)
    Me.TextBoxX_ArtFile.Name = "TextBoxX_ArtFile"
    Me.TextBoxX_ArtFile.PreventEnterBeep = True
    Me.TextBoxX_ArtFile.ReadOnly = True
    Me.TextBoxX_ArtFile.Size = New System.Drawing.Size(325, 20)
    Me.TextBoxX_ArtFile.TabIndex = 27
    Me.TextBoxX_ArtFile.TabStop = False
    '
    'TextBoxX_BuchFile
    '
    Me.TextBoxX_BuchFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    '
    '
    '
    Me.TextBoxX_BuchFile.Border.Class = "TextBoxBorder"
    Me.TextBoxX_BuchFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.TextBoxX_BuchFile.Location = New System.Drawing.Point(7, 666)
    Me.TextBoxX_BuchFile.Margin = New System.Windows.Forms.Padding(2)
    Me.TextBoxX_BuchFile.Name = "TextBoxX_BuchFile"
    Me.TextBoxX_BuchFile.PreventEnterBeep = True
    Me.TextBoxX_BuchFile.ReadOnly = True
    Me.TextBoxX_BuchFile.Size = New System.Drawing.Size(325, 20)
    Me.TextBoxX_BuchFile.TabIndex = 28
    Me.TextBoxX_BuchFile.TabStop = False
    Me.TextBoxX_BuchFile.Text = "buchung.xls"
    '
    'Label_Date
    '
    Me.Label_Date.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.Label_Date.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.Label_Date.Location = New System.Drawing.Point(506, 2)
    Me.Label_Date.Margin = New System.Windows.Forms.Padding(2)
    Me.Label_Date.Name = "Label_Date"
    Me.Label_Date.Size = New System.Drawing.Size(117, 19)
    Me.Label_Date.TabIndex = 48
    Me.Label_Date.Text = "12.12.2000"
    '
    'Label_Time
    '
    Me.Label_Time.BackColor = System.Drawing.Color.Transparent
    '
    '
    '
    Me.Label_Time.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.Label_Time.Location = New System.Drawing.Point(629, 2)
    Me.Label_Time.Margin = New System.Windows.Forms.Padding(2)
    Me.Label_Time.Name = "Label_Time"
    Me.Label_Time.Size = New System.Drawing.Size(56, 19)
    Me.Label_Time.TabIndex = 49
    Me.Label_Time.Text = "12:12:59"
    '
    'Timer1
    '
    Me.Timer1.Enabled = True
    Me.Timer1.Interval = 1000
    '
    'GroupPanel2
    '
    Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
    Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
    Me.GroupPanel2.Controls.Add(Me.Label_Time)
    Me.GroupPanel2.Controls.Add(Me.Label_Date)
    Me.GroupPanel2.Controls.Add(Me.BT_Abgang)
    Me.GroupPanel2.Controls.Add(Me.BT_Zugang)
    Me.GroupPanel2.Controls.Add(Me.BT_Inventur)
    Me.GroupPanel2.Controls.Add(Me.BT_Order)
    Me.GroupPanel2.Controls.Add(Me.PanelEx_Sql)
    Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
    Me.GroupPanel2.Location = New System.Drawing.Point(7, 30)
    Me.GroupPanel2.Name = "GroupPanel2"
    Me.GroupPanel2.Size = New System.Drawing.Size(1013, 77)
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
    Me.GroupPanel2.TabIndex = 29
    Me.GroupPanel2.Text = "Typ"
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.ClientSize = New System.Drawing.Size(1026, 693)
    Me.Controls.Add(Me.GroupPanel2)
    Me.Controls.Add(Me.Bar1)
    Me.Controls.Add(Me.TextBoxX_BuchFile)
    Me.Controls.Add(Me.TextBoxX_ArtFile)
    Me.Controls.Add(Me.GroupPanel3)
    Me.Controls.Add(Me.GroupPanel1)
    Me.Controls.Add(Me.GroupPanel_Aktion)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Margin = New System.Windows.Forms.Padding(2)
    Me.Name = "Form1"
    Me.Text = "WWS_Batch "
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    Me.PanelDemo.ResumeLayout(False)
    Me.PanelDemo.PerformLayout()
    CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupPanel_Aktion.ResumeLayout(False)
    Me.GroupPanel_Aktion.PerformLayout()
    Me.GroupPanel_Automenge.ResumeLayout(False)
    Me.PanelEx_Sql.ResumeLayout(False)
    Me.PanelEx_Sql.PerformLayout()
    Me.GroupPanel1.ResumeLayout(False)
    Me.PanelEx1.ResumeLayout(False)
    Me.GroupPanel3.ResumeLayout(False)
    Me.Panel_SQLError.ResumeLayout(False)
    Me.PanelEx2.ResumeLayout(False)
    CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupPanel2.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

#End Region

End Class
