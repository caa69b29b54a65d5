<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.TB_ANr = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Menge = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Bestand = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_AText = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Lagerort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BT_OK = New DevComponents.DotNetBar.ButtonX()
        Me.Label_Time = New DevComponents.DotNetBar.LabelX()
        Me.Label_Date = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_User = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX_Menge = New DevComponents.DotNetBar.LabelX()
        Me.Label_Bestand = New DevComponents.DotNetBar.LabelX()
        Me.Label_Lagerort = New DevComponents.DotNetBar.LabelX()
        Me.Label_ArtText = New DevComponents.DotNetBar.LabelX()
        Me.Label_ArtNr = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(289, 3)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(28, 28)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "..."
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
        Me.TB_ANr.Location = New System.Drawing.Point(83, 2)
        Me.TB_ANr.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_ANr.Name = "TB_ANr"
        Me.TB_ANr.PreventEnterBeep = True
        Me.TB_ANr.Size = New System.Drawing.Size(202, 28)
        Me.TB_ANr.TabIndex = 0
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
        Me.TB_Menge.Location = New System.Drawing.Point(442, 2)
        Me.TB_Menge.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Menge.Name = "TB_Menge"
        Me.TB_Menge.PreventEnterBeep = True
        Me.TB_Menge.Size = New System.Drawing.Size(84, 28)
        Me.TB_Menge.TabIndex = 4
        Me.TB_Menge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.TB_Bestand.Location = New System.Drawing.Point(83, 116)
        Me.TB_Bestand.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Bestand.Name = "TB_Bestand"
        Me.TB_Bestand.PreventEnterBeep = True
        Me.TB_Bestand.ReadOnly = True
        Me.TB_Bestand.Size = New System.Drawing.Size(84, 20)
        Me.TB_Bestand.TabIndex = 3
        Me.TB_Bestand.TabStop = False
        Me.TB_Bestand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_Bestand.WatermarkImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TB_AText.Location = New System.Drawing.Point(83, 45)
        Me.TB_AText.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_AText.Multiline = True
        Me.TB_AText.Name = "TB_AText"
        Me.TB_AText.PreventEnterBeep = True
        Me.TB_AText.ReadOnly = True
        Me.TB_AText.Size = New System.Drawing.Size(234, 43)
        Me.TB_AText.TabIndex = 1
        Me.TB_AText.TabStop = False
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
        Me.TB_Lagerort.Location = New System.Drawing.Point(83, 92)
        Me.TB_Lagerort.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Lagerort.Name = "TB_Lagerort"
        Me.TB_Lagerort.PreventEnterBeep = True
        Me.TB_Lagerort.ReadOnly = True
        Me.TB_Lagerort.Size = New System.Drawing.Size(234, 20)
        Me.TB_Lagerort.TabIndex = 2
        Me.TB_Lagerort.TabStop = False
        '
        'BT_OK
        '
        Me.BT_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_OK.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_OK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BT_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_OK.Location = New System.Drawing.Point(0, 310)
        Me.BT_OK.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_OK.Name = "BT_OK"
        Me.BT_OK.Size = New System.Drawing.Size(575, 50)
        Me.BT_OK.TabIndex = 2
        Me.BT_OK.Text = "Save / OK"
        '
        'Label_Time
        '
        Me.Label_Time.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_Time.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Time.Location = New System.Drawing.Point(123, 2)
        Me.Label_Time.Margin = New System.Windows.Forms.Padding(2)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(56, 19)
        Me.Label_Time.TabIndex = 30
        Me.Label_Time.Text = "12:12:59"
        '
        'Label_Date
        '
        Me.Label_Date.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_Date.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Date.Location = New System.Drawing.Point(2, 2)
        Me.Label_Date.Margin = New System.Windows.Forms.Padding(2)
        Me.Label_Date.Name = "Label_Date"
        Me.Label_Date.Size = New System.Drawing.Size(117, 19)
        Me.Label_Date.TabIndex = 29
        Me.Label_Date.Text = "12.12.2000"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.TextBoxX2)
        Me.GroupPanel1.Controls.Add(Me.TB_User)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.Label_Date)
        Me.GroupPanel1.Controls.Add(Me.Label_Time)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(543, 112)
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
        Me.GroupPanel1.TabIndex = 0
        '
        'TextBoxX2
        '
        '
        '
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.FocusHighlightEnabled = True
        Me.TextBoxX2.Location = New System.Drawing.Point(123, 58)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PreventEnterBeep = True
        Me.TextBoxX2.Size = New System.Drawing.Size(194, 20)
        Me.TextBoxX2.TabIndex = 1
        '
        'TB_User
        '
        '
        '
        '
        Me.TB_User.Border.Class = "TextBoxBorder"
        Me.TB_User.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_User.FocusHighlightEnabled = True
        Me.TB_User.Location = New System.Drawing.Point(123, 29)
        Me.TB_User.Name = "TB_User"
        Me.TB_User.PreventEnterBeep = True
        Me.TB_User.Size = New System.Drawing.Size(194, 20)
        Me.TB_User.TabIndex = 0
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(3, 55)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(114, 23)
        Me.LabelX2.TabIndex = 32
        Me.LabelX2.Text = "RG / LFS"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(3, 26)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(114, 23)
        Me.LabelX1.TabIndex = 31
        Me.LabelX1.Text = "User"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.LabelX_Menge)
        Me.GroupPanel2.Controls.Add(Me.Label_Bestand)
        Me.GroupPanel2.Controls.Add(Me.Label_Lagerort)
        Me.GroupPanel2.Controls.Add(Me.ButtonX1)
        Me.GroupPanel2.Controls.Add(Me.TB_Menge)
        Me.GroupPanel2.Controls.Add(Me.Label_ArtText)
        Me.GroupPanel2.Controls.Add(Me.TB_AText)
        Me.GroupPanel2.Controls.Add(Me.TB_ANr)
        Me.GroupPanel2.Controls.Add(Me.Label_ArtNr)
        Me.GroupPanel2.Controls.Add(Me.TB_Bestand)
        Me.GroupPanel2.Controls.Add(Me.TB_Lagerort)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(12, 130)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(543, 148)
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
        Me.GroupPanel2.TabIndex = 1
        '
        'LabelX_Menge
        '
        Me.LabelX_Menge.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX_Menge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Menge.Location = New System.Drawing.Point(362, 3)
        Me.LabelX_Menge.Name = "LabelX_Menge"
        Me.LabelX_Menge.Size = New System.Drawing.Size(75, 23)
        Me.LabelX_Menge.TabIndex = 33
        Me.LabelX_Menge.Text = "t_Menge"
        '
        'Label_Bestand
        '
        Me.Label_Bestand.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_Bestand.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Bestand.Location = New System.Drawing.Point(3, 113)
        Me.Label_Bestand.Name = "Label_Bestand"
        Me.Label_Bestand.Size = New System.Drawing.Size(75, 23)
        Me.Label_Bestand.TabIndex = 32
        Me.Label_Bestand.Text = "t_Bestand"
        '
        'Label_Lagerort
        '
        Me.Label_Lagerort.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_Lagerort.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Lagerort.Location = New System.Drawing.Point(3, 89)
        Me.Label_Lagerort.Name = "Label_Lagerort"
        Me.Label_Lagerort.Size = New System.Drawing.Size(75, 23)
        Me.Label_Lagerort.TabIndex = 31
        Me.Label_Lagerort.Text = "t_Lagerort"
        '
        'Label_ArtText
        '
        Me.Label_ArtText.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_ArtText.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_ArtText.Location = New System.Drawing.Point(3, 46)
        Me.Label_ArtText.Name = "Label_ArtText"
        Me.Label_ArtText.Size = New System.Drawing.Size(75, 23)
        Me.Label_ArtText.TabIndex = 30
        Me.Label_ArtText.Text = "Art Text"
        '
        'Label_ArtNr
        '
        Me.Label_ArtNr.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label_ArtNr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_ArtNr.Location = New System.Drawing.Point(3, 3)
        Me.Label_ArtNr.Name = "Label_ArtNr"
        Me.Label_ArtNr.Size = New System.Drawing.Size(75, 23)
        Me.Label_ArtNr.TabIndex = 29
        Me.Label_ArtNr.Text = "t_ArtNr"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 360)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.BT_OK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form2"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TB_ANr As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Menge As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Bestand As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_AText As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Lagerort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BT_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label_Time As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Date As DevComponents.DotNetBar.LabelX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label_ArtNr As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Bestand As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Lagerort As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_ArtText As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_Menge As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_User As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
