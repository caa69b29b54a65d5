' Sets up the main form and writes bookings to SQL. Shared fields hold file paths, the delimiter
' and the SQL table and column names. Load relabels the menus, buttons and grid in English. It
' then takes the configuration file from the first command-line argument, or from the default
' under the user's application data folder, and loads it. Shown runs afterwards and does the
' license check, which may switch on demo mode. Closing calls SaveINIValues and stores the debug
' flag, and InsertSqLValue_wPublic turns the shared booking fields into one table row.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Shared vbESC As Char = Chr(27)
    Public Shared gb_FileSerialNo As String = Application.UserAppDataPath + "\" + "AES3571.DAT"
    Public Shared gb_SerialNoSWKennung As String = "CA" '= CA für wws_Batch
    Public Shared DemoVersion As Boolean = False
    Public Shared NoDemoFlag As Boolean = False

    Public Shared ReplacePoint2Comma As Boolean = False

    Public Shared t_ArtFileFieldLen = 4

    Public Shared _Typ As String = ""
    Public Shared ArtInputFeld3HeaderAbgang As String = "Asset"
    Public Shared gb_FileConfigName As String = Application.UserAppDataPath + "\" + "wws_batch.ini"
    Public Shared DateiName As String = "buchung.xls"
    Public Shared t_Delimiter As String = ";"
    Public Shared _FreeArtNo As Boolean = True
    Public Shared gbConnectionFileName As String = "SQLConnection.ini"

    Public Shared SQLTable As String = "BDEData"
    Public Shared SQLFieldName_Typ As String = "xType"
    Public Shared SQLFieldname_User As String = "xPersId"
    Public Shared SQLFieldName_Date As String = "xDate"
    ''' <summary>
    ''' An empty column name here and in the fields below makes InsertSqLValue_wPublic leave that
    ''' value out of the insert.
    ''' </summary>
    Public Shared SQLFieldname_ArtNr As String = ""

    Public Shared SQLFieldname_ArtText As String = ""
    Public Shared SQLFieldname_Location As String = ""
    Public Shared SQLFieldname_Value1 As String = "xValue"
    Public Shared SQLFieldname_VG01 As String = ""


    Public Shared OpenNoDatabase As Integer = 0
    Public Shared OpenSql As Integer = 1


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Language

        'main

        Label_Version.Text = "EN US 0.1.2"
        ButtonItem7.Text = "File"
        ButtonItem1.Text = "Data"

        'buttons
        BT_Abgang.Text = "Dispatch"
        BT_Zugang.Text = "Approach"
        BT_Inventur.Text = "Inventory"

        BT_Order.Text = "Order"

        'Label
        Label2.Text = "Input File"
        Label1.Text = "ArticleTable"

        _VGTExtHeader = "Invoice#"
        LabelX_Vg.Text = "Addon"
        Label_ArtNr.Text = "Art#"
        LabelX_Menge.Text = "Value"
        Label_Lagerort.Text = "Location"
        Label_Bestand.Text = "Asset"
        CheckBox_Automenge.Text = "Automatic Value"

        ' Columns are looked up by name, so renaming one of these grid columns makes Load throw.
        DataGridViewX1.Columns.Item("xDate").HeaderText = "Date"
        DataGridViewX1.Columns.Item("xTime").HeaderText = "Time"
        DataGridViewX1.Columns.Item("xArtNr").HeaderText = "Art#"
        DataGridViewX1.Columns.Item("xArtText").HeaderText = "Art Text"
        DataGridViewX1.Columns.Item("xLagerort").HeaderText = "Location"
        DataGridViewX1.Columns.Item("xValue").HeaderText = "Value"
        DataGridViewX1.Columns.Item("xVG01").HeaderText = "Addon"


        'einzelne menüeintäge  für Import Artikeltabelle
        ButtonItem4.Text = "Load XLS CSV File"
        ButtonItem9.Text = "Table Print Preview"
        ButtonItem8.Text = "Table Print"
        ButtonItem11.Text = "DEFINE ArticleTable"
        ButtonItem2.Text = "SHOW ArticleTable"
        ButtonItem3.Text = "DEFINE Data Entry File"


        ' Read first because the messages about which configuration file is used appear only in
        ' debug mode.
        ButtonItem_Debug.Checked = My.Settings.SettingDebugMode

        Try
            ' Index 0 is the program path, so index 1 is the first real argument. With no argument
            ' the index is out of range, the catch runs, and the default path from the field
            ' initializer stays in place.
            gb_FileConfigName = System.Environment.GetCommandLineArgs()(1)
            If ButtonItem_Debug.Checked Then
                MessageBox.Show("Verwende angegebene Konfigurationsdatei:" + vbCrLf + gb_FileConfigName, "Start WWS_Batch", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            If ButtonItem_Debug.Checked Then
                MessageBox.Show("Verwende Standard INI Datei!", "Start WWS_Batch", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' Runs with whichever path the Try left in gb_FileConfigName.
        Konfiguration_Laden(gb_FileConfigName)

    End Sub


    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown fires after Load, so the configuration is already loaded when the license is
        ' checked.
        Set_CheckDemoVersion()
        'Sprache setzen

        RadioButton_US.Checked = True

    End Sub

    Private Sub Set_CheckDemoVersion()

        ' With NoDemoFlag set, the license check and dialog are skipped entirely.
        If NoDemoFlag Then
            DemoVersion = False
            PanelDemo.Visible = False
        Else
            Dim n_Licence As New Form2_License
            Dim n_ClassLicence As New ClassLicense20

            If n_ClassLicence.CheckLicenseFile() Then
                DemoVersion = False
                PanelDemo.Visible = False
            Else
                DemoVersion = True
                PanelDemo.Visible = True

                ' The dialog is modal and appears only when CheckLicenseFile returns False; the
                ' panel is already visible at that point.
                n_Licence.ShowDialog()

            End If

            ' Disposes the dialog form created above in both branches, whether or not it was
            ' shown.
            n_Licence.Dispose()
        End If

    End Sub


    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Settings speichern
        SaveINIValues(False)

        ' Stored back so the next Load restores the checkbox at startup.
        My.Settings.SettingDebugMode = ButtonItem_Debug.Checked

    End Sub


    ''' <summary>
    ''' Inserts the booking held in the shared fields into SQLTable over SQLConnectionstringNeu. A
    ''' field whose SQL name is empty is left out. Returns False, after showing the error, when the
    ''' insert fails.
    ''' </summary>
    Public Function InsertSqLValue_wPublic() As Boolean
        Dim myFields() As String = {SQLFieldName_Typ, SQLFieldname_User, SQLFieldName_Date, SQLFieldname_ArtNr, SQLFieldname_ArtText, SQLFieldname_Location, SQLFieldname_Value1, SQLFieldname_VG01}
        ' Values pair with myFields by index, and date and time are joined with a space into one
        ' value.
        Dim myValues() As String = {myAktion, myUser, myDate & " " & myTime, myArtNr, myArt_TextNeu, myLagerort, myMenge, myVG01}
        Dim myColumns As New List(Of String)
        Dim myParams As New List(Of String)

        Try
            Using con As New SqlConnection(SQLConnectionstringNeu)
                Using cmd As New SqlCommand()
                    For i As Integer = 0 To myFields.Length - 1
                        ' Parameter names keep the array index. For example, if only the ArtNr
                        ' name (index 3) is empty, the parameters are @p0, @p1, @p2, @p4 and
                        ' onward, still matching their columns.
                        If String.IsNullOrEmpty(myFields(i)) Then Continue For
                        myColumns.Add(myFields(i))
                        myParams.Add("@p" & i)
                        cmd.Parameters.AddWithValue("@p" & i, myValues(i))
                    Next
                    ' Columns and parameter names were added together, so both joined lists stay
                    ' in the same order. Only the values travel as parameters; the table and
                    ' column names come straight from the shared fields.
                    cmd.CommandText = "INSERT INTO " & SQLTable & " (" & String.Join(",", myColumns) & ") VALUES (" & String.Join(",", myParams) & ")"
                    cmd.Connection = con
                    con.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ' Any failure in opening or executing lands here, including an empty column list when
            ' every name is empty.
            MessageBox.Show(ex.Message, "SQL ERROR", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return False
        End Try
        Return True
    End Function


#Region "Toolstrip"

#Region "Bestellung"


#End Region

#End Region


End Class
