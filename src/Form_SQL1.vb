Imports System.IO
Imports System.Data.SqlClient

''' <summary>
''' File > Start SQL Mode: lists the connection strings of the connection file, one a line, and
''' switches Form1 to SQL mode once the chosen one connects.
''' </summary>
Public Class Form_SQL1

    ''' <summary>
    ''' The connection file lies beside the configuration file.
    ''' </summary>
    Private Function ConnectionFileName() As String
        Return GetDirFromFileName(Form1.gb_FileConfigName) & "\" & Form1.gbConnectionFileName
    End Function

    Private Sub LoadConnections()
        ListBox_Connections.Items.Clear()
        If Not File.Exists(ConnectionFileName()) Then Exit Sub
        For Each Line As String In File.ReadAllLines(ConnectionFileName())
            If Line.Trim(" ") > "" Then ListBox_Connections.Items.Add(Line.Trim(" "))
        Next
        If ListBox_Connections.Items.Count > 0 Then ListBox_Connections.SelectedIndex = 0
    End Sub

    Private Sub Form_SQL1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadConnections()
    End Sub

    Private Sub ButtonX_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Edit.Click
        Dim frm As New Form_ChangeINI
        If File.Exists(ConnectionFileName()) Then frm.TextBox1.Text = File.ReadAllText(ConnectionFileName())

        ' The edited text is written back only on OK with "save" checked.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso frm.CheckBox_Save.Checked Then
            File.WriteAllText(ConnectionFileName(), frm.TextBox1.Text)
            LoadConnections()
        End If
        frm.Dispose()
    End Sub

    Private Sub ButtonX_Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Connect.Click
        If ListBox_Connections.SelectedItem Is Nothing Then Exit Sub
        Dim myConnectionString As String = ListBox_Connections.SelectedItem.ToString

        Try
            Using con As New SqlConnection(myConnectionString)
                con.Open()
            End Using
        Catch ex As Exception
            ' The program stays in file mode.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Sub
        End Try

        Form1.SQLConnectionstringNeu = myConnectionString
        Form1.OpenMode = Form1.OpenSql
        Form1.PanelEx_Sql.Visible = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
