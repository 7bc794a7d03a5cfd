''' <summary>
''' Runs the program's main form end to end. Each test builds the form with StartMainForm, sets the
''' file box by control name and presses buttons through Click, which returns the texts of the
''' message boxes that were shown. Tests that reach the Solnenia service first start a local one
''' with StartService, seeded with CustomerID,Field8 rows. They then read its table back with Field8
''' to see what the form changed. A Finally stops that server, so the listener is closed even when
''' an assertion fails. Tests run one at a time because the assembly turns off parallel runs, and
''' they share the console and the settings object.
''' </summary>
Public Class JobTests
    Private ReadOnly Workbook As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "customers.xlsx")

    <Fact>
    Public Sub StartOpensTheWindowWithItsTextBoxAndThreeButtons()
        Using form As Form = StartMainForm()
            Assert.Equal("Update IXVARA", form.Text)
            ' The cast to TextBox holds because MetroTextBox derives from TextBox.
            Dim box As TextBox = CType(form.Controls("MetroTextBox1"), TextBox)
            Assert.True(box.ReadOnly)
            Assert.Equal("Excel File", box.Text)
            Assert.Equal({"CLEAR IXVARA", "SET IXVARA", "EXCEL FILE"}, {"MetroButton1", "MetroButton2", "MetroButton3"}.Select(Function(name) form.Controls(name).Text))
        End Using
    End Sub

    <Fact>
    Public Sub SetIxvaraSetsTheRowsBeforeTheGapAndGoesOnPastAnUnknownCustomer()
        ' Customer 102 starts at 7, so a 1900 there can only come from the click; 103 and 104
        ' start empty.
        Dim server = StartService("101,", "102,7", "103,", "104,")
        Try
            Using form As Form = StartMainForm()
                form.Controls("MetroTextBox1").Text = Workbook
                Dim messages As List(Of String) = Click(form, "MetroButton2")
                ' Two boxes are expected in this order. The first is the failure for customer 999,
                ' which the service's table lacks, so its update gets a fault. The second is the
                ' overall success, so one unknown customer does not end the run.
                Assert.Equal(2, messages.Count)
                Assert.StartsWith("Sorry Something Went Wrong :/", messages(0))
                Assert.Contains("999", messages(0))
                Assert.Equal("Success! Fields Updated with Value 1900 :)", messages(1))
                ' 103 and 104 staying empty shows that rows past the workbook's first blank are
                ' not updated.
                Assert.Equal({"1900", "1900", "", ""}, {101, 102, 103, 104}.Select(Function(id) Field8(server, id)))
                ' A workbook whose second row is blank must still report a single success and
                ' leave 103 untouched.
                form.Controls("MetroTextBox1").Text = Path.Combine(Path.GetDirectoryName(Workbook), "blank-second-row.xlsx")
                Assert.Equal({"Success! Fields Updated with Value 1900 :)"}, Click(form, "MetroButton2"))
                Assert.Equal("", Field8(server, 103))
            End Using
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub SetIxvaraReportsAWorkbookThatCantBeOpened()
        Using form As Form = StartMainForm()
            ' The file is not created, so opening it throws and the form's message must carry the
            ' file name.
            form.Controls("MetroTextBox1").Text = Path.Combine(Path.GetTempPath(), "no such workbook.xlsx")
            Dim messages As List(Of String) = Click(form, "MetroButton2")
            Assert.Equal(1, messages.Count)
            Assert.StartsWith("Sorry Something Went Wrong :/", messages(0))
            Assert.Contains("no such workbook.xlsx", messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub ClearIxvaraClearsEvery1900CustomerOnEveryPage()
        ' Eight customers at 1900 and three near misses: 1899, empty and 19000. An exact numeric
        ' eq must not match any of the near misses.
        Dim rows As String() = Enumerable.Range(1, 8).Select(Function(id) id & ",1900").Concat({"9,1899", "10,", "11,19000"}).ToArray()
        Dim server = StartService(rows)
        Try
            Using form As Form = StartMainForm()
                ' The form writes a line per page to the console, so the console is captured here
                ' and restored before any assertion runs.
                Dim output As TextWriter = System.Console.Out, console As New StringWriter()
                System.Console.SetOut(console)
                Dim messages As List(Of String) = Click(form, "MetroButton1")
                System.Console.SetOut(output)
                Assert.Equal({"Success! Fields Cleared :)"}, messages)
                ' At three entries a page, the eight matches come as 3, 3 and 2, hence three Page
                ' lines. Trim drops the carriage return left by splitting on line feed only.
                Assert.Equal({"Page 1:", "Page 2:", "Page 3:"}, console.ToString().Split({vbLf}, StringSplitOptions.None).Where(Function(line) line.StartsWith("Page")).Select(Function(line) line.Trim()))
                Assert.All(Enumerable.Range(1, 8), Sub(id) Assert.Equal("", Field8(server, id)))
                Assert.Equal({"1899", "", "19000"}, {9, 10, 11}.Select(Function(id) Field8(server, id)))
                ' With the listener closed, the second clear fails at the query and must show the
                ' data service's error text.
                server.Stop()
                Dim failure As String = Assert.Single(Click(form, "MetroButton1"))
                Assert.StartsWith("An error occurred during query execution.", failure)
            End Using
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ExcelFilePutsTheChosenPathInTheTextBoxAndACancelLeavesIt()
        Using form As Form = StartMainForm()
            ' Given a path, the dialog gets it typed in and Open pressed; no message box may
            ' appear.
            Assert.Empty(Click(form, "MetroButton3", Workbook))
            Assert.Equal(Workbook, form.Controls("MetroTextBox1").Text)
            ' Without a path the dialog is cancelled, and the box keeps the earlier path.
            Assert.Empty(Click(form, "MetroButton3"))
            Assert.Equal(Workbook, form.Controls("MetroTextBox1").Text)
        End Using
    End Sub
End Class
