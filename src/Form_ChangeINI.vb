''' <summary>
''' Lets the user open a SQL Server connection using only the text highlighted in TextBox1,
''' reporting success or the error message.
''' </summary>
Public Class Form_ChangeINI

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        Dim answer As System.Windows.Forms.DialogResult

        ' Shows only the highlighted text; with nothing selected the message is empty.
        answer = MessageBox.Show(TextBox1.SelectedText, "SQL Verbindung prüfen?", MessageBoxButtons.YesNo)
        If answer = Windows.Forms.DialogResult.Yes Then
            Try
                ' An empty or malformed selection throws here; Using closes the connection
                ' straight after Open succeeds.
                Using con As New System.Data.SqlClient.SqlConnection(TextBox1.SelectedText)
                    con.Open()
                End Using
                MessageBox.Show("OK", ButtonTest.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message, ButtonTest.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End Try
        End If

    End Sub

    Private Sub ButtonX_Exit_Click(sender As Object, e As EventArgs) Handles ButtonX_Exit.Click
        ' A caller using ShowDialog receives OK even though nothing is saved here.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
