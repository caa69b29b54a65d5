''' <summary>
''' Fills the About dialog on load with the version text from Form1's label and, when the license
''' file check passes, the license value split at hyphens into four boxes; two link labels open web
''' pages.
''' </summary>
Public Class FormAbout

  Private Sub FormAbout_Load(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Load
    Me.TBVersion.Text = Form1.Label_Version.Text

    Dim Lic As New ClassLicense20
    If Lic.CheckLicenseFile Then
      Dim license As String = Lic.Lic_Value
      ' Indexes 0 to 3 need at least three hyphens in the value; any parts after the fourth are
      ' not shown.
      Dim words As String() = license.Split(New Char() {"-"c})
      TBS1.Text = words(0)
      TBS2.Text = words(1)
      TBS3.Text = words(2)
      TBS4.Text = words(3)
    End If
  End Sub

  Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    ' Passing a URL to Process.Start hands it to the system's default handler.
    System.Diagnostics.Process.Start("http://www.contoso.example/wws-batch-win.htm")
  End Sub

  Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
    System.Diagnostics.Process.Start("http://www.contoso.example/english/wwsbatch1-en.htm")
  End Sub
End Class
