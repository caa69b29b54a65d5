Imports wws_batch

Public Class BookingTests
    Inherits ProgramTest

    Private Function StartWithArticles() As Form1
        Dim f As Form1 = StartForm1()
        ' The article file has a header line and two articles. Article 4712 has no location field.
        f.TextBoxX_ArtFile.Text = WriteFile("art.txt", "ArtNr;Text;Asset;Location", "4711;Screw M4;120;A-01", "4712;Nut M4;80")
        f.TextBoxX_BuchFile.Text = IO.Path.Combine(Dir, "buchung.xls")
        Return f
    End Function

    Private Sub TypeArticle(ByVal f As Form1, ByVal artNr As String)
        f.TB_ANr.Text = artNr
        ' Validating the article box starts the lookup that fills the article text, stock and
        ' location, as the next test's assertions show.
        Raise(f.TB_ANr, "OnValidated")
    End Sub

    <Fact>
    Public Sub StartsInDemoModeBehindTheLicenceDialog()
        Dim f As Form1 = StartForm1()
        Assert.True(Form1.DemoVersion)
        Assert.True(f.PanelDemo.Visible)
        ' Dialogs records the text of each message shown; the first one is the demo notice from
        ' startup.
        Assert.StartsWith("Starting Demo", Dialogs(0))
    End Sub

    <Fact>
    Public Sub SaveAppendsTheBookingToFileAndGridWithTheDemoQuantity()
        Dim f As Form1 = StartWithArticles()
        f.BT_Zugang.PerformClick()
        Assert.True(f.BT_Zugang.Checked)
        Assert.True(f.GroupPanel_Aktion.Enabled)
        f.TB_User.Text = "anna"
        f.TB_Vorgang.Text = "INV-7"
        TypeArticle(f, "4711")
        Assert.Equal("Screw M4", f.TB_AText.Text)
        Assert.Equal("120", f.TB_Bestand.Text)
        Assert.Equal("A-01", f.TB_Lagerort.Text)
        f.TB_Menge.Text = "5"
        f.BT_OK.PerformClick()

        Dim line As String = IO.File.ReadAllLines(f.TextBoxX_BuchFile.Text).Single()
        ' The line is action, user, date, time, article, location, quantity, process and text. In
        ' demo mode the typed quantity 5 is booked as 99.
        Assert.Equal("Approach;anna;" & f.Label_Date.Text & ";" & f.Label_Time.Text & ";4711;A-01;99;INV-7;Screw M4", line)
        Assert.Equal(1, f.BindingSource1.Count)
        Dim row As DataGridViewRow = f.DataGridViewX1.Rows(0)
        Assert.Equal("4711", row.Cells("xArtNr").Value)
        Assert.Equal(99D, row.Cells("xValue").Value)
        ' After a save the article box is emptied, ready for the next booking.
        Assert.Equal("", f.TB_ANr.Text)
    End Sub

    <Fact>
    Public Sub ReloadingTheBookingFileKeepsUmlautsAsBooked()
        Dim f As Form1 = StartWithArticles()
        f.BT_Abgang.PerformClick()
        f.TB_User.Text = "Jürgen"
        TypeArticle(f, "4712")
        f.TB_Menge.Text = "5"
        f.BT_OK.PerformClick()
        ' The booking file is reloaded into the grid, so the umlaut must survive both the write
        ' and the read of the file.
        f.ButtonItem4.PerformClick()

        Assert.Equal("Jürgen", f.DataGridViewX1.Rows(0).Cells("XUserDataGridViewTextBoxColumn").Value)
    End Sub

    <Fact>
    Public Sub SaveWithoutArticleNumberOrQuantityBooksNothing()
        Dim f As Form1 = StartWithArticles()
        f.BT_Abgang.PerformClick()
        f.TB_Menge.Text = "5"
        f.BT_OK.PerformClick()
        TypeArticle(f, "4712")
        f.TB_Menge.Text = ""
        f.BT_OK.PerformClick()

        ' Both attempts, the first with no article and the second with no quantity, get the same
        ' prompt, and neither writes the file.
        Assert.False(IO.File.Exists(f.TextBoxX_BuchFile.Text))
        Assert.Equal(0, f.BindingSource1.Count)
        Assert.Equal(2, Dialogs.Where(Function(d) d = "Save / OK: Please Input Data!").Count())
    End Sub

    <Fact>
    Public Sub UnknownArticleNumberIsAskedForWhenFreeNumbersAreOff()
        Dim f As Form1 = StartWithArticles()
        f.BT_Inventur.PerformClick()
        Form1._FreeArtNo = False

        ' Answering No to the add-item question drops the unknown number and empties the article
        ' box.
        Answers.Enqueue(DialogResult.No)
        TypeArticle(f, "999")
        Assert.Equal("", f.TB_ANr.Text)

        ' Message boxes get Yes, and the input form for the new article is filled in and confirmed
        ' with OK.
        OnDialog = Function(dlg)
                       Dim input As FormInputTextLagerort = TryCast(dlg, FormInputTextLagerort)
                       If input Is Nothing Then Return DialogResult.Yes
                       input.TextBoxX_ArtText.Text = "New part"
                       input.TextBoxX_ArtLagerort.Text = "B-02"
                       Return DialogResult.OK
                   End Function
        TypeArticle(f, "999")
        Assert.Equal("999", f.TB_ANr.Text)
        Assert.Equal("New part", f.TB_AText.Text)
        Assert.Equal("B-02", f.TB_Lagerort.Text)
        ' The add-item question is the second-to-last recorded dialog, so one more dialog follows
        ' it.
        Assert.Equal("Art#: Item not found! Add Item?", Dialogs(Dialogs.Count - 2))
    End Sub

    <Fact>
    Public Sub UnknownArticleNumberIsKeptWhenFreeNumbersAreOn()
        Dim f As Form1 = StartWithArticles()
        f.BT_Inventur.PerformClick()
        Form1._FreeArtNo = True
        TypeArticle(f, "999")
        Assert.Equal("999", f.TB_ANr.Text)
        ' The only dialog is the demo notice from startup, so the unknown number passes without
        ' any question.
        Assert.Single(Dialogs)
    End Sub

    <Fact>
    Public Sub AutomaticQuantityBooksOnEnteringTheQuantityField()
        Dim f As Form1 = StartWithArticles()
        f.BT_Order.PerformClick()
        f.CheckBox_Automenge.Checked = True
        ' The lookup moves the focus on to the quantity field, which books at once.
        TypeArticle(f, "4712")

        ' The empty fields are the location and the process. The quantity is again the demo value
        ' 99.
        Assert.EndsWith(";4712;;99;;Nut M4", IO.File.ReadAllLines(f.TextBoxX_BuchFile.Text).Single())
        Assert.Equal(1, f.BindingSource1.Count)
        ' The quantity field shows 1, although the booked value is 99.
        Assert.Equal("1", f.TB_Menge.Text)
    End Sub

End Class
