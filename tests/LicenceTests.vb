Imports wws_batch

''' <summary>
''' Checks AE_Secure's file and string encryption, the refusal of bad licence IDs, and a Form2
''' booking against Form1's shared fields; each test runs on the program's default Form1 in demo
''' mode.
''' </summary>
Public Class LicenceTests
    Inherits ProgramTest

    <Fact>
    Public Sub AeSecureRoundTripsAFileAndRefusesAnotherPassword()
        ' The second line holds non-ASCII letters, so the round trip must keep the encoding and
        ' not just plain ASCII.
        Dim plain As String = WriteFile("plain.txt", "first line", "zweite Zeile äöü")
        Dim secret As String = IO.Path.Combine(Dir, "secret.dat")
        Dim back As String = IO.Path.Combine(Dir, "back.txt")

        Assert.True(AE_Secure.EncryptFile(plain, secret, "test password", 4096))
        Assert.NotEqual(File.ReadAllBytes(plain), File.ReadAllBytes(secret))
        Assert.True(AE_Secure.DecryptFile(secret, back, "test password", 4096))
        ' Trailing zero characters are trimmed from the decrypted text before comparing, so
        ' padding left at the end by decryption is ignored.
        Assert.Equal(File.ReadAllText(plain), File.ReadAllText(back).TrimEnd(ChrW(0)))
        ' Decrypting with another password must report failure rather than return True.
        Assert.False(AE_Secure.DecryptFile(secret, back, "other password", 4096))
    End Sub

    <Fact>
    Public Sub AeSecureRoundTripsAString()
        Dim secret As String = IO.Path.Combine(Dir, "data.dat")
        AE_Secure.EncryptData("Lagerbuchung 42", "test password", secret)
        Assert.Equal("Lagerbuchung 42", AE_Secure.DecryptData("test password", secret))
    End Sub

    <Fact>
    Public Sub LicenceRefusesMalformedIdsAndAMissingLicenceFile()
        Dim lic As New ClassLicense20
        ' Each of these IDs must be refused: an empty one, one with too few groups, one with a
        ' short first group, one with another prefix, and one of the right shape that still fails
        ' the check.
        Assert.False(lic.CheckLicenseValue(""))
        Assert.False(lic.CheckLicenseValue("CA12-3456"))
        Assert.False(lic.CheckLicenseValue("CA1-0000-0000-0000"))
        Assert.False(lic.CheckLicenseValue("XY12-0000-0000-0000"))
        Assert.False(lic.CheckLicenseValue("CA12-0000-0000-0000"))
        ' The serial file must be absent beforehand, so CheckLicenseFile has nothing to read and
        ' must return False.
        Assert.False(IO.File.Exists(Form1.gb_FileSerialNo))
        Assert.False(lic.CheckLicenseFile())
    End Sub

    <Fact>
    Public Sub AWrongIdOnTheLicenceDialogKeepsDemoMode()
        ' Only the licence dialog gets the wrong ID, and returning None keeps it open. BeginInvoke
        ' defers the save click until this timer tick has returned, so the click runs inside the
        ' dialog's own message loop. Every other dialog gets OK.
        OnDialog = Function(dlg)
                       Dim licence As Form2_License = TryCast(dlg, Form2_License)
                       If licence Is Nothing Then Return DialogResult.OK
                       licence.TextBoxX_License.Text = "CA12-0000-0000-0000"
                       licence.BeginInvoke(New MethodInvoker(AddressOf licence.BT_SaveId.PerformClick))
                       Return DialogResult.None
                   End Function
        Dim f As Form1 = StartForm1()
        Assert.True(Form1.DemoVersion)
        Assert.Contains("ProductID: License ERROR!" & vbNewLine & "Software in Demo Mode", Dialogs)
        ' A refused ID must not leave a serial file behind.
        Assert.False(IO.File.Exists(Form1.gb_FileSerialNo))
    End Sub

    <Fact>
    Public Sub Form2BooksThroughForm1sFields()
        Dim f As Form1 = StartForm1()
        ' The article line holds the storage place A-01 in its fourth field, which leaving the
        ' article number box in Form2 is expected to copy into TB_Lagerort.
        f.TextBoxX_ArtFile.Text = WriteFile("art.txt", "4711;Screw M4;120;A-01")
        f.TextBoxX_BuchFile.Text = IO.Path.Combine(Dir, "buchung.xls")
        f.TB_User.Text = "gerd"
        ' The booking type is chosen on Form1 first, because Form2 books through Form1's fields.
        f.BT_Abgang.PerformClick()

        Using f2 As New Form2
            f2.Show()
            Assert.Equal("gerd", f2.TB_User.Text)
            f2.TB_ANr.Text = "4711"
            Raise(f2.TB_ANr, "OnLeave")
            Assert.Equal("A-01", f2.TB_Lagerort.Text)
            f2.TB_Menge.Text = "2"
            f2.TextBoxX2.Text = "LFS-9"
            f2.BT_OK.PerformClick()
        End Using

        Assert.Equal("4711", Form1.myArtNr)
        Assert.Equal("LFS-9", Form1.myVG01)
        ' The booking file must then hold exactly one line, with the article, the place, 99 and
        ' the document number in that order.
        Assert.Contains(";4711;A-01;99;LFS-9", File.ReadAllLines(f.TextBoxX_BuchFile.Text).Single())
        Assert.Equal(1, f.BindingSource1.Count)
        Assert.Equal("LFS-9", f.DataGridViewX1.Rows(0).Cells("xVG01").Value)
    End Sub

End Class
