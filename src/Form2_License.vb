''' <summary>
''' Shows the version from Form1 and the machine name on load, and checks license text through
''' ClassLicense20, writing it to the license file when the check passes. On every close, the
''' license file is checked again to set Form1's demo flag and demo panel. Each Timer1 tick counts
''' WaitCtr down, then enables the start button, which closes the dialog with OK.
''' </summary>
Public Class Form2_License

    ''' <summary>
    ''' Ticks left before the start button unlocks; starting at 5, the fifth tick reaches zero.
    ''' </summary>
    Private WaitCtr As Short = 5

    Private Sub Form2_User_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " " & Form1.Label_Version.Text
        Me.GroupPanel_ProduktId.Text = "Product ID"
        TBRechner.Text = Environment.MachineName.ToString
    End Sub


    Private Sub Form2_User_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim LicVal As ClassLicense20 = New ClassLicense20
        Dim DemoOn As Boolean

        ' This runs however the form closes, so a rejected or never-entered license leaves demo
        ' mode on.
        If LicVal.CheckLicenseFile = False Then DemoOn = True Else DemoOn = False

        Form1.DemoVersion = DemoOn : Form1.PanelDemo.Visible = DemoOn
    End Sub


    '***************************************
    '**  Timer für Button start reaktivieren
    '***************************************
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        WaitCtr = WaitCtr - 1
        LabelTime.Text = WaitCtr.ToString
        LabelPC.Update()


        If WaitCtr <= 0 Then
            ButtonX_Start.Enabled = True
            ButtonX_Start.BackColor = System.Drawing.Color.Lime
            ' Stopping the timer keeps the counter from running below zero.
            Timer1.Enabled = False
        End If
    End Sub

   
    Private Sub BT_SaveId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SaveId.Click

        ' Empty input returns without checking or writing anything.
        If String.IsNullOrEmpty(Me.TextBoxX_License.Text) Then Exit Sub

        Dim LicVal As New ClassLicense20

        If LicVal.CheckLicenseValue(Me.TextBoxX_License.Text) Then
            LicVal.WriteLicense((Me.TextBoxX_License.Text))
            MessageBox.Show("License OK!", "ProductID")
            Me.GroupPanel_ProduktId.Enabled = False
        Else
            MessageBox.Show("License ERROR!" & vbNewLine & "Software in Demo Mode", "ProductID")
            ' Closing here triggers the closing handler, which sets demo mode from the license
            ' file.
            Me.Close()
            Exit Sub
        End If

    End Sub


    Private Sub ButtonX_Start_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX_Start.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
