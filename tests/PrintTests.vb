Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Reflection
Imports wws_batch

''' <summary>
''' Prints the booking grid twice through PrintDocument1's handlers, to check that the page breaks
''' cover every row exactly once and that a second job restarts from the first row and page.
''' </summary>
Public Class PrintTests
    Inherits ProgramTest

    ''' <summary>
    ''' Reads one of Form1's private Integer fields by reflection; a misspelt name makes GetField
    ''' return Nothing, and the call then throws.
    ''' </summary>
    Private Shared Function Field(ByVal f As Form1, ByVal name As String) As Integer
        Return CInt(GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
    End Function

    ''' <summary>
    ''' Prints one job of PrintDocument1 on pages 300 points high and returns the rows printed on each.
    ''' </summary>
    Private Function PrintJob(ByVal f As Form1, ByVal page As Graphics) As List(Of Integer)
        Dim rowsPerPage As New List(Of Integer)
        Raise(f.PrintDocument1, "OnBeginPrint", New PrintEventArgs())
        Dim e As PrintPageEventArgs
        ' Each pass prints one page, and that page's row count is the change in nRowPos. The
        ' 3000-page cap ends a job whose HasMorePages never turns False, so the assertions fail
        ' instead of the test hanging.
        Do
            Dim before As Integer = Field(f, "nRowPos")
            e = New PrintPageEventArgs(page, New Rectangle(50, 50, 1000, 300), New Rectangle(0, 0, 1100, 400), Nothing)
            Raise(f.PrintDocument1, "OnPrintPage", e)
            rowsPerPage.Add(Field(f, "nRowPos") - before)
        Loop While e.HasMorePages AndAlso rowsPerPage.Count < 3000
        Return rowsPerPage
    End Function

    <Theory>
    <InlineData(40)>
    <InlineData(32768)>
    Public Sub EveryRowIsPrintedOnceAndEachJobStartsAtRowZeroAndPageOne(ByVal rows As Integer)
        Dim f As Form1 = StartForm1()
        f.TextBoxX_BuchFile.Text = WriteFile("buchung.xls", Enumerable.Range(1, rows).Select(Function(i) "Dispatch;anna;01.02.2026;08:00:00;" & i & ";A-01;1;").ToArray())
        f.ButtonItem4.PerformClick()
        Form1.DruckQuelleDGV = f.DataGridViewX1
        Form1.DruckHeader = "WWS_Batch"

        Using sheet As New Bitmap(1100, 400), page As Graphics = Graphics.FromImage(sheet)
            Dim first As List(Of Integer) = PrintJob(f, page)
            Assert.True(first.Count > 1)
            Assert.Equal(rows, first.Sum())
            Assert.DoesNotContain(0, first)
            ' Every page but the last must be full: with, say, 12 rows a page and 40 rows, the
            ' list is 12, 12, 12, 4.
            Assert.True(first.Take(first.Count - 1).All(Function(n) n = first(0)))
            Assert.Equal(first.Count, Field(f, "nPageNo"))

            ' The second job must give the same list, which it would not if nRowPos or nPageNo
            ' carried over from the first job.
            Assert.Equal(first, PrintJob(f, page))
        End Using
    End Sub

End Class
