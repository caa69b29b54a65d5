' Settings dialog that copies user, article-number, button-caption, header-text and SQL table and
' field settings from Form1 into its own controls, lets them be edited, and writes them back. Load
' sets fixed captions and mirrors Form1's grid column headers. Shown fills the editable fields.
' Only the exit button pushes the edits back into Form1 and persists them with SaveINIValues, so
' closing the dialog any other way leaves Form1 untouched.
Imports DevComponents.DotNetBar

Public Class Form_Setup

    Private Sub Form_Setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LabelX_Note1.Text = "Please restart software after changing values."   'ML
        CheckBoxX_ChangeUser.Text = "Change User disabled"                      'ML
        CheckBoxX_FreeArtNr.Text = "Free Art No allowed"                        'ML
        LabelX2.Text = "Button Dispatch"                                        'ML
        LabelX3.Text = "Button Approach"                                        'ML
        LabelX4.Text = "Button Inventory"                                        'ML

        GroupPanel6.Text = "SQL Dest. Table"                                            'ML
        GroupPanel7.Text = "SQL Field Names"                                            'ML
        TextBox2.Text = "Leave empty if field not needed in SQL database!"              'ML

        ' Each label takes the header text of the Form1 grid column it maps to, so the SQL
        ' field-name rows carry the same captions the grid shows.
        Label25.Text = Form1.DataGridViewX1.Columns("XTypDataGridViewTextBoxColumn").HeaderText
        Label11.Text = Form1.DataGridViewX1.Columns("XUserDataGridViewTextBoxColumn").HeaderText
        Label10.Text = Form1.DataGridViewX1.Columns("xDate").HeaderText
        Label12.Text = Form1.DataGridViewX1.Columns("xArtNr").HeaderText
        Label13.Text = Form1.DataGridViewX1.Columns("xArtText").HeaderText
        Label22.Text = Form1.DataGridViewX1.Columns("xLagerort").HeaderText
        Label7.Text = Form1.DataGridViewX1.Columns("xValue").HeaderText
        Label8.Text = Form1.DataGridViewX1.Columns("xVG01").HeaderText
    End Sub

    ''' <summary>
    ''' Filling happens on Shown, after Load, and every control set here has a matching write-back
    ''' in ButtonX_Exit_Click, so a new setting needs a line in both places.
    ''' </summary>
    Private Sub Form_Setup_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TextBox_User.Text = Form1.TB_User.Text
        ' A ticked box means Form1's user field is read-only, which matches the "Change User
        ' disabled" caption.
        CheckBoxX_ChangeUser.Checked = Form1.TB_User.ReadOnly
        CheckBoxX_FreeArtNr.Checked = Form1._FreeArtNo
        TB_BTAbgang.Text = Form1.BT_Abgang.Text
        TB_BTZugang.Text = Form1.BT_Zugang.Text
        TB_BTInventur.Text = Form1.BT_Inventur.Text
        TB_BTOrder.Text = Form1.BT_Order.Text
        TextBoxX_VgHeaderText.Text = Form1._VGTExtHeader
        'SQL
        TextBoxSqlTable.Text = Form1.SQLTable
        TextBoxSQLTypId.Text = Form1.SQLFieldName_Typ
        TextBoxSqlUser.Text = Form1.SQLFieldname_User
        TextBoxSqLDate.Text = Form1.SQLFieldName_Date
        TextBoxSqlArtNr.Text = Form1.SQLFieldname_ArtNr
        TextBoxSqlArtText.Text = Form1.SQLFieldname_ArtText
        TextBoxSqlLagerort.Text = Form1.SQLFieldname_Location
        TextBoxSqlValue1.Text = Form1.SQLFieldname_Value1
        TextBoxSqlVG01.Text = Form1.SQLFieldname_VG01
    End Sub

    Private Sub Form_Setup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    End Sub

    Private Sub ButtonX_Exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX_Exit.Click
        ' Write-back mirrors the pairs filled in Form_Setup_Shown.
        Form1.TB_User.Text = TextBox_User.Text
        Form1.TB_User.ReadOnly = CheckBoxX_ChangeUser.Checked
        Form1._FreeArtNo = CheckBoxX_FreeArtNr.Checked
        Form1.BT_Abgang.Text = TB_BTAbgang.Text
        Form1.BT_Zugang.Text = TB_BTZugang.Text
        Form1.BT_Inventur.Text = TB_BTInventur.Text
        Form1.BT_Order.Text = TB_BTOrder.Text


        'SQL
        Form1._VGTExtHeader = TextBoxX_VgHeaderText.Text
        Form1.SQLTable = TextBoxSqlTable.Text
        Form1.SQLFieldName_Typ = TextBoxSQLTypId.Text
        Form1.SQLFieldname_User = TextBoxSqlUser.Text
        Form1.SQLFieldName_Date = TextBoxSqLDate.Text
        Form1.SQLFieldname_ArtNr = TextBoxSqlArtNr.Text
        Form1.SQLFieldname_ArtText = TextBoxSqlArtText.Text
        Form1.SQLFieldname_Location = TextBoxSqlLagerort.Text
        Form1.SQLFieldname_Value1 = TextBoxSqlValue1.Text
        Form1.SQLFieldname_VG01 = TextBoxSqlVG01.Text


        ' Saving comes after all Form1 assignments so the stored values are the edited ones; the
        ' setup label asks for a restart for changes to take full effect.
        SaveINIValues(True)
        ' OK lets a caller using ShowDialog tell a saved exit from other ways of closing.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default.Click
        ' Resets only this dialog's fields to the current texts of Form1's combo boxes; Form1
        ' changes only if ButtonX_Exit is clicked afterwards.
        Me.TB_BTAbgang.Text = Form1.ComboBox_Abgang.Text
        Me.TB_BTZugang.Text = Form1.ComboBox_Zugang.Text
        Me.TB_BTInventur.Text = Form1.ComboBox_Inventur.Text
        Me.TB_BTOrder.Text = Form1.ComboBox_Order.Text
        Me.TextBoxX_VgHeaderText.Text = "Invoice#"

    End Sub

End Class
