Imports System.IO

Module Module1

    ''' <summary>
    ''' Shows the current date and time in the two labels, in the form of their design-time text
    ''' ("12.12.2000" and "12:12:59").
    ''' </summary>
    Public Sub UpdateTime(ByVal labelDate As Label, ByVal labelTime As Label)
        labelDate.Text = Format(Now, "dd.MM.yyyy")
        labelTime.Text = Format(Now, "HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Returns the folder part of a file name, up to the last backslash or slash, or "" for a name
    ''' with no folder or an empty one.
    ''' </summary>
    Public Function GetDirFromFileName(ByVal fileName As String) As String
        If String.IsNullOrEmpty(fileName) Then Return ""
        Dim iPos As Integer = fileName.LastIndexOfAny(New Char() {"\"c, "/"c})
        If iPos < 0 Then Return ""
        Return fileName.Substring(0, iPos)
    End Function

    ''' <summary>
    ''' Writes Form1's settings to gb_FileConfigName as the Tag:Value lines that
    ''' Konfiguration_Laden reads. With ask set, an existing file is only overwritten after the user
    ''' agrees.
    ''' </summary>
    Public Sub SaveINIValues(ByVal ask As Boolean)
        If ask AndAlso File.Exists(Form1.gb_FileConfigName) Then
            If MessageBox.Show(Class1.t_ConfigFileExists, Class1.t_KonfigSpeichern, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
        End If

        Dim sw As StreamWriter
        Try
            sw = New StreamWriter(Form1.gb_FileConfigName, False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Class1.t_KonfigSpeichern, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Sub
        End Try

        sw.WriteLine("User:" & Form1.TB_User.Text)
        sw.WriteLine("UserReadOnly:" & Form1.TB_User.ReadOnly.ToString)
        sw.WriteLine("InputData:" & Form1.TextBoxX_BuchFile.Text)
        sw.WriteLine("ArtHostFile:" & Form1.TextBoxX_ArtFile.Text)
        sw.WriteLine("FreeArtNoAllowed:" & Form1._FreeArtNo.ToString)
        sw.WriteLine("ButtonTextDispatch:" & Form1.BT_Abgang.Text)
        sw.WriteLine("ButtonTextApproach:" & Form1.BT_Zugang.Text)
        sw.WriteLine("ButtonTextInventory:" & Form1.BT_Inventur.Text)
        sw.WriteLine("ButtonTextOrder:" & Form1.BT_Order.Text)
        sw.WriteLine("AddonInputHeader:" & Form1._VGTExtHeader)
        sw.WriteLine("SQLTable:" & Form1.SQLTable)
        sw.WriteLine("SQLFieldName_Typ:" & Form1.SQLFieldName_Typ)
        sw.WriteLine("SQLFieldName_User:" & Form1.SQLFieldname_User)
        sw.WriteLine("SQLFieldName_Date:" & Form1.SQLFieldName_Date)
        sw.WriteLine("SQLFieldName_ArtNr:" & Form1.SQLFieldname_ArtNr)
        sw.WriteLine("SQLFieldName_ArtText:" & Form1.SQLFieldname_ArtText)
        sw.WriteLine("SQLFieldName_Location:" & Form1.SQLFieldname_Location)
        sw.WriteLine("SQLFieldName_Value1:" & Form1.SQLFieldname_Value1)
        sw.WriteLine("SQLFieldName_VG01:" & Form1.SQLFieldname_VG01)
        For Each col As DataGridViewColumn In Form1.DataGridViewX1.Columns
            sw.WriteLine("Table_ColField:" & col.Name & " = " & col.Visible.ToString)
            sw.WriteLine("Table_ColName:" & col.Name & " = " & col.HeaderText)
        Next
        sw.Close()
    End Sub

End Module
