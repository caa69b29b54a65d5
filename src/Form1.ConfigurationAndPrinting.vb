Imports System.IO
Imports System.ComponentModel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Table Konfiguration"
#End Region



#Region "DataGridView Druck"
    Private Sub Konfiguration_Laden(ByVal myINIFile As String)
        ' With no configuration file, every control and setting keeps its default.
        If Not File.Exists(myINIFile) Then Exit Sub


        Dim sr As StreamReader
        Try
            sr = New StreamReader(myINIFile)

        Catch ex As Exception
            Exit Sub
        End Try


        Dim Line As String

        Dim iDblPos As Int16
        Dim Tag, Wert As String

        Do While sr.Peek() > -1
            Line = sr.ReadLine
            ' Only the first colon splits tag from value, so values may contain colons, as in
            ' "C:\data\art.txt". Lines with no colon or a leading colon are skipped. Tags are not
            ' trimmed and must match exactly.
            iDblPos = Line.IndexOf(":")
            If iDblPos > 0 Then
                Tag = Line.Substring(0, iDblPos)
                Wert = Line.Substring(iDblPos + 1)


                Select Case Tag

                    Case "Table_ColField"
                        Try
                            ' The value must read "Column = value". A missing "=" or an unknown
                            ' column name raises an error that is shown as a warning, and reading
                            ' goes on with the next line.
                            Dim sA() As String = Wert.Split("=")
                            sA(0) = sA(0).Trim(" ")
                            sA(1) = sA(1).Trim(" ")
                            ' CBool accepts "True", "False" or a number, with zero meaning hidden.
                            DataGridViewX1.Columns(sA(0)).Visible = CBool(sA(1))
                        Catch ex As Exception
                            MessageBox.Show("Case Tabelle " & ex.Message, "Konfiguration ERROR 01", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End Try

                    Case "Table_ColName"
                        Try
                            Dim sA() As String = Wert.Split("=")
                            sA(0) = sA(0).Trim(" ")
                            sA(1) = sA(1).Trim(" ")
                            DataGridViewX1.Columns(sA(0)).HeaderText = sA(1).ToString
                        Catch ex As Exception
                            MessageBox.Show("Case Spalte " & ex.Message, "Konfiguration ERROR 02", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End Try

                    Case "User"
                        TB_User.Text = Wert.Trim(" ")

                    Case "UserReadOnly"
                        Try
                            ' Boolean.Parse takes only "True" or "False", in any case. Any other
                            ' value leaves the setting as it was, without a message.
                            TB_User.ReadOnly = Boolean.Parse(Wert.Trim(" "))
                        Catch ex As Exception

                        End Try


                    Case "InputData"
                        TextBoxX_BuchFile.Text = Wert.Trim(" ")

                    Case "ArtHostFile"
                        TextBoxX_ArtFile.Text = Wert.Trim(" ")

                    Case "FreeArtNoAllowed"
                        Try
                            ' Keeps its value when the key is absent or its value does not parse.
                            _FreeArtNo = Boolean.Parse(Wert.Trim(" "))
                        Catch ex As Exception

                        End Try


                    Case "ButtonTextDispatch"
                        BT_Abgang.Text = Wert.Trim(" ")

                    Case "ButtonTextApproach"
                        BT_Zugang.Text = Wert.Trim(" ")

                    Case "ButtonTextInventory"
                        BT_Inventur.Text = Wert.Trim(" ")

                    Case "ButtonTextOrder"
                        BT_Order.Text = Wert.Trim(" ")

                    Case "AddonInputHeader"
                        _VGTExtHeader = Wert.Trim(" ")
#Region "SQL Export Table"

                    Case "SQLTable"
                        SQLTable = Wert.Trim(" ")

                    Case "SQLFieldName_Typ"
                        SQLFieldName_Typ = Wert.Trim(" ")

                    Case "SQLFieldName_User"
                        SQLFieldname_User = Wert.Trim(" ")

                    Case "SQLFieldName_Date"
                        SQLFieldName_Date = Wert.Trim(" ")

                    Case "SQLFieldName_ArtNr"
                        SQLFieldname_ArtNr = Wert.Trim(" ")

                    Case "SQLFieldName_ArtText"
                        SQLFieldname_ArtText = Wert.Trim(" ")

                    Case "SQLFieldName_Location"
                        SQLFieldname_Location = Wert.Trim(" ")

                    Case "SQLFieldName_Value1"
                        SQLFieldname_Value1 = Wert.Trim(" ")

                    Case "SQLFieldName_VG01"
                        SQLFieldname_VG01 = Wert.Trim(" ")
#End Region

                End Select

            End If
        Loop

        sr.Close()

    End Sub
    Private Function Artikeldatei_Festlegen(ByVal myFile As String) As String

        Dim sPath As String = GetDirFromFileName(myFile)
        Dim sName As String
        Try
            ' This takes the text after the last backslash, or the whole string when there is
            ' none. For "C:\data\art.txt" the last backslash is at 7, giving Substring(8, 7) =
            ' "art.txt".
            sName = myFile.Substring(myFile.LastIndexOf("\"c) + 1, myFile.Length - myFile.LastIndexOf("\"c) - 1)
        Catch ex As Exception
            ' If the name cannot be split, the dialog opens in the program folder with the whole
            ' input as its file name.
            sPath = Application.StartupPath
            sName = myFile
        End Try
        Dim ofd As New System.Windows.Forms.OpenFileDialog()
        With ofd
            .CheckFileExists = True
            .FileName = sName
            .Title = "Choose Article Host File:"
            .InitialDirectory = sPath
            .Filter = "TXT Format (*.txt)|*.txt|XLS CSV Format (*.xls)|*.xls;*.csv|All Files (*.*)|*.*"
        End With
        Dim result As DialogResult = ofd.ShowDialog()

        If result = Global.System.Windows.Forms.DialogResult.OK Then
            TextBoxX_ArtFile.Text = ofd.FileName
            ' The booking file goes into the folder of the chosen article file, under DateiName.
            TextBoxX_BuchFile.Text = GetDirFromFileName(ofd.FileName) & "\" & DateiName

            Return ofd.FileName
        Else
            ' A cancelled dialog returns the string "1", and both text boxes keep their previous
            ' values.
            Return 1
        End If

    End Function
    Private Sub BT_Abgang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Abgang.Click

        BT_Abgang.Checked = True
        BT_Zugang.Checked = False
        BT_Inventur.Checked = False
        BT_Order.Checked = False
        ' _Typ stores the button caption, which the configuration may have replaced, so it carries
        ' the configured text rather than a fixed keyword.
        _Typ = BT_Abgang.Text
        ' The action panel is enabled only once a booking type has been chosen.
        GroupPanel_Aktion.Enabled = True
        TB_User.Focus()

    End Sub
    Private Sub BT_Zugang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Zugang.Click

        BT_Abgang.Checked = False
        BT_Zugang.Checked = True
        BT_Inventur.Checked = False
        BT_Order.Checked = False

        _Typ = BT_Zugang.Text
        GroupPanel_Aktion.Enabled = True
        TB_User.Focus()
    End Sub
    Private Sub BT_Inventur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Inventur.Click

        BT_Abgang.Checked = False
        BT_Zugang.Checked = False
        BT_Inventur.Checked = True
        BT_Order.Checked = False
        _Typ = BT_Inventur.Text
        GroupPanel_Aktion.Enabled = True
        TB_User.Focus()
    End Sub
    Private Sub BT_Order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Order.Click

        BT_Abgang.Checked = False
        BT_Zugang.Checked = False
        BT_Inventur.Checked = False
        BT_Order.Checked = True
        _Typ = BT_Order.Text
        GroupPanel_Aktion.Enabled = True
        TB_User.Focus()
    End Sub
#Region "Datagridview Drucken"

    ' Declare a StringFormat object to use for formatting the cell data.

    ' Declare a StringFormat object to use for formatting the cell
    ' data of a ComboBox column.

    ' Declare a Button object to use as a model for the DataGridView
    ' Button column.
    ' Declare a CheckBox object to use as a model for the
    ' DataGridView CheckBox column.
    ' Declare a ComboBox to use as a model for the DataGridView
    ' ComboBox column.

    ' Declare variables for page-by-page printing.

    Private Sub PreparePrintArtikel()

        ' Clearing the source first makes the grid bind to BindingSource1 afresh.
        dgv1.DataSource = Nothing
        With dgv1
            .Visible = False
            .ReadOnly = True
            .DataSource = BindingSource1
            ' No empty new-row line, so Rows.Count holds only data rows.
            .AllowUserToAddRows = False
            .EndEdit()
        End With
    End Sub
    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Set up the StringFormat object for formatting cell contents.
        oStringFormat = New StringFormat()
        oStringFormat.Alignment = StringAlignment.Near
        oStringFormat.LineAlignment = StringAlignment.Center
        oStringFormat.Trimming = StringTrimming.EllipsisCharacter

        ' Set up the StringFormat object for formatting
        ' the cell contents of a DataGridView text box or
        ' combo box cell.
        oStringFormatComboBox = New StringFormat()
        oStringFormatComboBox.LineAlignment = StringAlignment.Center
        oStringFormatComboBox.FormatFlags = StringFormatFlags.NoWrap
        oStringFormatComboBox.Trimming = StringTrimming.EllipsisCharacter

        ' Set up the button to use as a model for
        ' the DataGridView button column.
        oButton = New Button()

        ' Set up the check box to use as a model for
        ' the DataGridView check box column.
        oCheckbox = New CheckBox()

        ' Set up the combo box to use as a model for
        ' the DataGridView combo box column.
        oComboBox = New ComboBox()

        ' Calculate the total column width in the DataGridView
        ' control. 
        nTotalWidth = 0
        ' Every column is summed, hidden ones included, and PrintPage lays out and prints the same
        ' full column list, so the scaling stays consistent.
        For Each oColumn As DataGridViewColumn In DruckQuelleDGV.Columns
            nTotalWidth += oColumn.Width
        Next
        ' These are reset for every print job, so a preview followed by a print starts again at
        ' row 0 and page 1.
        nPageNo = 1
        NewPage = True
        nRowPos = 0
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Static lists keep the column layout between PrintPage calls. They are rebuilt only on
        ' page 1 and reused for every later page.
        Static oColumnLefts As New ArrayList()
        Static oColumnWidths As New ArrayList()
        Static oColumnTypes As New ArrayList()
        Static nHeight As Int16

        Dim i, nCount, nLeftMargin, nTopMargin As Int16
        Dim oColumn As DataGridViewColumn
        Dim oRow As DataGridViewRow
        Dim oCell As DataGridViewCell
        Dim sOutput As String


        nTopMargin = e.MarginBounds.Top
        nLeftMargin = e.MarginBounds.Left

        ' Layout depends on the first page's margins, so every page of one job shares the same
        ' column positions.
        If nPageNo = 1 Then

            oColumnLefts.Clear()
            oColumnWidths.Clear()
            oColumnTypes.Clear()
            nHeight = 0

            ' Calculate the cell widths and the full table
            ' width based on the space available on the page.

            For Each oColumn In DruckQuelleDGV.Columns

                ' nScreenWidth works out to the column's own width, so each printed width is the
                ' on-screen width scaled to the page. For example, widths 100, 200 and 100 (total
                ' 400) on a 700 wide margin print as 175, 350 and 175.
                Dim nScreenWidth As Double = oColumn.Width / nTotalWidth * nTotalWidth
                Dim nPrintWidth As Int16 =
                 CInt(Math.Floor(nScreenWidth * (e.MarginBounds.Width / nTotalWidth)))

                ' Calculate the row height. If headers are set to
                ' wrap, the header height could be greater than
                ' the height of a single row.
                nHeight = Math.Max(nHeight,
                    Convert.ToInt16(e.Graphics.MeasureString(
                    oColumn.HeaderText, oColumn.InheritedStyle.Font,
                    nPrintWidth).Height + 11))


                oColumnLefts.Add(nLeftMargin)
                oColumnWidths.Add(nPrintWidth)
                oColumnTypes.Add(oColumn.GetType())

                nLeftMargin = nLeftMargin + nPrintWidth
            Next

        End If

        ' Loop through the remaining rows of the DataGridView control.
        Do While nRowPos < DruckQuelleDGV.Rows.Count

            oRow = DruckQuelleDGV.Rows(nRowPos)

            ' If the current row would print past the
            ' bottom margin of the page, stop printing 
            ' and request to print another page.
            If nTopMargin + 2 * nHeight >= e.MarginBounds.Height + e.MarginBounds.Top Then
                ' False marks a page that is not the last; nCount is the number of rows on it.
                DrawFooter(e, nCount, False)
                NewPage = True
                nPageNo = Convert.ToInt16(nPageNo + 1)
                ' PrintPage is called again and goes on from nRowPos, which still points at the
                ' row that did not fit.
                e.HasMorePages = True
                Return
            End If

            ' Display the column headers on every page.

            If NewPage Then
                ' Draw the page header.

                If DruckHeader > "" Then
                    ' The header is drawn above the top margin, raised by its own measured height
                    ' plus 13.
                    e.Graphics.DrawString(DruckHeader,
                    New Font(DruckQuelleDGV.Font, FontStyle.Bold),
                    Brushes.Black, e.MarginBounds.Left,
                    e.MarginBounds.Top - e.Graphics.MeasureString(DruckHeader,
                    New Font(DruckQuelleDGV.Font,
                    FontStyle.Bold), e.MarginBounds.Width).Height - 13)
                End If
                ' Each page restarts at the top margin, with the column header band drawn first.
                nTopMargin = e.MarginBounds.Top

                ' Draw a rectangle behind the headers, then draw
                ' the headers over the top of these.
                i = 0
                For Each oColumn In DruckQuelleDGV.Columns

                    e.Graphics.FillRectangle(New SolidBrush(Color.LightGray),
                    New Rectangle(CInt(oColumnLefts(i)),
                    nTopMargin, CInt(oColumnWidths(i)), nHeight))

                    e.Graphics.DrawRectangle(Pens.Black,
                    New Rectangle(CInt(oColumnLefts(i)),
                    nTopMargin, CInt(oColumnWidths(i)), nHeight))

                    e.Graphics.DrawString(oColumn.HeaderText,
                    oColumn.InheritedStyle.Font,
                    New SolidBrush(oColumn.InheritedStyle.ForeColor),
                    New RectangleF(CSng(oColumnLefts(i)), nTopMargin,
                    CSng(oColumnWidths(i)), nHeight), oStringFormat)
                    i = i + 1
                Next
                NewPage = False
            End If


            ' Rows start one band below the header, and each row moves down by the same nHeight.
            nTopMargin = nTopMargin + nHeight

            i = 0

            ' Draw the cellls of the current row that should be printed
            ' to the PrintPageEventArgs.Graphics used to print the page.
            For Each oCell In oRow.Cells

                ' Print the cell contents. Use the StringFormat object
                ' for text cells to properly print multiline cell values.
                ' Cell type is determined by the type of column
                ' that created the cell.

                If oColumnTypes(i) Is GetType(DataGridViewTextBoxColumn) OrElse
                oColumnTypes(i) Is GetType(DataGridViewLinkColumn) Then

                    ' For a DataGridViewTextBoxCell cell or a 
                    ' DataGridViewLinkCell cell, print the cell value. Use 
                    ' the cell InhertedStyle to define the 
                    ' font and brushes used to draw the text.
                    sOutput = oCell.InheritedStyle.Format
                    sOutput = String.Format("{0:" & sOutput & "}", oCell.Value)
                    e.Graphics.DrawString(sOutput,
                    oCell.InheritedStyle.Font,
                    New SolidBrush(oCell.InheritedStyle.ForeColor),
                    New RectangleF(CSng(oColumnLefts(i)), nTopMargin,
                    CSng(oColumnWidths(i)), nHeight), oStringFormat)

                ElseIf oColumnTypes(i) Is GetType(DataGridViewButtonColumn) Then

                    ' For a DataGridViewButtonCell cell, print a button
                    ' that shows the cell value as its text.
                    oButton.Text = oCell.Value.ToString()
                    oButton.Size = New Size(CInt(oColumnWidths(i)), nHeight)
                    Dim oBitmap As New Bitmap(oButton.Width, oButton.Height)
                    oButton.DrawToBitmap(oBitmap, New Rectangle(0, 0, oBitmap.Width, oBitmap.Height))
                    e.Graphics.DrawImage(oBitmap, New Point(CInt(oColumnLefts(i)), nTopMargin))
                    oBitmap.Dispose()


                ElseIf oColumnTypes(i) Is GetType(DataGridViewCheckBoxColumn) Then

                    ' For a DataGridViewCheckBoxCell cell, print a checked or
                    ' unchecked check box based on the Boolean cell value. The
                    ' check mark is drawn into a temporary bitmap and then drawn
                    ' into the DataGridView check box column.
                    oCheckbox.Size = New Size(14, 14)
                    oCheckbox.Checked = CBool(oCell.Value)
                    Dim oTempBitmap As New Bitmap(CInt(oColumnWidths(i)), nHeight)
                    Dim oTargetGraphics As Graphics = Graphics.FromImage(oTempBitmap)
                    oTargetGraphics.FillRectangle(Brushes.White, New Rectangle(0, 0, oTempBitmap.Width, oTempBitmap.Height))
                    ' The 14x14 box is centred in the cell. In a 100x20 cell it is drawn at (43,
                    ' 3).
                    oCheckbox.DrawToBitmap(oTempBitmap, New Rectangle(CInt((oTempBitmap.Width - oCheckbox.Width) / 2), CInt((oTempBitmap.Height - oCheckbox.Height) / 2), oCheckbox.Width, oCheckbox.Height))
                    e.Graphics.DrawImage(oTempBitmap, New Point(CInt(oColumnLefts(i)), nTopMargin))
                    oTargetGraphics.Dispose()
                    oTempBitmap.Dispose()

                ElseIf oColumnTypes(i) Is GetType(DataGridViewComboBoxColumn) Then

                    ' For a DataGridViewComboBoxCell cell, the drop down button is drawn
                    ' into a temporary bitmap and then drawn into the
                    ' DataGridView combo box column.
                    oComboBox.Size = New Size(CInt(oColumnWidths(i)), nHeight)
                    Dim oTempBitMap2 As New Bitmap(oComboBox.Width, oComboBox.Height)
                    oComboBox.DrawToBitmap(oTempBitMap2, New Rectangle(0, 0, oTempBitMap2.Width, oTempBitMap2.Height))
                    e.Graphics.DrawImage(oTempBitMap2, New Point(CInt(oColumnLefts(i)), nTopMargin))
                    oTempBitMap2.Dispose()

                    ' Then, print the cell value in the text protion
                    ' of the combo box. Use the oStringFormatComboBox to
                    ' trim the text to the proper size.
                    e.Graphics.DrawString(oCell.Value.ToString(), oCell.InheritedStyle.Font, New SolidBrush(oCell.InheritedStyle.ForeColor), New RectangleF(oColumnLefts(i) + 1, nTopMargin, oColumnWidths(i) - 16, nHeight), oStringFormatComboBox)

                ElseIf oColumnTypes(i) Is GetType(DataGridViewImageColumn) Then

                    ' For a DataGridViewImageCell cell, print the image, centering
                    ' it in the column.
                    Dim oCellSize As Rectangle = New Rectangle(CInt(oColumnLefts(i)), nTopMargin, CInt(oColumnWidths(i)), nHeight)
                    Dim oImageSize As Size = CType(oCell, DataGridViewImageCell).Value.Size
                    ' The image keeps its own size and is centred in the cell.
                    e.Graphics.DrawImage(oCell.Value, New Rectangle(oColumnLefts(i) + CInt(((oCellSize.Width - oImageSize.Width) / 2)), nTopMargin + CInt(((oCellSize.Height - oImageSize.Height) / 2)), CType(oCell, DataGridViewImageCell).Value.Width, CType(oCell, DataGridViewImageCell).Value.Height))

                End If

                ' Draw the cell borders.
                e.Graphics.DrawRectangle(Pens.Black,
                New Rectangle(CInt(oColumnLefts(i)), nTopMargin,
                CInt(oColumnWidths(i)), nHeight))

                i = i + 1
            Next


            ' Increment the row position so the next row is printed.
            nRowPos = nRowPos + 1


            nCount = nCount + 1

        Loop

        ' True marks the last page.
        DrawFooter(e, nPageNo, True)

        ' End of the last page.
        e.HasMorePages = False

    End Sub
#End Region
#End Region

End Class
