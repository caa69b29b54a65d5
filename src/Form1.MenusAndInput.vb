' Runs the main form's menu commands and the booking input mask. The print and preview handlers
' point the shared PrintDocument1 at DataGridViewX1 and set header and user-name fields before the
' print dialog or preview opens; DrawFooter reads these fields. One handler loads a
' semicolon-separated booking file into DataTable1. The input mask looks up an article with
' ArtikelSuch and fills the fields. On confirm, the field values are copied into form-level fields
' (myAktion, myUser and so on), which DatenSpeichernArtikel appends to the booking file. Only then
' is the same data added as a grid row and, in SQL mode, passed to InsertSqLValue_wPublic.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Text


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the page footer below the margin area. The user name is right-aligned and the date and
    ''' time left-aligned, both 25 units under the bottom margin, and the page number is centred 40
    ''' units under it. On pages other than the last, the total is Ceiling(rows / RowsPerPage): 95
    ''' rows at 40 per page gives "2 of 3".
    ''' </summary>
    Private Sub DrawFooter(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal RowsPerPage As Int32, ByVal LastPage As Boolean)
        Dim strPageNo As String
        If LastPage Then
            strPageNo = nPageNo.ToString()
        Else
            ' In VB, "/" on two integers yields a Double, so Ceiling rounds up a partial page;
            ' integer division would drop the last partial page.
            strPageNo = nPageNo.ToString() + " of " + System.Math.Ceiling(Me.DruckQuelleDGV.Rows.Count / RowsPerPage).ToString()
        End If

        ' The x position is left + (width - text width), so the right edge of the name lines up
        ' with the right margin.
        e.Graphics.DrawString(Me.DruckUserName, Me.DruckQuelleDGV.Font, Brushes.Black, e.MarginBounds.Left + (e.MarginBounds.Width - e.Graphics.MeasureString(Me.DruckUserName, Me.DruckQuelleDGV.Font, e.MarginBounds.Width).Width), e.MarginBounds.Top + e.MarginBounds.Height + 25)
        e.Graphics.DrawString(Now.ToLongDateString + " " + Now.ToShortTimeString(), Me.DruckQuelleDGV.Font, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + e.MarginBounds.Height + 25)
        ' Half of the leftover width is added to the left margin, which centres the page number.
        e.Graphics.DrawString(strPageNo, Me.DruckQuelleDGV.Font, Brushes.Black, e.MarginBounds.Left + (e.MarginBounds.Width - e.Graphics.MeasureString(strPageNo, Me.DruckQuelleDGV.Font, e.MarginBounds.Width).Width) / 2, e.MarginBounds.Top + e.MarginBounds.Height + 40)
    End Sub

    ''' <summary>
    ''' Opens a maximised landscape print preview of the main grid. DruckQuelleDGV is the grid whose
    ''' row count DrawFooter uses for page totals.
    ''' </summary>
    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        Me.DruckQuelleDGV = Me.DataGridViewX1
        Me.DruckHeader = "WWS_Batch"
        Me.DruckUserName = ""
        Me.PrintDocument1.DefaultPageSettings.Landscape = True
        Dim pvgDialog As New PrintPreviewDialog()  'Create our preview dialog

        ' A zoom of 1 shows the page at 100 percent.
        pvgDialog.PrintPreviewControl.Zoom = 1
        pvgDialog.Document = Me.PrintDocument1    'Set the document to use the dialog 
        pvgDialog.WindowState = FormWindowState.Maximized
        ' Mono's preview leaves its preview controller on the document, so a later Table Print
        ' would print into a preview again; the document gets its own controller back.
        Dim myPrintController As PrintController = Me.PrintDocument1.PrintController
        pvgDialog.ShowDialog()
        Me.PrintDocument1.PrintController = myPrintController

    End Sub

    ''' <summary>
    ''' Prints the main grid in landscape after the user confirms the standard print dialog.
    ''' </summary>
    Private Sub ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        Me.DruckQuelleDGV = Me.DataGridViewX1
        Me.DruckHeader = "WWS_Batch"
        Me.DruckUserName = ""
        Dim myPrintDialog As New PrintDialog() 'Create our print dialog
        With myPrintDialog
            .AllowSelection = True
            .AllowPrintToFile = False
            .AllowCurrentPage = False
            ' This later assignment wins, so selection printing stays off.
            .AllowSelection = False
            .Document = Me.PrintDocument1
            .UseEXDialog = True
        End With


        'Make sure the user clicked ok
        If myPrintDialog.ShowDialog = DialogResult.OK Then
            Try
                PrintDocument1.DefaultPageSettings.Landscape = True
                'Try to print
                Me.PrintDocument1.Print()
            Catch ex As Exception
                ' Errors raised by Print, such as an unavailable printer, are shown as a message
                ' instead of ending the application.
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the SQL form modally, captioned with the button's text.
    ''' </summary>
    Private Sub BT_StartSql_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_StartSql.Click
        Dim frm As New Form_SQL1
        frm.Text = BT_StartSql.Text
        frm.ShowDialog()
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Me.Close()
    End Sub

    Private Sub ButtonItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem11.Click
        Artikeldatei_Festlegen(TextBoxX_ArtFile.Text)
    End Sub

    ''' <summary>
    ''' Forms shown with ShowDialog are hidden, not disposed, when closed, so Dispose releases this
    ''' one explicitly.
    ''' </summary>
    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Dim frm As New Form_ArtShow
        frm.Text = ButtonItem2.Text
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Dim myFileDialog As New OpenFileDialog
        Dim result As DialogResult

        With myFileDialog
            ' The chosen file does not have to exist yet: DatenSpeichernArtikel opens it in append
            ' mode, which creates it on the first booking.
            .CheckFileExists = False
            .FileName = TextBoxX_BuchFile.Text
            .Title = "Choose Path / Name of Input File:"
        End With

        result = myFileDialog.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            TextBoxX_BuchFile.Text = myFileDialog.FileName
        End If

    End Sub

    Private Sub ButtonItem_Service_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Service.Click
        ' Opens the per-user application data folder in Explorer, but only when that folder
        ' already exists.
        If System.IO.Directory.Exists(Application.UserAppDataPath) Then
            System.Diagnostics.Process.Start("explorer.exe", Application.UserAppDataPath)
        End If

    End Sub

    Private Sub ButtonItem_Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Settings.Click
        Dim frm As New Form_Setup
        frm.ShowDialog()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        Dim About As New FormAbout
        About.Text = Me.Text
        About.ShowDialog()

        ' The configuration from gb_FileConfigName is reloaded only when the About dialog closes
        ' with OK.
        If About.DialogResult = Windows.Forms.DialogResult.OK Then
            Konfiguration_Laden(gb_FileConfigName)
        End If
    End Sub

    ''' <summary>
    ''' Replaces the grid content with the booking file. DataSet1 is cleared before the file is
    ''' opened, so a failed open leaves an empty grid. The file is read with code page 1252, the
    ''' same one DatenSpeichernArtikel writes with.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim res() As String
        Dim item As String
        Dim BuchLine As String
        Dim myReaderLogins As StreamReader

        Me.DataSet1.Clear()

        Try
            myReaderLogins = New StreamReader(TextBoxX_BuchFile.Text, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.ButtonItem4.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try


        Dim CountOfRows As Integer
        Dim myRow As DataRow

        ' BeginLoadData suspends notifications and constraint checks until EndLoadData, which
        ' speeds up bulk adding.
        Me.DataTable1.BeginLoadData()
        Try
            While myReaderLogins.Peek() > -1
                BuchLine = myReaderLogins.ReadLine()
                ' Splits on semicolons only, with no quoting, so a semicolon inside a field moves
                ' every later value one column to the right.
                res = BuchLine.Split(";")
                CountOfRows = 0
                myRow = Me.DataTable1.NewRow

                For Each item In res
                    Try
                        ' Fields are assigned by position. A line with more fields than the table
                        ' has columns throws here and the extra values are dropped silently; a
                        ' line with fewer fields leaves the remaining columns empty.
                        myRow(CountOfRows) = item
                    Catch ex As Exception
                    End Try
                    CountOfRows += 1
                Next
                Me.DataTable1.Rows.Add(myRow)
            End While
        Catch ex As Exception
            ' An error outside a single field, for example when adding the row, stops reading;
            ' rows loaded so far stay in the table.
            MessageBox.Show("Unknown Data Format!", Me.ButtonItem4.Text)
        End Try
        myReaderLogins.Close()
        Me.DataTable1.EndLoadData()
        ' Moves to the last row, which is the newest booking because bookings are appended to the
        ' file.
        Me.BindingSource1.MoveLast()

    End Sub

    Private Sub RadioButton_DE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_DE.CheckedChanged
        If Me.RadioButton_DE.Checked Then
            ' Index t_DEUTSCH holds the German caption and t_ENGLISH the US caption. Each combo box
            ' needs at least two items, or this throws.
            Me.ComboBox_Abgang.Text = Me.ComboBox_Abgang.Items.Item(Class1.t_DEUTSCH)
            Me.ComboBox_Zugang.Text = Me.ComboBox_Zugang.Items.Item(Class1.t_DEUTSCH)
            Me.ComboBox_Inventur.Text = Me.ComboBox_Inventur.Items.Item(Class1.t_DEUTSCH)
            Me.ComboBox_Umlagerung.Text = Me.ComboBox_Umlagerung.Items.Item(Class1.t_DEUTSCH)
            Me.ComboBox_Order.Text = Me.ComboBox_Order.Items.Item(Class1.t_DEUTSCH)
            ActualizeButtons()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the German handler, using index t_ENGLISH for the captions.
    ''' </summary>
    Private Sub RadioButton_US_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_US.CheckedChanged
        If Me.RadioButton_US.Checked Then
            Me.ComboBox_Abgang.Text = Me.ComboBox_Abgang.Items.Item(Class1.t_ENGLISH)
            Me.ComboBox_Zugang.Text = Me.ComboBox_Zugang.Items.Item(Class1.t_ENGLISH)
            Me.ComboBox_Inventur.Text = Me.ComboBox_Inventur.Items.Item(Class1.t_ENGLISH)
            Me.ComboBox_Umlagerung.Text = Me.ComboBox_Umlagerung.Items.Item(Class1.t_ENGLISH)
            Me.ComboBox_Order.Text = Me.ComboBox_Order.Items.Item(Class1.t_ENGLISH)
            ActualizeButtons()
        End If
    End Sub


    ''' <summary>
    ''' Setting a button's text raises BT_Buchung_TextChanged, so an empty caption for a booking
    ''' type disables its button.
    ''' </summary>
    Private Sub ActualizeButtons()
        Me.BT_Abgang.Text = Me.ComboBox_Abgang.Text
        Me.BT_Zugang.Text = Me.ComboBox_Zugang.Text
        Me.BT_Inventur.Text = Me.ComboBox_Inventur.Text
        Me.BT_Order.Text = Me.ComboBox_Order.Text
    End Sub

    ''' <summary>
    ''' Handles all four booking buttons; sender is cast to ButtonX, so it must only be wired to
    ''' ButtonX controls.
    ''' </summary>
    Private Sub BT_Buchung_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Abgang.TextChanged, BT_Zugang.TextChanged, BT_Inventur.TextChanged, BT_Order.TextChanged
        Dim myButton As DevComponents.DotNetBar.ButtonX = CType(sender, DevComponents.DotNetBar.ButtonX)

        If String.IsNullOrEmpty(myButton.Text) Then
            myButton.Enabled = False
        Else
            myButton.Enabled = True
        End If

    End Sub

    Private Sub ButtonItem_Resize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Resize.Click
        Me.DataGridViewX1.AutoResizeColumns()
    End Sub

#Region "Eingabemasken"

    ''' <summary>
    ''' Runs once the article number field has been left. Empty input does nothing. If the article
    ''' file is missing, no lookup takes place and focus just moves on to the quantity. An unknown
    ''' number is accepted silently when _FreeArtNo is set; otherwise the user may decline, which
    ''' clears the mask, or enter a text and storage location for it.
    ''' </summary>
    Private Sub TB_ANr_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_ANr.Validated
        If String.IsNullOrEmpty(TB_ANr.Text) Then Exit Sub

        If IO.File.Exists(TextBoxX_ArtFile.Text) Then
            Dim myResult As Integer
            ' In VB the bound is the upper index, so the array has t_ArtFileFieldLen + 1 slots.
            ' ArtikelSuch writes indices 0 to 3, so the bound must be at least 3.
            Dim FoundArt(Form1.t_ArtFileFieldLen) As String

            myResult = ArtikelSuch(TextBoxX_ArtFile.Text, TB_ANr.Text, FoundArt)

            If myResult >= 0 Then
                Me.ShowArtValues2Lcd(FoundArt)
            Else
                If (Not _FreeArtNo) Then
                    Dim myAnswer As DialogResult
                    myAnswer = MessageBox.Show("Item not found! Add Item?", Me.Label_ArtNr.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If myAnswer = DialogResult.No Then
                        Clear_InputFields()
                        Exit Sub
                    End If

                    Dim frm As New FormInputTextLagerort
                    frm.Text = "Data Input"
                    frm.Label_ArtText.Text = Me.Label_ArtText.Text
                    frm.Label_Lagerort.Text = Me.Label_Lagerort.Text
                    frm.ShowDialog()

                    If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                        TB_AText.Text = frm.TextBoxX_ArtText.Text
                        TB_Lagerort.Text = frm.TextBoxX_ArtLagerort.Text
                    Else
                        Clear_InputFields()
                        Exit Sub
                    End If
                End If
            End If
        End If
        Me.TB_Menge.Focus()
    End Sub

    ''' <summary>
    ''' Resets the mask for the next booking. When automatic quantity is on, the default quantity is
    ''' filled in again, so repeated scans need no typed quantity.
    ''' </summary>
    Private Sub Clear_InputFields()

        Me.TB_ANr.Text = ""
        Me.TB_AText.Text = ""
        Me.TB_Lagerort.Text = ""

        If Me.CheckBox_Automenge.Checked Then
            Me.TB_Menge.Text = Me.TextBoxX_Automenge.Text
        Else
            Me.TB_Menge.Text = ""
        End If
        Me.TB_ANr.Focus()

    End Sub

    ''' <summary>
    ''' Expects the layout that ArtikelSuch fills: number, text, stock, storage location.
    ''' </summary>
    Private Sub ShowArtValues2Lcd(ByVal FoundArt() As String)
        Me.TB_ANr.Text = FoundArt(0)
        Me.TB_AText.Text = FoundArt(1)
        Me.TB_Bestand.Text = FoundArt(2)
        Me.TB_Lagerort.Text = FoundArt(3)
    End Sub


    ''' <summary>
    ''' Scans the article file line by line for the first line whose first field equals sArtNr
    ''' exactly, with no trimming or case folding. It returns the zero-based line index of the match
    ''' or -1; a match on the third line returns 2. The array reference is passed ByVal, but its
    ''' elements are shared with the caller, so the caller's array receives the found fields.
    ''' </summary>
    Public Function ArtikelSuch(ByVal FileSRC As String, ByVal sArtNr As String, ByVal SFound() As String) As Integer
        Dim sRead, s_Item As String
        Dim res() As String
        Dim myReader As StreamReader
        Dim iLoop As Integer

        If (Not IO.File.Exists(FileSRC)) Then
            MessageBox.Show("File does not exist!")
            Return -1
        End If

        Try
            myReader = New StreamReader(FileSRC, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message)
            Return -1
        End Try

        iLoop = 0
        While myReader.Peek > -1
            sRead = myReader.ReadLine
            ' Split always returns at least one element, so res(0) exists even for an empty line.
            res = sRead.Split(";")
            Try
                s_Item = res(0)
                If s_Item = sArtNr Then
                    SFound(0) = res(0)
                    ' A matching line with fewer than three fields throws here; the outer handler
                    ' then shows the message and returns -1.
                    SFound(1) = res(1)
                    SFound(2) = res(2)
                    Try
                        ' The storage location is optional: a matching line with only three fields
                        ' yields an empty location.
                        SFound(3) = res(3)
                    Catch ex As Exception
                        SFound(3) = ""
                    End Try
                    myReader.Close()
                    Return iLoop
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                myReader.Close()
                Return -1
            End Try
            iLoop += 1
        End While
        myReader.Close()
        Return -1
    End Function

    ''' <summary>
    ''' Both fields are required. The empty field turns red only while the message box is open, then
    ''' gets its old colour back. Form-level fields are filled before DatenSpeichernArtikel runs,
    ''' because that method reads them rather than taking parameters.
    ''' </summary>
    Private Sub BT_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_OK.Click
        Dim Alte_Farb As System.Drawing.Color

        If String.IsNullOrEmpty(Me.TB_ANr.Text) Then
            Alte_Farb = Me.TB_ANr.BackColor
            Me.TB_ANr.BackColor = Color.Red
            MessageBox.Show("Please Input Data!", Me.BT_OK.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.TB_ANr.BackColor = Alte_Farb
            Exit Sub
        End If

        If String.IsNullOrEmpty(Me.TB_Menge.Text) Then
            Alte_Farb = Me.TB_Menge.BackColor
            Me.TB_Menge.BackColor = Color.Red
            MessageBox.Show("Please Input Data!", Me.BT_OK.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.TB_Menge.BackColor = Alte_Farb
            Exit Sub
        End If

        ' In the demo version every booking quantity becomes 99.
        If Form1.DemoVersion Then Me.TB_Menge.Text = "99"

        myAktion = _Typ
        myUser = Me.TB_User.Text
        myDate = Label_Date.Text
        myTime = Label_Time.Text
        myArtNr = Me.TB_ANr.Text
        myLagerort = Me.TB_Lagerort.Text
        myMenge = Me.TB_Menge.Text
        myVG01 = Me.TB_Vorgang.Text
        myArt_TextNeu = Me.TB_AText.Text

        If DatenSpeichernArtikel(TextBoxX_BuchFile.Text) Then
            Dim myRow As DataRowView
            ' The grid row is added only after the file write succeeds, so the grid matches the
            ' file. The column names must exist in DataTable1.
            myRow = CType(Me.BindingSource1.AddNew, DataRowView)
            myRow.Item("xTyp") = myAktion
            myRow.Item("xUser") = myUser
            myRow.Item("xDate") = myDate
            myRow.Item("xTime") = myTime
            myRow.Item("xArtNr") = myArtNr
            myRow.Item("xLagerort") = myLagerort
            myRow.Item("xValue") = myMenge
            myRow.Item("xVG01") = myVG01
            myRow.Item("xArtText") = myArt_TextNeu
            myRow.EndEdit()

            If Form1.OpenMode = Form1.OpenSql Then
                ' If the SQL insert fails, the error panel is shown, the input controls are
                ' disabled and the form closes.
                If Not InsertSqLValue_wPublic() Then
                    Me.Panel_SQLError.Visible = True
                    Me.GroupPanel_Aktion.Enabled = False
                    Me.Bar1.Enabled = False
                    Me.Close()
                End If

            End If
        End If

        ' Runs whether or not saving succeeded, so the entered values are lost after a failed
        ' write.
        Clear_InputFields()
        Me.TB_ANr.Focus()
    End Sub

    ''' <summary>
    ''' Appends one booking line to myFile using code page 1252, joining the fields with
    ''' t_Delimiter. The article text is written only when it is not empty, so a line has either
    ''' eight or nine fields. Returns False when the file name is empty or the file cannot be
    ''' opened.
    ''' </summary>
    Public Function DatenSpeichernArtikel(ByVal myFile As String) As Boolean
        Dim myWriter As StreamWriter

        If String.IsNullOrEmpty(myFile) Then
            MessageBox.Show("Can not save data. Missing file name!", "ERROR!!!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return False
        End If

        If Form1.DemoVersion Then myMenge = "99"

        If Form1.ReplacePoint2Comma Then
            ' This rewrites the shared myMenge itself ("1.5" becomes "1,5"), so the grid row that
            ' callers add afterwards shows the comma form too.
            myMenge = Replace(myMenge, ".", ",")
        End If

        Try
            myWriter = New StreamWriter(myFile, True, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try

        myWriter.Write(myAktion + Form1.t_Delimiter)
        myWriter.Write(myUser + Form1.t_Delimiter)
        myWriter.Write(myDate + Form1.t_Delimiter)
        myWriter.Write(myTime + Form1.t_Delimiter)
        myWriter.Write(myArtNr + Form1.t_Delimiter)
        myWriter.Write(myLagerort + Form1.t_Delimiter)
        myWriter.Write(myMenge + Form1.t_Delimiter)
        If String.IsNullOrEmpty(myArt_TextNeu) Then
            myWriter.WriteLine(myVG01)
        Else
            myWriter.Write(myVG01 + Form1.t_Delimiter)
            myWriter.WriteLine(myArt_TextNeu)
        End If
        myWriter.Close()
        Return True
    End Function

    ''' <summary>
    ''' Keeps the date and time labels current, because each booking copies its timestamp from them.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        UpdateTime(Label_Date, Label_Time)
    End Sub

    ''' <summary>
    ''' Shows the article table and, after it closes, looks up the article number from the first
    ''' cell of the selected row. If no row is current, the resulting exception is swallowed and the
    ''' mask stays unchanged.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim frm As New Form_ArtShow
        Dim myResult As Integer

        frm.Text = "SHOW ArticleTable"
        frm.ShowDialog()

        Try
            Dim FoundArt(Form1.t_ArtFileFieldLen) As String
            Dim ART_NR As String
            ART_NR = CStr(frm.DataGridViewX1.CurrentRow.Cells.Item(0).Value)
            myResult = ArtikelSuch(TextBoxX_ArtFile.Text, ART_NR, FoundArt)

            If myResult >= 0 Then
                Me.ShowArtValues2Lcd(FoundArt)
            End If
            Me.TB_Menge.Focus()
        Catch ex As Exception
        End Try
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' With automatic quantity on, entering the quantity field books immediately, running the same
    ''' checks and save steps as BT_OK_Click. Enter in the article field therefore moves focus here
    ''' and books the article with the default quantity, then returns focus to the article field for
    ''' the next scan.
    ''' </summary>
    Private Sub TB_Menge_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Menge.Enter
        If Not Me.CheckBox_Automenge.Checked Then Exit Sub
        Dim Alte_Farb As System.Drawing.Color

        If String.IsNullOrEmpty(Me.TB_ANr.Text) Then
            Alte_Farb = Me.TB_ANr.BackColor
            Me.TB_ANr.BackColor = Color.Red
            MessageBox.Show("Please Input Data!", Me.BT_OK.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.TB_ANr.BackColor = Alte_Farb
            Exit Sub
        End If

        If String.IsNullOrEmpty(Me.TB_Menge.Text) Then
            Alte_Farb = Me.TB_Menge.BackColor
            Me.TB_Menge.BackColor = Color.Red
            MessageBox.Show("Please Input Data!", Me.BT_OK.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.TB_Menge.BackColor = Alte_Farb
            Exit Sub
        End If

        If Form1.DemoVersion Then Me.TB_Menge.Text = "99"

        myAktion = _Typ
        myUser = Me.TB_User.Text
        myDate = Label_Date.Text
        myTime = Label_Time.Text
        myArtNr = Me.TB_ANr.Text
        myLagerort = Me.TB_Lagerort.Text
        myMenge = Me.TB_Menge.Text
        myVG01 = Me.TB_Vorgang.Text
        myArt_TextNeu = Me.TB_AText.Text

        If DatenSpeichernArtikel(TextBoxX_BuchFile.Text) Then
            Dim myRow As DataRowView
            myRow = CType(Me.BindingSource1.AddNew, DataRowView)
            myRow.Item("xTyp") = myAktion
            myRow.Item("xUser") = myUser
            myRow.Item("xDate") = myDate
            myRow.Item("xTime") = myTime
            myRow.Item("xArtNr") = myArtNr
            myRow.Item("xLagerort") = myLagerort
            myRow.Item("xValue") = myMenge
            myRow.Item("xVG01") = myVG01
            myRow.Item("xArtText") = myArt_TextNeu
            myRow.EndEdit()

            If Form1.OpenMode = Form1.OpenSql Then
                If Not InsertSqLValue_wPublic() Then
                    Me.Panel_SQLError.Visible = True
                    Me.GroupPanel_Aktion.Enabled = False
                    Me.Bar1.Enabled = False
                    Me.Close()
                End If

            End If
        End If
        Clear_InputFields()
        Me.TB_ANr.Focus()
    End Sub

    Private Sub TB_Menge_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Menge.KeyPress
        ' Lets through digits, control keys, comma and point; any other character is suppressed by
        ' setting Handled.
        If Char.IsNumber(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "." Then
            'Die eingegebene Zeichen ist eine Nummer oder Steuer zeichs
            'und wird darauf verarbeitet.
        Else
            'Die eingegebene Zeichen wird vernachlässigt
            e.Handled = True
        End If

        Select Case e.KeyChar
            ' Enter counts as a control character, so it passes the filter and then moves focus to
            ' the OK button.
            Case ControlChars.Cr
                Me.BT_OK.Focus()
            ' vbESC holds Chr(27), the Esc key.
            Case vbESC
                Me.TB_ANr.Focus()

        End Select


    End Sub

    ''' <summary>
    ''' Enter moves to the quantity field, which first raises TB_ANr_Validated and its article
    ''' lookup. Esc jumps to the process field.
    ''' </summary>
    Private Sub TB_ANr_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_ANr.KeyPress
        Select Case e.KeyChar
            Case ControlChars.Cr
                Me.TB_Menge.Focus()
            Case vbESC
                Me.TB_Vorgang.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same rule as Clear_InputFields straight away when the option is toggled.
    ''' </summary>
    Private Sub CheckBox_Automenge_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Automenge.CheckedChanged
        Select Case Me.CheckBox_Automenge.Checked
            Case True
                Me.TB_Menge.Text = Me.TextBoxX_Automenge.Text
            Case Else
                Me.TB_Menge.Text = ""
        End Select

    End Sub

#End Region

End Class
