Imports wws_batch

Public Class DataTests
    Inherits ProgramTest

    Private Function StartWithBookings() As Form1
        Dim f As Form1 = StartForm1()
        ' There are three bookings in file order. The second has no location and no process, and
        ' the first and third have no article text.
        f.TextBoxX_BuchFile.Text = WriteFile("buchung.xls", "Dispatch;anna;01.02.2026;08:00:00;4711;A-01;3;INV-1", "Approach;ben;01.02.2026;09:00:00;4712;;5;;Nut M4", "Inventory;anna;02.02.2026;10:00:00;4713;C-03;7;")
        Return f
    End Function

    <Fact>
    Public Sub LoadXlsCsvFileFillsTheGridFromTheBookingFile()
        Dim f As Form1 = StartWithBookings()
        f.ButtonItem4.PerformClick()

        Assert.Equal(3, f.DataGridViewX1.Rows.Count)
        Assert.Equal("ben", f.DataGridViewX1.Rows(1).Cells("XUserDataGridViewTextBoxColumn").Value)
        Assert.Equal("Nut M4", f.DataGridViewX1.Rows(1).Cells("xArtText").Value)
        ' After loading, the current position is the last row, index 2 of 3.
        Assert.Equal(2, f.BindingSource1.Position)

        ' A reload replaces the rows instead of adding them again.
        f.ButtonItem4.PerformClick()
        Assert.Equal(3, f.DataGridViewX1.Rows.Count)
    End Sub

    <Fact>
    Public Sub LoadXlsCsvFileWithAMissingFileSaysSoAndLoadsNothing()
        Dim f As Form1 = StartForm1()
        f.TextBoxX_BuchFile.Text = IO.Path.Combine(Dir, "missing.xls")
        f.ButtonItem4.PerformClick()

        Assert.Equal(0, f.DataGridViewX1.Rows.Count)
        ' A missing file gives one message with the load prefix and the file name, and no rows.
        Assert.StartsWith("Load XLS CSV File: ", Dialogs.Last())
        Assert.Contains("missing.xls", Dialogs.Last())
    End Sub

    <Fact>
    Public Sub NavigatorMovesThroughTheRows()
        Dim f As Form1 = StartWithBookings()
        f.ButtonItem4.PerformClick()
        ' The navigator counts from 1, so position "3" is index 2, the row the load left selected.
        Assert.Equal("of 3", f.BindingNavigatorCountItem.Text)
        Assert.Equal("3", f.BindingNavigatorPositionItem.Text)

        f.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal(0, f.BindingSource1.Position)
        f.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal(1, f.BindingSource1.Position)
        Assert.Equal("2", f.BindingNavigatorPositionItem.Text)
        f.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal(0, f.BindingSource1.Position)
        f.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal(2, f.BindingSource1.Position)
    End Sub

    <Fact>
    Public Sub ShowArticleTableListsTheArticleFile()
        Dim f As Form1 = StartForm1()
        ' The file has four lines: two full articles, one with two fields, one with no separator
        ' and one with five fields. The view is expected to list three of them.
        f.TextBoxX_ArtFile.Text = WriteFile("art.txt", "4711;Screw M4;120;A-01", "4712;Nut M4", "no separator", "4713;Washer;5;B;extra")
        Dim rows As Integer = -1
        Dim notice As Boolean = True
        OnDialog = Function(dlg)
                       Dim show As Form_ArtShow = CType(dlg, Form_ArtShow)
                       rows = show.DataGridViewX1.Rows.Count
                       notice = show.Label1.Visible
                       Return DialogResult.Cancel
                   End Function
        f.ButtonItem2.PerformClick()

        Assert.Equal(3, rows)
        Assert.False(notice)
        ' The last message has the prefix and nothing after it.
        Assert.Equal("SHOW ArticleTable: ", Dialogs.Last())
    End Sub

    <Fact>
    Public Sub ShowArticleTableListsAnArticleFileOfMoreThan32767Lines()
        Dim f As Form1 = StartForm1()
        ' 32768 lines is one more than Int16 can hold (32767), so a 16-bit line count would
        ' overflow here.
        f.TextBoxX_ArtFile.Text = WriteFile("art.txt", Enumerable.Range(1, 32768).Select(Function(i) i & ";Part").ToArray())
        Dim rows As Integer = -1
        OnDialog = Function(dlg)
                       rows = CType(dlg, Form_ArtShow).DataGridViewX1.Rows.Count
                       Return DialogResult.Cancel
                   End Function
        f.ButtonItem2.PerformClick()

        Assert.Equal(32768, rows)
    End Sub

    <Fact>
    Public Sub ShowArticleTableWithAMissingFileShowsTheNotice()
        Dim f As Form1 = StartForm1()
        f.TextBoxX_ArtFile.Text = IO.Path.Combine(Dir, "missing.txt")
        Dim notice As String = Nothing
        OnDialog = Function(dlg)
                       Dim show As Form_ArtShow = CType(dlg, Form_ArtShow)
                       If show.Label1.Visible Then notice = show.Label1.Text
                       Return DialogResult.Cancel
                   End Function
        f.ButtonItem2.PerformClick()

        ' When the file is missing, the view shows its notice label instead of rows.
        Assert.Equal("No ArticleTable In System!", notice)
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' The walk is recursive and returns every descendant control, with each control's children
        ' listed before the control itself.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) AllControls(c).Concat({c}))
    End Function

    <Fact>
    Public Sub DefineArticleTableTakesTheChosenFileAndPutsTheBookingFileBesideIt()
        Dim f As Form1 = StartForm1()
        Dim art As String = WriteFile("art.txt", "4711;Screw M4;120;A-01")
        f.TextBoxX_ArtFile.Text = ""
        f.TextBoxX_BuchFile.Text = "old.xls"
        ' Cancelling the file dialog must leave both paths as they were.
        Answers.Enqueue(DialogResult.Cancel)
        f.ButtonItem11.PerformClick()
        Assert.Equal("", f.TextBoxX_ArtFile.Text)
        Assert.Equal("old.xls", f.TextBoxX_BuchFile.Text)

        f.TextBoxX_ArtFile.Text = art
        OnDialog = Function(dlg)
                       ' The Open button of the file dialog is found by its text, with the
                       ' accelerator "&" removed. The click is posted with BeginInvoke, so it runs
                       ' once the dialog's message loop is running.
                       Dim open As Button = AllControls(dlg).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open")
                       dlg.BeginInvoke(New MethodInvoker(AddressOf open.PerformClick))
                       Return DialogResult.None
                   End Function
        f.ButtonItem11.PerformClick()
        Assert.Equal(art, f.TextBoxX_ArtFile.Text)
        ' The booking file is set to buchung.xls in the folder of the chosen article file.
        Assert.Equal(Dir & "\buchung.xls", f.TextBoxX_BuchFile.Text)
    End Sub

End Class
