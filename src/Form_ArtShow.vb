''' <summary>
''' Shows a semicolon-separated article file, whose path is read from Form1, as a read-only grid.
''' Loading the form sets the label texts and then calls CheckArtFile. That method either shows the
''' not-found label and clears the grid, or builds a four-column table, binds it to the grid and
''' fills it with one row per line of the file. Double-clicking the grid closes the form.
''' </summary>
Public Class Form_ArtShow
    Private Sub Form_ArtShow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This message is only made visible later, when the file path does not exist.
        Label1.Text = "No ArticleTable In System!"

        LabelX1.Text = "ArticleTable"

        CheckArtFile()
    End Sub

    Private Sub CheckArtFile()
        Dim sr As System.IO.StreamReader
        Dim filename As String
        Dim Art_Slize_t1() As String
        Dim row_all As Integer
        Dim DT As DataTable
        Dim RowCount As Integer
        Dim columncount As Short = 10

        'datagridview X
        filename = Form1.TextBoxX_ArtFile.Text
        If System.IO.File.Exists(filename) = False Then
            Label1.Visible = True
            DataGridViewX1.DataSource = Nothing
            Exit Sub
        Else
            Label1.Visible = False
            LabelX1.Text = Form1.TextBoxX_ArtFile.Text
        End If

        DT = New DataTable(0)

        With DT
            .Columns.Add("Art#")
            .Columns.Add("Text")
            ' The third column's header is taken from Form1 rather than being fixed here.
            .Columns.Add(Form1.ArtInputFeld3HeaderAbgang)
            .Columns.Add("Location")

            .Columns.Item(0).ReadOnly = True
            .Columns.Item(1).ReadOnly = True
            .Columns.Item(2).ReadOnly = True
            .Columns.Item(3).ReadOnly = True

        End With

        ' The table is bound before any rows are added, so the grid lists the rows as they are
        ' read.
        DataGridViewX1.DataSource = DT

        Try
            ' The file is decoded as Windows-1252, code page 1252, not UTF-8.
            sr = New System.IO.StreamReader(filename, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show("**Error: " & ex.Message, "280320122349", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        row_all = 0
        While sr.Peek > -1

            Dim lineIn As String = sr.ReadLine
            Dim NumberOfItems As Integer

            ' A line "A1;Desc;5;Shelf;x" splits into 5 items, and only the first four are used. A
            ' line with no semicolon gives 1 item and adds no row.
            Art_Slize_t1 = lineIn.Split(";")
            NumberOfItems = Art_Slize_t1.Length

            '*avoid system exception error run 18.07.2013
            Try
                If NumberOfItems = 2 Then
                    DT.Rows.Add(Art_Slize_t1(0), Art_Slize_t1(1))

                ElseIf NumberOfItems = 3 Then
                    DT.Rows.Add(Art_Slize_t1(0), Art_Slize_t1(1), Art_Slize_t1(2))

                ElseIf NumberOfItems > 3 Then
                    DT.Rows.Add(Art_Slize_t1(0), Art_Slize_t1(1), Art_Slize_t1(2), Art_Slize_t1(3))

                End If

            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
                sr.Close()

            End Try

            row_all = row_all + 1
        End While


        sr.Close()

        ' Columns are sized to fit their contents only after all rows are loaded.
        DataGridViewX1.AutoResizeColumns()

    End Sub

    Private Sub DataGridViewX1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridViewX1.DoubleClick
        Me.Close()
    End Sub
End Class
