Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports wws_batch

''' <summary>
''' The SQL Server stand-in of stubs/SqlServer, started on a free loopback port with its tables in a
''' folder of its own.
''' </summary>
Public Class SqlStandIn
    Implements IDisposable

    ''' <summary>
    ''' Each instance gets its own table folder under the temp path, and Dispose deletes it.
    ''' </summary>
    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), "wwsbatch-sql-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly ConnectionString As String
    Private ReadOnly Server As Process

    Public Sub New()
        Directory.CreateDirectory(DataFolder)
        Dim port As Integer = FreePort()
        ' The server executable is found four folders above the test output folder and run under
        ' mono, with the port and the data folder as arguments.
        Dim exe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/SqlServer/bin/Debug/net48/SqlServerStandIn.exe"))
        Server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port & " """ & DataFolder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the process writes its first line of output, so the constructor returns
        ' only after the server has started.
        Server.StandardOutput.ReadLine()
        ' 'host,port' in Data Source is the SQL Server syntax for a TCP port, and Pooling=False
        ' makes each connect open a new connection.
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=wws;User ID=sa;Password=x;Encrypt=False;Pooling=False"
    End Sub

    ''' <summary>
    ''' Lets the system pick an unused loopback port and releases it at once; tests also use it as
    ''' an address where nothing listens.
    ''' </summary>
    Public Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return port
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill ends the server before its data folder is deleted.
        Server.Kill()
        Directory.Delete(DataFolder, True)
    End Sub
End Class

''' <summary>
''' Runs the program against one SqlStandIn that xUnit's class fixture shares across all tests of
''' this class. The tests cover connecting through the SQL dialog, booking into a table file, and
''' editing and testing connection strings.
''' </summary>
Public Class SqlTests
    Inherits ProgramTest
    Implements IClassFixture(Of SqlStandIn)

    Private ReadOnly Sql As SqlStandIn

    Public Sub New(ByVal sql As SqlStandIn)
        Me.Sql = sql
    End Sub

    ''' <summary>
    ''' The SQL dialog lists the lines of this file, so each test writes it before opening the
    ''' dialog.
    ''' </summary>
    Private Function ConnectionFile() As String
        Return Path.Combine(Dir, "SQLConnection.ini")
    End Function

    ''' <summary>
    ''' File > Start SQL Mode: Connect, choosing the given line of the connection file.
    ''' </summary>
    Private Sub Connect(ByVal f As Form1, ByVal line As Integer)
        ' Only the SQL dialog is driven: it selects the given entry, then clicks Connect once this
        ' tick has returned. If the dialog is still visible afterwards, the connect failed, and
        ' Exit closes it so that PerformClick on BT_StartSql can return.
        OnDialog = Function(dlg)
                       Dim sqlForm As Form_SQL1 = TryCast(dlg, Form_SQL1)
                       If sqlForm Is Nothing Then Return DialogResult.OK
                       sqlForm.ListBox_Connections.SelectedIndex = line
                       ' After a failed connect the dialog stays open until the user leaves it.
                       sqlForm.BeginInvoke(New MethodInvoker(Sub()
                                                                 sqlForm.ButtonX_Connect.PerformClick()
                                                                 If sqlForm.Visible Then sqlForm.ButtonX_Exit.PerformClick()
                                                             End Sub))
                       Return DialogResult.None
                   End Function
        f.BT_StartSql.PerformClick()
        ' Clearing OnDialog lets later dialogs fall back to Answers or OK.
        OnDialog = Nothing
    End Sub

    Private Function StartInSqlMode(ByVal table As String) As Form1
        Dim f As Form1 = StartForm1()
        ' The connection file holds only the working string, so the first entry connects.
        File.WriteAllLines(ConnectionFile(), {Sql.ConnectionString})
        Connect(f, 0)
        f.TextBoxX_BuchFile.Text = Path.Combine(Dir, "buchung.xls")
        Form1.SQLTable = table
        Form1.SQLFieldName_Typ = "xType"
        Form1.SQLFieldname_User = "xPersId"
        Form1.SQLFieldName_Date = "xDate"
        ' Empty field names leave those columns out of the insert, so xArtNr stays empty in the
        ' table row even though 4711 was entered.
        Form1.SQLFieldname_ArtNr = ""
        Form1.SQLFieldname_ArtText = ""
        Form1.SQLFieldname_Location = ""
        Form1.SQLFieldname_Value1 = "xValue"
        Form1.SQLFieldname_VG01 = "xVG01"
        ' Dispatch is chosen before the entries are made, so the row's type column reads
        ' 'Dispatch'.
        f.BT_Abgang.PerformClick()
        f.TB_User.Text = "hans"
        f.TB_Vorgang.Text = "INV-3"
        f.TB_ANr.Text = "4711"
        f.TB_Menge.Text = "4"
        Return f
    End Function

    <Fact>
    Public Sub ConnectPutsTheProgramIntoSqlMode()
        Dim f As Form1 = StartForm1()
        ' The first entry points at a port where nothing listens and the second line is blank. The
        ' assertion on SQLConnectionstringNeu expects index 1 to select the third line, so the
        ' blank line must not be listed.
        File.WriteAllLines(ConnectionFile(), {"Data Source=127.0.0.1," & SqlStandIn.FreePort() & ";Connect Timeout=5;Pooling=False", "", Sql.ConnectionString})
        Connect(f, 1)

        Assert.Equal(Form1.OpenSql, Form1.OpenMode)
        Assert.Equal(Sql.ConnectionString, Form1.SQLConnectionstringNeu)
        Assert.True(f.PanelEx_Sql.Visible)
    End Sub

    <Fact>
    Public Sub ConnectWithNothingListeningStaysInFileMode()
        Dim f As Form1 = StartForm1()
        ' Nothing listens on a freshly released port, so the connect fails within the 5 second
        ' timeout and the program stays in OpenNoDatabase.
        File.WriteAllLines(ConnectionFile(), {"Data Source=127.0.0.1," & SqlStandIn.FreePort() & ";Connect Timeout=5;Pooling=False"})
        Connect(f, 0)

        Assert.Equal(Form1.OpenNoDatabase, Form1.OpenMode)
        Assert.False(f.PanelEx_Sql.Visible)
        Assert.StartsWith("Start SQL Mode: Connect: ", Dialogs.Last())
    End Sub

    <Fact>
    Public Sub ABookingInSqlModeLandsInTheFileAndTheTable()
        Dim table As String = Path.Combine(Sql.DataFolder, "BDEData.csv")
        ' The table is a semicolon-separated file in the server's data folder, named after the
        ' table, with the column names as its first line.
        File.WriteAllText(table, "xType;xPersId;xDate;xValue;xArtNr;xVG01" & vbLf)
        Dim f As Form1 = StartInSqlMode("BDEData")
        f.BT_OK.PerformClick()

        ' The booking goes to the booking file as well as into the table: one line there, and one
        ' row after the header in the table.
        Assert.Single(File.ReadAllLines(f.TextBoxX_BuchFile.Text))
        Dim row As String = File.ReadAllLines(table)(1)
        ' The expected row is type, user, date and time joined by a space, 99 for xValue, an empty
        ' xArtNr, and the document number in xVG01.
        Assert.Equal("Dispatch;hans;" & Form1.myDate & " " & Form1.myTime & ";99;;INV-3", row)
        Assert.False(f.Panel_SQLError.Visible)
    End Sub

    <Fact>
    Public Sub AFailedInsertShowsTheSqlErrorAndStopsTheProgram()
        Dim f As Form1 = StartInSqlMode("NoSuchTable")
        Dim errorShown As Boolean = False
        ' The error panel may be shown and hidden again during the click, so the handler records
        ' whether it was ever visible.
        AddHandler f.Panel_SQLError.VisibleChanged, Sub() errorShown = errorShown OrElse f.Panel_SQLError.Visible
        f.BT_OK.PerformClick()

        ' A table the server does not know makes the insert fail. The program then disables its
        ' panels and hides Form1, while the booking file already has its line.
        Assert.Contains("SQL ERROR: Invalid object name 'NoSuchTable'.", Dialogs.Last())
        Assert.True(errorShown)
        Assert.False(f.GroupPanel_Aktion.Enabled)
        Assert.False(f.Bar1.Enabled)
        Assert.False(f.Visible)
        Assert.Single(File.ReadAllLines(f.TextBoxX_BuchFile.Text))
    End Sub

    <Fact>
    Public Sub TheConnectionFileIsSavedOnlyWithSaveChecked()
        Dim f As Form1 = StartForm1()
        File.WriteAllLines(ConnectionFile(), {"Data Source=old"})
        Dim save As Boolean = False
        Dim listed As New List(Of String)
        ' The SQL dialog opens the edit dialog and records the list it shows afterwards. The edit
        ' dialog checks the old string, replaces it, and sets CheckBox_Save from save.
        OnDialog = Function(dlg)
                       Dim sqlForm As Form_SQL1 = TryCast(dlg, Form_SQL1)
                       If sqlForm IsNot Nothing Then
                           sqlForm.BeginInvoke(New MethodInvoker(Sub()
                                                                     sqlForm.ButtonX_Edit.PerformClick()
                                                                     listed = sqlForm.ListBox_Connections.Items.Cast(Of String).ToList()
                                                                     sqlForm.Close()
                                                                 End Sub))
                           Return DialogResult.None
                       End If
                       Dim edit As Form_ChangeINI = CType(dlg, Form_ChangeINI)
                       Assert.Equal("Data Source=old", edit.TextBox1.Text.Trim())
                       edit.TextBox1.Text = "Data Source=new"
                       edit.CheckBox_Save.Checked = save
                       edit.BeginInvoke(New MethodInvoker(AddressOf edit.ButtonX_Exit.PerformClick))
                       Return DialogResult.None
                   End Function
        f.BT_StartSql.PerformClick()
        ' With save unchecked, neither the file nor the list changes.
        Assert.Equal("Data Source=old", File.ReadAllText(ConnectionFile()).Trim())
        Assert.Equal({"Data Source=old"}, listed)

        save = True
        f.BT_StartSql.PerformClick()
        ' With save checked, the file holds exactly the new text with no line break added, and the
        ' list is reloaded from it.
        Assert.Equal("Data Source=new", File.ReadAllText(ConnectionFile()))
        Assert.Equal({"Data Source=new"}, listed)
    End Sub

    <Fact>
    Public Sub ChangeIniTestsTheSelectedConnectionString()
        Using edit As New Form_ChangeINI
            edit.Show()
            edit.TextBox1.Text = "Data Source=127.0.0.1," & SqlStandIn.FreePort() & ";Connect Timeout=5;Pooling=False" & vbCrLf & Sql.ConnectionString
            ' Only the selected text is tested, here the working string on the second line.
            edit.TextBox1.Select(edit.TextBox1.Text.IndexOf(Sql.ConnectionString), Sql.ConnectionString.Length)
            ' Yes answers the first dialog the test button opens, and the last dialog recorded
            ' holds the result.
            Answers.Enqueue(DialogResult.Yes)
            edit.ButtonTest.PerformClick()
            Assert.Equal("Test: OK", Dialogs.Last())

            ' Selecting the first line tests the address where nothing listens, which must not
            ' report OK.
            edit.TextBox1.Select(0, edit.TextBox1.Text.IndexOf(vbCrLf))
            Answers.Enqueue(DialogResult.Yes)
            edit.ButtonTest.PerformClick()
            Assert.NotEqual("Test: OK", Dialogs.Last())
            Assert.StartsWith("Test: ", Dialogs.Last())
        End Using
    End Sub

End Class
