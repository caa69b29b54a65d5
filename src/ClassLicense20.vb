Option Strict On
Option Explicit On
''' <summary>
''' Reads, writes and checks an encrypted license file at Form1.gb_FileSerialNo, whose plain text
''' has two lines: the license value and the machine name.
''' </summary>
Public Class ClassLicense20
    'Serialnummer
    Dim UserSuperKey As String
    Public Lic_Value As String
    Public Lic_PC As String


    ''' <summary>
    ''' The same password is set for every instance, so WriteLicense and ReadLicense encrypt and
    ''' decrypt with a matching key.
    ''' </summary>
    Public Sub New()
        ''''''GLOBAL !!!!
        UserSuperKey = "<license-file-key>"
    End Sub

    ''' <summary>
    ''' The checks run in order: the file exists, it decrypts and parses, the value format is valid,
    ''' and the stored machine name equals this computer's.
    ''' </summary>
    Public Function CheckLicenseFile() As Boolean

        Dim sFilename As String = Form1.gb_FileSerialNo
        If Not System.IO.File.Exists(sFilename) Then Return False
        If Not ReadLicense() Then
            Return False
        End If

        If Not CheckLicenseValue(Lic_Value) Then
            Return False
        End If
        If Lic_PC <> System.Environment.MachineName Then
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' The value needs four dash-separated groups. The first group must be 4 characters, and its
    ''' first two must equal Form1.gb_SerialNoSWKennung. The digit sum of the second group must be a
    ''' nonzero multiple of 7 and equal characters 3–4 of the third group read as hex. For example,
    ''' "2525" sums to 14, so the third group needs "0E" there. Substring failures on short groups
    ''' are caught as False.
    ''' </summary>
    Public Function CheckLicenseValue(ByVal myValue As String) As Boolean

        Try

            Dim s() As String = myValue.Split(New Char() {"-"c})

            If s.Length <> 4 Then Return False
            If s(0).Length <> 4 Then Return False
            Dim Kennung As String = s(0).Substring(0, 2)
            If Kennung <> Form1.gb_SerialNoSWKennung Then Return False


            Dim qs As Integer = Quersumme(s(1))
            If qs = 0 Then Return False
            If qs Mod 7 <> 0 Then Return False

            Dim qsHex As Integer = Convert.ToInt32(s(2).Substring(2, 2), 16)
            If qs <> qsHex Then Return False
        Catch ex As Exception

            Return False
        End Try


        Return True

    End Function
    Public Function WriteLicense(ByVal myData As String) As Boolean

        Dim sFileName As String = System.IO.Path.GetTempPath & "\temp.lic"
        ' ReadLicense uses only the first two lines.
        Dim lines(2) As String
        lines(0) = myData
        lines(1) = System.Environment.MachineName.ToString
        System.IO.File.WriteAllLines(sFileName, lines)
        ' Encrypts the plain text temp file straight into the license path.
        Dim bRC As Boolean = AE_Secure.EncryptFile(sFileName, Form1.gb_FileSerialNo, UserSuperKey, 4096)
        Try
            System.IO.File.Delete(sFileName)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Return True
    End Function
    Public Function ReadLicense() As Boolean
        Dim sourceFile As String = Form1.gb_FileSerialNo

        Dim targetFile As String = System.IO.Path.GetTempPath & "\temp.lic"

        If Not System.IO.File.Exists(sourceFile) Then Return False

        ' Decrypts into the same temp path that WriteLicense uses.
        Dim bRC As Boolean = AE_Secure.DecryptFile(sourceFile, targetFile, UserSuperKey, 4096)

        If Not bRC Then
            Try
                MsgBox("Error while unpacking encrypted user file!")
                System.IO.File.Delete(targetFile)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Return False
        End If
        Try
            ' A file with fewer than two lines throws on indexing and returns False.
            Dim s() As String = System.IO.File.ReadAllLines(targetFile)
            Lic_Value = s(0)
            Lic_PC = s(1)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Adds up the digits of a string. Characters that CDbl cannot parse are skipped, so "12a3"
    ''' gives 6.
    ''' </summary>
    Private Function Quersumme(ByVal Zahl As String) As Integer
        Dim ret As Integer = 0
        For Each c As Char In Zahl.ToCharArray
            Try
                ret = CInt(ret + CDbl(c.ToString))

            Catch ex As Exception

            End Try
        Next
        Return ret
    End Function
#Region "Convert Byte Array"

#Region "Convert String <--> Byte Array"
    Public Function StringToByteArray(ByRef str As String) As Byte()
        Return System.Convert.FromBase64String(str)
    End Function
    Public Function ByteArrayToString(ByRef Barr() As Byte) As String
        Return System.Convert.ToBase64String(Barr)
    End Function
#End Region

#Region "Convert Text <--> Byte Array"
    Public Function TextStringToByteArray(ByRef str As String) As Byte()

        ' Encoding.Default depends on the platform, so the bytes for non-ASCII text can differ
        ' between machines.
        Dim enc As System.Text.Encoding = System.Text.Encoding.Default
        Return enc.GetBytes(str)

    End Function
    Public Function ByteArrayToTextString(ByRef Barr() As Byte) As String

        Dim enc As System.Text.Encoding = System.Text.Encoding.Default
        Return enc.GetString(Barr)

    End Function
#End Region

#End Region

End Class
