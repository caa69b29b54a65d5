''' <summary>
''' A booking entry dialog: the user types or picks an article number, which is looked up in the
''' semicolon-separated article file to fill in description, stock and location; then a quantity is
''' entered, and OK appends a delimited line to the booking file and adds the same values as a new
''' row to Form1's BindingSource. State passes through Form1's shared my* fields: BT_OK_Click fills
''' them and DatenSpeichernArtikel reads them, so they must be set before that call. Date and time
''' come from labels that Timer1 refreshes.
''' </summary>
Public Class Form2


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LabelX2.Text = "Addon"
        Label_ArtNr.Text = "Art#"
        LabelX_Menge.Text = "Value"
        Label_Lagerort.Text = "Location"
        Label_Bestand.Text = "Asset"

        ' Timer1_Tick repeats this call; the label texts are what BT_OK_Click books as date and
        ' time.
        UpdateTime(Label_Date, Label_Time)

        ' The user name and its read-only state are copied from Form1, so bookings from this
        ' dialog carry the same user.
        TB_User.Text = Form1.TB_User.Text
        TB_User.ReadOnly = Form1.TB_User.ReadOnly

    End Sub


    Private Sub TB_ANr_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_ANr.Leave

        ' An empty field skips the lookup. If the article file is missing, no check is done and
        ' any number is accepted.
        If String.IsNullOrEmpty(TB_ANr.Text) Then
            Exit Sub
        End If

        If Not System.IO.File.Exists(Form1.TextBoxX_ArtFile.Text) Then
            TB_Menge.Focus()
            Exit Sub
        End If

        Dim myArtLOC As Integer
        ' VB sizes the array by its upper bound, so it has t_ArtFileFieldLen+1 slots. ArtikelSuch
        ' writes indices 0 to 3, so t_ArtFileFieldLen must be at least 3.
        Dim FoundArt(Form1.t_ArtFileFieldLen) As String
        myArtLOC = ArtikelSuch(Form1.TextBoxX_ArtFile.Text, TB_ANr.Text, FoundArt)

        If myArtLOC >= 0 Then
            'Artikel gefunden!
            ShowArtValues2Lcd(FoundArt)

        Else
            TB_AText.Text = ""
            TB_Bestand.Text = ""
            TB_Lagerort.Text = ""
            ' An unknown number is rejected and cleared unless Form1._FreeArtNo allows free
            ' article numbers.
            If Form1._FreeArtNo = False Then
                MessageBox.Show("Artikel Nummer nicht vorhanden! Bitte neu eingeben oder wählen", Label_ArtNr.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                TB_ANr.Text = ""
                TB_ANr.Focus()
                Exit Sub
            End If
        End If
        TB_Menge.Focus()
    End Sub


    ''' <summary>
    ''' Column order of an article line: 0 number, 1 text, 2 stock, 3 location.
    ''' </summary>
    Private Sub ShowArtValues2Lcd(ByVal FoundArt() As String)
        TB_ANr.Text = FoundArt(0)
        TB_AText.Text = FoundArt(1)
        TB_Bestand.Text = FoundArt(2)
        TB_Lagerort.Text = FoundArt(3)
    End Sub

    Private Sub BT_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_OK.Click
        Dim OKcol As Color

        If String.IsNullOrEmpty(TB_ANr.Text) Then
            ' The field shows red only while the modal message box is open, then gets its old
            ' colour back.
            OKcol = TB_ANr.BackColor
            TB_ANr.BackColor = Color.Red
            MessageBox.Show("Please Input Data!", BT_OK.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            TB_ANr.BackColor = OKcol
            Exit Sub
        End If

        If String.IsNullOrEmpty(TB_Menge.Text) Then
            OKcol = TB_Menge.BackColor
            TB_Menge.BackColor = Color.Red
            MessageBox.Show("Please Input Data!", BT_OK.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            TB_Menge.BackColor = OKcol
            Exit Sub
        End If

        If Form1.DemoVersion Then
            TB_Menge.Text = "99"
        End If

        ' These fields must be filled before DatenSpeichernArtikel runs, because it reads them
        ' rather than taking parameters.
        Form1.myAktion = Form1._Typ
        Form1.myUser = TB_User.Text
        Form1.myDate = Label_Date.Text
        Form1.myTime = Label_Time.Text
        Form1.myArtNr = TB_ANr.Text
        Form1.myLagerort = TB_Lagerort.Text
        Form1.myMenge = TB_Menge.Text
        Form1.myVG01 = TextBoxX2.Text

        ' The grid row is added only after the file write succeeded, so grid and booking file stay
        ' in step.
        If DatenSpeichernArtikel(Form1.TextBoxX_BuchFile.Text) Then
            Dim NewRowView As DataRowView
            NewRowView = Form1.BindingSource1.AddNew
            NewRowView.Item("xTyp") = Form1.myAktion
            NewRowView.Item("xUser") = Form1.myUser
            NewRowView.Item("xDate") = Form1.myDate
            NewRowView.Item("xTime") = Form1.myTime
            NewRowView.Item("xArtNr") = Form1.myArtNr
            NewRowView.Item("xLagerort") = Form1.myLagerort
            NewRowView.Item("xValue") = Form1.myMenge
            NewRowView.Item("xVG01") = Form1.myVG01
            NewRowView.EndEdit()
        End If
        ' The entry fields are cleared whether or not saving worked. The user name and TextBoxX2
        ' keep their values for the next booking.
        TB_ANr.Text = ""
        TB_AText.Text = ""
        TB_Bestand.Text = ""
        TB_Lagerort.Text = ""
        TB_Menge.Text = ""
        TB_ANr.Focus()
    End Sub

    ''' <summary>
    ''' Appends one booking line to myFile. Returns False on an empty file name or when the file
    ''' cannot be opened.
    ''' </summary>
    Public Function DatenSpeichernArtikel(ByVal myFile As String) As Boolean

        If String.IsNullOrEmpty(myFile) Then
            MessageBox.Show("Can not save data. Missing file name!", "ERROR!!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If Form1.DemoVersion Then
            Form1.myMenge = "99"
        End If

        If Form1.ReplacePoint2Comma Then
            ' A decimal point becomes a comma, e.g. "2.5" is stored as "2,5".
            Form1.myMenge = Replace(Form1.myMenge, ".", ",")
        End If

        Dim SW As System.IO.StreamWriter

        Try
            ' True opens the file for appending; code page 1252 matches the reader in ArtikelSuch.
            SW = New System.IO.StreamWriter(myFile, True, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try

        ' Field order: type, user, date, time, article number, location, quantity, VG01, then
        ' myArt_TextNeu only when it is non-empty.
        SW.Write(Form1.myAktion & Form1.t_Delimiter)
        SW.Write(Form1.myUser & Form1.t_Delimiter)
        SW.Write(Form1.myDate & Form1.t_Delimiter)
        SW.Write(Form1.myTime & Form1.t_Delimiter)
        SW.Write(Form1.myArtNr & Form1.t_Delimiter)
        SW.Write(Form1.myLagerort & Form1.t_Delimiter)
        SW.Write(Form1.myMenge & Form1.t_Delimiter)

        If String.IsNullOrEmpty(Form1.myArt_TextNeu) Then
            SW.WriteLine(Form1.myVG01)
        Else
            SW.Write(Form1.myVG01 & Form1.t_Delimiter)
            SW.WriteLine(Form1.myArt_TextNeu)
        End If
        SW.Close()
        Return True

    End Function

    ''' <summary>
    ''' Scans the file line by line and returns the zero-based line index of the first line whose
    ''' first field equals sArtNr exactly, or -1. The caller's array elements are filled in place.
    ''' Example: "A1;Bolt;5" gives A1, Bolt, 5, "".
    ''' </summary>
    Public Function ArtikelSuch(ByVal FileSRC As String, ByVal sArtNr As String, ByVal SFound() As String) As Integer
        Dim StrLesen As System.IO.StreamReader
        Dim StrZeile As String
        Dim StrSpalte() As String
        Dim i As Integer
        Dim Suchfeld As String

        If Not (System.IO.File.Exists(FileSRC)) Then
            MessageBox.Show("File does not exist!")
            Return -1
        End If

        Try
            StrLesen = New System.IO.StreamReader(FileSRC, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
            Return -1
        End Try

        i = 0

        Do While StrLesen.Peek > -1
            StrZeile = StrLesen.ReadLine
            ' The semicolon is fixed here and does not depend on Form1.t_Delimiter.
            StrSpalte = StrZeile.Split(";"c)
            Try
                Suchfeld = StrSpalte(0)
                If Suchfeld = sArtNr Then
                    SFound(0) = StrSpalte(0)
                    SFound(1) = StrSpalte(1)
                    ' A matching line with fewer than three columns raises an exception in the
                    ' outer Try, which reports it and returns -1. Only the location column is
                    ' optional.
                    SFound(2) = StrSpalte(2)
                    Try
                        SFound(3) = StrSpalte(3)
                    Catch nix As Exception
                        SFound(3) = ""
                    End Try
                    StrLesen.Close()
                    Return i
                End If
            Catch excep As Exception
                MessageBox.Show(excep.Message)
                StrLesen.Close()
                Return -1
            End Try
            ' Every line counts, including any header line.
            i = i + 1
        Loop

        StrLesen.Close()

        Return -1

    End Function


    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' After the table dialog closes, its current row's first cell is used as the article
        ' number. If there is no current row, the exception is swallowed and nothing changes.
        Dim ASForm As New Form_ArtShow

        ASForm.Text = "SHOW ArticleTable"

        ASForm.ShowDialog()

        Try

            Dim FoundArt2(Form1.t_ArtFileFieldLen) As String
            Dim myArtLOC As Integer
            Dim mySearchValue As String

            mySearchValue = ASForm.DataGridViewX1.CurrentRow.Cells(0).Value
            myArtLOC = ArtikelSuch(Form1.TextBoxX_ArtFile.Text, mySearchValue, FoundArt2)

            If myArtLOC >= 0 Then
                ShowArtValues2Lcd(FoundArt2)
            End If
            TB_Menge.Focus()

        Catch excp As Exception
        End Try
        ASForm.Dispose()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        UpdateTime(Label_Date, Label_Time)
    End Sub

    Private Sub TB_Menge_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Menge.KeyPress
        ' Only digits, control keys, comma and point are let through. Enter moves to OK and Escape
        ' goes back to the article number.
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "." Then
        Else
            e.Handled = True   ' ungültige Eingabe unterdrücken  
        End If

        Select Case e.KeyChar
            Case vbCr
                BT_OK.Focus()
            Case Form1.vbESC
                TB_ANr.Focus()
        End Select
    End Sub



    Private Sub TB_ANr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_ANr.KeyPress
        Select Case e.KeyChar
            ' Enter moves to the quantity field, which fires the Leave lookup. Escape closes the
            ' dialog.
            Case vbCr
                TB_Menge.Focus()
            Case Form1.vbESC
                Me.Close()

        End Select
    End Sub


End Class
