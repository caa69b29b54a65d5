<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2_License
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2_License))
        Me.LabelPC = New System.Windows.Forms.Label()
        Me.TBRechner = New System.Windows.Forms.TextBox()
        Me.LabelTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupPanel_ProduktId = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxX_License = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BT_SaveId = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX_Start = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel_ProduktId.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelPC
        '
        Me.LabelPC.AutoSize = True
        Me.LabelPC.Location = New System.Drawing.Point(12, 167)
        Me.LabelPC.Name = "LabelPC"
        Me.LabelPC.Size = New System.Drawing.Size(55, 13)
        Me.LabelPC.TabIndex = 77
        Me.LabelPC.Text = "Computer:"
        '
        'TBRechner
        '
        Me.TBRechner.Location = New System.Drawing.Point(163, 164)
        Me.TBRechner.Name = "TBRechner"
        Me.TBRechner.ReadOnly = True
        Me.TBRechner.Size = New System.Drawing.Size(134, 20)
        Me.TBRechner.TabIndex = 76
        Me.TBRechner.TabStop = False
        Me.TBRechner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTime
        '
        Me.LabelTime.AutoSize = True
        Me.LabelTime.BackColor = System.Drawing.Color.Yellow
        Me.LabelTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime.Location = New System.Drawing.Point(192, 11)
        Me.LabelTime.Name = "LabelTime"
        Me.LabelTime.Size = New System.Drawing.Size(44, 48)
        Me.LabelTime.TabIndex = 78
        Me.LabelTime.Text = "5"
        Me.LabelTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupPanel_ProduktId
        '
        Me.GroupPanel_ProduktId.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_ProduktId.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_ProduktId.Controls.Add(Me.TextBoxX_License)
        Me.GroupPanel_ProduktId.Controls.Add(Me.BT_SaveId)
        Me.GroupPanel_ProduktId.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_ProduktId.Location = New System.Drawing.Point(12, 193)
        Me.GroupPanel_ProduktId.Name = "GroupPanel_ProduktId"
        Me.GroupPanel_ProduktId.Size = New System.Drawing.Size(443, 52)
        Me.GroupPanel_ProduktId.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_ProduktId.Style.BackColorGradientAngle = 90
        Me.GroupPanel_ProduktId.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_ProduktId.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ProduktId.Style.BorderBottomWidth = 1
        Me.GroupPanel_ProduktId.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_ProduktId.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ProduktId.Style.BorderLeftWidth = 1
        Me.GroupPanel_ProduktId.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ProduktId.Style.BorderRightWidth = 1
        Me.GroupPanel_ProduktId.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_ProduktId.Style.BorderTopWidth = 1
        Me.GroupPanel_ProduktId.Style.CornerDiameter = 4
        Me.GroupPanel_ProduktId.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_ProduktId.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_ProduktId.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_ProduktId.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel_ProduktId.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_ProduktId.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_ProduktId.TabIndex = 80
        Me.GroupPanel_ProduktId.Text = "t_ProduktId"
        '
        'TextBoxX_License
        '
        Me.TextBoxX_License.Border.Class = "TextBoxBorder"
        Me.TextBoxX_License.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_License.Location = New System.Drawing.Point(2, 2)
        Me.TextBoxX_License.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_License.Name = "TextBoxX_License"
        Me.TextBoxX_License.PreventEnterBeep = True
        Me.TextBoxX_License.Size = New System.Drawing.Size(368, 20)
        Me.TextBoxX_License.TabIndex = 0
        Me.TextBoxX_License.TabStop = False
        Me.TextBoxX_License.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BT_SaveId
        '
        Me.BT_SaveId.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_SaveId.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_SaveId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_SaveId.Image = CType(resources.GetObject("BT_SaveId.Image"), System.Drawing.Image)
        Me.BT_SaveId.Location = New System.Drawing.Point(374, 2)
        Me.BT_SaveId.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_SaveId.Name = "BT_SaveId"
        Me.BT_SaveId.Size = New System.Drawing.Size(61, 20)
        Me.BT_SaveId.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_SaveId.TabIndex = 1
        Me.BT_SaveId.TabStop = False
        Me.BT_SaveId.Text = "ID"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ButtonX_Start)
        Me.GroupPanel1.Controls.Add(Me.LabelTime)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(443, 131)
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
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 0
        '
        'ButtonX_Start
        '
        Me.ButtonX_Start.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Start.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Start.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Start.Enabled = False
        Me.ButtonX_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Start.Location = New System.Drawing.Point(0, 75)
        Me.ButtonX_Start.Name = "ButtonX_Start"
        Me.ButtonX_Start.Size = New System.Drawing.Size(437, 50)
        Me.ButtonX_Start.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Start.TabIndex = 0
        Me.ButtonX_Start.Text = "Start!"
        '
        'Form2_License
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Orange
        Me.ClientSize = New System.Drawing.Size(480, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel_ProduktId)
        Me.Controls.Add(Me.LabelPC)
        Me.Controls.Add(Me.TBRechner)
        Me.Name = "Form2_License"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Starting Demo"
        Me.GroupPanel_ProduktId.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelPC As System.Windows.Forms.Label
    Friend WithEvents TBRechner As System.Windows.Forms.TextBox
    Friend WithEvents LabelTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupPanel_ProduktId As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX_License As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BT_SaveId As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX_Start As DevComponents.DotNetBar.ButtonX
End Class
