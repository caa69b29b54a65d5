<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_SQL1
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
        Me.ListBox_Connections = New System.Windows.Forms.ListBox()
        Me.ButtonX_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Connect = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'ListBox_Connections
        '
        Me.ListBox_Connections.HorizontalScrollbar = True
        Me.ListBox_Connections.Location = New System.Drawing.Point(12, 12)
        Me.ListBox_Connections.Name = "ListBox_Connections"
        Me.ListBox_Connections.Size = New System.Drawing.Size(560, 160)
        Me.ListBox_Connections.TabIndex = 0
        '
        'ButtonX_Edit
        '
        Me.ButtonX_Edit.Location = New System.Drawing.Point(12, 182)
        Me.ButtonX_Edit.Name = "ButtonX_Edit"
        Me.ButtonX_Edit.Size = New System.Drawing.Size(180, 32)
        Me.ButtonX_Edit.TabIndex = 1
        Me.ButtonX_Edit.Text = "Edit SQL Connection File"
        '
        'ButtonX_Connect
        '
        Me.ButtonX_Connect.Location = New System.Drawing.Point(272, 182)
        Me.ButtonX_Connect.Name = "ButtonX_Connect"
        Me.ButtonX_Connect.Size = New System.Drawing.Size(150, 32)
        Me.ButtonX_Connect.TabIndex = 2
        Me.ButtonX_Connect.Text = "Connect"
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Exit.Location = New System.Drawing.Point(432, 182)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(140, 32)
        Me.ButtonX_Exit.TabIndex = 3
        Me.ButtonX_Exit.Text = "Exit"
        '
        'Form_SQL1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonX_Exit
        Me.ClientSize = New System.Drawing.Size(584, 226)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.ButtonX_Connect)
        Me.Controls.Add(Me.ButtonX_Edit)
        Me.Controls.Add(Me.ListBox_Connections)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_SQL1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SQL"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox_Connections As System.Windows.Forms.ListBox
    Friend WithEvents ButtonX_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Connect As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
End Class
