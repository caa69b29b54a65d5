<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInputTextLagerort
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
        Me.Label_ArtText = New DevComponents.DotNetBar.LabelX()
        Me.Label_Lagerort = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_ArtText = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_ArtLagerort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_OK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Cancel = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'Label_ArtText
        '
        Me.Label_ArtText.Location = New System.Drawing.Point(12, 12)
        Me.Label_ArtText.Name = "Label_ArtText"
        Me.Label_ArtText.Size = New System.Drawing.Size(100, 23)
        Me.Label_ArtText.TabIndex = 4
        Me.Label_ArtText.Text = "Art Text"
        '
        'Label_Lagerort
        '
        Me.Label_Lagerort.Location = New System.Drawing.Point(12, 41)
        Me.Label_Lagerort.Name = "Label_Lagerort"
        Me.Label_Lagerort.Size = New System.Drawing.Size(100, 23)
        Me.Label_Lagerort.TabIndex = 5
        Me.Label_Lagerort.Text = "Location"
        '
        'TextBoxX_ArtText
        '
        Me.TextBoxX_ArtText.Location = New System.Drawing.Point(118, 12)
        Me.TextBoxX_ArtText.Name = "TextBoxX_ArtText"
        Me.TextBoxX_ArtText.Size = New System.Drawing.Size(234, 20)
        Me.TextBoxX_ArtText.TabIndex = 0
        '
        'TextBoxX_ArtLagerort
        '
        Me.TextBoxX_ArtLagerort.Location = New System.Drawing.Point(118, 41)
        Me.TextBoxX_ArtLagerort.Name = "TextBoxX_ArtLagerort"
        Me.TextBoxX_ArtLagerort.Size = New System.Drawing.Size(234, 20)
        Me.TextBoxX_ArtLagerort.TabIndex = 1
        '
        'ButtonX_OK
        '
        Me.ButtonX_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonX_OK.Location = New System.Drawing.Point(118, 76)
        Me.ButtonX_OK.Name = "ButtonX_OK"
        Me.ButtonX_OK.Size = New System.Drawing.Size(114, 30)
        Me.ButtonX_OK.TabIndex = 2
        Me.ButtonX_OK.Text = "OK"
        '
        'ButtonX_Cancel
        '
        Me.ButtonX_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Cancel.Location = New System.Drawing.Point(238, 76)
        Me.ButtonX_Cancel.Name = "ButtonX_Cancel"
        Me.ButtonX_Cancel.Size = New System.Drawing.Size(114, 30)
        Me.ButtonX_Cancel.TabIndex = 3
        Me.ButtonX_Cancel.Text = "Cancel"
        '
        'FormInputTextLagerort
        '
        Me.AcceptButton = Me.ButtonX_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonX_Cancel
        Me.ClientSize = New System.Drawing.Size(364, 118)
        Me.Controls.Add(Me.ButtonX_Cancel)
        Me.Controls.Add(Me.ButtonX_OK)
        Me.Controls.Add(Me.TextBoxX_ArtLagerort)
        Me.Controls.Add(Me.TextBoxX_ArtText)
        Me.Controls.Add(Me.Label_Lagerort)
        Me.Controls.Add(Me.Label_ArtText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormInputTextLagerort"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Data Input"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_ArtText As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Lagerort As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_ArtText As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_ArtLagerort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Cancel As DevComponents.DotNetBar.ButtonX
End Class
