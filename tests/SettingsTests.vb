Imports wws_batch

''' <summary>
''' Checks that the configuration file is read at start and written both on close and from the setup
''' dialog, and that language, captions and debug mode behave as the main form shows them.
''' </summary>
Public Class SettingsTests
    Inherits ProgramTest

    <Fact>
    Public Sub AConfigurationFileGivenAsFirstArgumentIsLoadedAtStart()
        ' Keys are written as 'Key:value' lines; the last line has no colon and must not stop the
        ' rest from loading.
        File.WriteAllLines(FirstArgumentFile, {"User:carla", "UserReadOnly:True", "InputData:" & Dir & "/in.xls", "ArtHostFile:C:\data\art.txt", "FreeArtNoAllowed:False", "Table_ColName:xArtNr = Part", "Table_ColField:xVG01 = False", "SQLTable:Moves", "Broken line"})
        Try
            Dim f As Form1 = StartForm1()
            Assert.Equal("carla", f.TB_User.Text)
            Assert.True(f.TB_User.ReadOnly)
            Assert.Equal(Dir & "/in.xls", f.TextBoxX_BuchFile.Text)
            Assert.Equal("C:\data\art.txt", f.TextBoxX_ArtFile.Text)
            Assert.False(Form1._FreeArtNo)
            Assert.Equal("Part", f.DataGridViewX1.Columns("xArtNr").HeaderText)
            Assert.False(f.DataGridViewX1.Columns("xVG01").Visible)
            Assert.Equal("Moves", Form1.SQLTable)
        Finally
            ' The first-argument file lies outside Dir, so Dispose would not remove it; deleting
            ' it here keeps later tests from loading these values.
            File.Delete(FirstArgumentFile)
        End Try
    End Sub

    <Fact>
    Public Sub ABrokenTableLineIsReportedAndTheRestStillLoads()
        ' Between them, the two table lines (one naming a column the grid lacks, one without an
        ' '=' part) must raise ERROR 01 and ERROR 02 dialogs, while the User line after them still
        ' loads.
        File.WriteAllLines(FirstArgumentFile, {"Table_ColName:xNoSuchColumn = X", "Table_ColField:xArtNr", "User:dora"})
        Try
            Dim f As Form1 = StartForm1()
            Assert.Equal("dora", f.TB_User.Text)
            Assert.Contains(Dialogs, Function(d) d.StartsWith("Konfiguration ERROR 02: "))
            Assert.Contains(Dialogs, Function(d) d.StartsWith("Konfiguration ERROR 01: "))
        Finally
            File.Delete(FirstArgumentFile)
        End Try
    End Sub

    <Fact>
    Public Sub SaveOnCloseThenLoadAtStartGivesTheSameValues()
        Dim f As Form1 = StartForm1()
        ' StartForm1 points gb_FileConfigName into Dir after loading. Pointing it back at the
        ' first-argument file makes Close save to the file the next start reads.
        Form1.gb_FileConfigName = FirstArgumentFile
        Try
            f.TB_User.Text = "emil"
            f.TB_User.ReadOnly = True
            f.TextBoxX_BuchFile.Text = Dir & "/b.xls"
            f.TextBoxX_ArtFile.Text = Dir & "/a.txt"
            Form1._FreeArtNo = False
            Form1._VGTExtHeader = "Order#"
            Form1.SQLTable = "T1"
            Form1.SQLFieldname_ArtNr = "xArt"
            ' An empty value is saved as well, to check that it comes back empty rather than being
            ' skipped.
            Form1.SQLFieldname_Value1 = ""
            f.DataGridViewX1.Columns("xTime").HeaderText = "Clock"
            f.DataGridViewX1.Columns("xLagerort").Visible = False
            f.Close()

            ' These shared fields outlive the form, so they are set to other values before
            ' restarting; otherwise the assertions would pass without the file being read.
            Form1._FreeArtNo = True
            Form1._VGTExtHeader = ""
            Form1.SQLTable = ""
            Form1.SQLFieldname_ArtNr = ""
            Form1.SQLFieldname_Value1 = "xValue"
            f = StartForm1()
            Assert.Equal("emil", f.TB_User.Text)
            Assert.True(f.TB_User.ReadOnly)
            Assert.Equal(Dir & "/b.xls", f.TextBoxX_BuchFile.Text)
            Assert.Equal(Dir & "/a.txt", f.TextBoxX_ArtFile.Text)
            Assert.False(Form1._FreeArtNo)
            Assert.Equal("Order#", Form1._VGTExtHeader)
            Assert.Equal("T1", Form1.SQLTable)
            Assert.Equal("xArt", Form1.SQLFieldname_ArtNr)
            Assert.Equal("", Form1.SQLFieldname_Value1)
            Assert.Equal("Clock", f.DataGridViewX1.Columns("xTime").HeaderText)
            Assert.False(f.DataGridViewX1.Columns("xLagerort").Visible)
            ' Loading what was just saved must report no configuration error.
            Assert.DoesNotContain(Dialogs, Function(d) d.StartsWith("Konfiguration"))
        Finally
            File.Delete(FirstArgumentFile)
        End Try
    End Sub

    <Fact>
    Public Sub SettingsOkAppliesToForm1AndSavesAfterAskingToOverwrite()
        Dim f As Form1 = StartForm1()
        ' An existing config file makes saving ask before overwriting.
        File.WriteAllText(Form1.gb_FileConfigName, "User:old")
        Dim answer As DialogResult = DialogResult.No
        ' The setup dialog is filled in and closed through its exit button, and every other dialog
        ' (here the overwrite question) gets the current value of answer. With No first, the
        ' settings reach Form1 but the file keeps 'User:old'.
        OnDialog = Function(dlg)
                       Dim setup As Form_Setup = TryCast(dlg, Form_Setup)
                       If setup Is Nothing Then Return answer
                       Assert.Equal(f.TB_User.Text, setup.TextBox_User.Text)
                       setup.TextBox_User.Text = "fritz"
                       setup.TB_BTOrder.Text = "Buy"
                       setup.TextBoxSqlTable.Text = "Stock"
                       setup.CheckBoxX_FreeArtNr.Checked = False
                       setup.BeginInvoke(New MethodInvoker(AddressOf setup.ButtonX_Exit.PerformClick))
                       Return DialogResult.None
                   End Function
        f.ButtonItem_Settings.PerformClick()

        Assert.Equal("fritz", f.TB_User.Text)
        Assert.Equal("Buy", f.BT_Order.Text)
        Assert.Equal("Stock", Form1.SQLTable)
        Assert.False(Form1._FreeArtNo)
        Assert.Contains("Save Configuration: Config file exists! Overwrite?", Dialogs)
        Assert.Equal("User:old", File.ReadAllText(Form1.gb_FileConfigName))

        ' With Yes, the second pass overwrites the file with one 'Key:value' line per setting.
        answer = DialogResult.Yes
        f.ButtonItem_Settings.PerformClick()
        Dim lines() As String = File.ReadAllLines(Form1.gb_FileConfigName)
        Assert.Contains("User:fritz", lines)
        Assert.Contains("ButtonTextOrder:Buy", lines)
        Assert.Contains("SQLTable:Stock", lines)
        Assert.Contains("FreeArtNoAllowed:False", lines)
    End Sub

    <Fact>
    Public Sub LanguageSwitchChangesTheButtonCaptions()
        Dim f As Form1 = StartForm1()
        ' The two radio buttons exclude each other, and each choice replaces all four booking
        ' captions.
        f.RadioButton_DE.Checked = True
        Assert.False(f.RadioButton_US.Checked)
        Assert.Equal({"Abgang", "Zugang", "Inventur", "Bestellung"}, {f.BT_Abgang.Text, f.BT_Zugang.Text, f.BT_Inventur.Text, f.BT_Order.Text})

        f.RadioButton_US.Checked = True
        Assert.False(f.RadioButton_DE.Checked)
        Assert.Equal({"Dispatch", "Approach", "Inventory", "Order"}, {f.BT_Abgang.Text, f.BT_Zugang.Text, f.BT_Inventur.Text, f.BT_Order.Text})
    End Sub

    <Fact>
    Public Sub AnEmptyCaptionDisablesItsBookingType()
        Dim f As Form1 = StartForm1()
        ' An empty caption disables its booking button, and any text enables it again.
        f.BT_Order.Text = ""
        Assert.False(f.BT_Order.Enabled)
        f.BT_Order.Text = "Order"
        Assert.True(f.BT_Order.Enabled)
    End Sub

    <Fact>
    Public Sub DebugModeTogglesOnEachClickAndIsKeptInTheUserSettings()
        Dim f As Form1 = StartForm1()
        Assert.False(f.ButtonItem_Debug.Checked)
        ' Two clicks return the item to unchecked, and a third checks it.
        f.ButtonItem_Debug.PerformClick()
        f.ButtonItem_Debug.PerformClick()
        Assert.False(f.ButtonItem_Debug.Checked)
        f.ButtonItem_Debug.PerformClick()
        Assert.True(f.ButtonItem_Debug.Checked)
        Try
            ' Closing stores the debug flag in the user settings. The next start reads it back
            ' and, in debug mode, shows a 'Start WWS_Batch' dialog.
            f.Close()
            Assert.True(Global.wws_batch.My.MySettings.Default.SettingDebugMode)
            f = StartForm1()
            Assert.True(f.ButtonItem_Debug.Checked)
            Assert.Contains(Dialogs, Function(d) d.StartsWith("Start WWS_Batch: "))
        Finally
            If Not f.IsDisposed Then f.Close()
            ' The setting is reset in every case, so later tests start with debug mode off.
            Global.wws_batch.My.MySettings.Default.SettingDebugMode = False
        End Try
    End Sub

End Class
