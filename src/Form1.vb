' Sets a customer field to 1900 for each customer ID listed in a workbook, and clears it again for
' every customer whose field holds 1900. Button 3 stores the chosen workbook path in
' MetroTextBox1. Button 2 reads that path, and changeIXVARA sends one UpdateIXVARA web-service
' call per ID in column A of the first sheet. Button 1 pages through an OData query for customers
' with the value and calls clearIXVARA for each one. The text box is the only shared state, so it
' must hold a valid path before button 2 is pressed.
Imports MetroFramework
Imports System.Security
Imports System.Runtime.InteropServices

Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Opens the workbook named in MetroTextBox1 and walks column A from row 2, which skips the
    ''' header in row 1, down to the last row found.
    ''' </summary>
    Private Sub changeIXVARA(ByVal update As Integer)

        Dim cusidLOC As String

        ' Create a variable to store the location of the current excel file as a string
        Dim xlsxFILE As String = MetroTextBox1.Text
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing

        Try


            ' Now create the Excel Interop Application and open the File
            xlApp = New Microsoft.Office.Interop.Excel.Application
            xlApp.Visible = True
            xlWorkBook = xlApp.Workbooks.Open(xlsxFILE)
            Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = xlWorkBook.Sheets(1)

            ' Count the number of rows in column A  
            Dim rowCOUNT As Microsoft.Office.Interop.Excel.Range = xlWorkSheet.Columns(1)
            Dim xlLastRow As Integer
            ' End(xlDown) starts at A1 and stops at the last filled cell of that unbroken block.
            ' With A2 to A5 filled, A6 blank and A7 filled, xlLastRow is 5 and A7 is never read.
            xlLastRow = rowCOUNT.End(Microsoft.Office.Interop.Excel.XlDirection.xlDown).Row
            ' When A2 is empty, End(xlDown) would jump past the blank to a far row. Forcing 1 here
            ' makes the loop below run zero times.
            If String.IsNullOrEmpty(Convert.ToString(xlWorkSheet.Cells(2, 1).Value)) Then xlLastRow = 1
            Dim i As Integer
            For i = 2 To xlLastRow
                ' Check CusID in Reference Column, Record the value into a variable
                cusidLOC = xlWorkSheet.Cells(i, "A").value
                ' UpdateIXVARA catches and reports its own errors, so a failed row shows a message
                ' and the loop goes on to the next row.
                UpdateIXVARA(cusidLOC)


            Next i


            ' This appears even when some rows failed, because each failed row was already
            ' reported by its own message.
            MsgBox("Success! Fields Updated with Value 1900 :)")


        Catch ex As Exception
            MsgBox("Sorry Something Went Wrong :/" & vbNewLine & ex.Message)
        Finally
            ' Finally runs after success or an error. The workbook closes without saving or
            ' prompting, and Excel is quit, so no Excel instance is left running.
            If xlWorkBook IsNot Nothing Then xlWorkBook.Close(False)
            ' Quit the Application
            If xlApp IsNot Nothing Then xlApp.Quit()
        End Try ' Error trap
    End Sub

    ''' <summary>
    ''' Each call builds a fresh authenticated client and sends one request. The request sets only
    ''' CustomerID, with Field8 set to an empty string. Errors are shown in a message and not
    ''' rethrown, so callers keep looping.
    ''' </summary>
    Private Sub clearIXVARA(cusID As String)

        Try

            Dim USERname As String = "apiuser"
            Dim PASSWORD As String = "YOUR_API_PASSWORD"


            Dim WS As com.solnenia.api.SolneniaApi = New com.solnenia.api.SolneniaApi()
            Dim WSAUTH As com.solnenia.api.ApiAuthentication = New com.solnenia.api.ApiAuthentication()
            WSAUTH.Company = "DRAVERIX"
            WSAUTH.LoginName = USERname
            WSAUTH.Password = PASSWORD

            WS.ApiAuthenticationValue = WSAUTH


            Dim UPDATE As com.solnenia.api.UpdateCustomerRequest = New com.solnenia.api.UpdateCustomerRequest()

            UPDATE.CustomerID = cusID
            UPDATE.Field8 = ""

            WS.UpdateCustomer(UPDATE)
        Catch ex As Exception
            MsgBox("Sorry Something Went Wrong :/" & vbNewLine & ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Mirrors clearIXVARA except that Field8 is set to 1900, the value the OData query in
    ''' MetroButton1_Click filters on.
    ''' </summary>
    Private Sub UpdateIXVARA(cusID As String)

        Try

            Dim USERname As String = "apiuser"
            Dim PASSWORD As String = "YOUR_API_PASSWORD"


            Dim WS As com.solnenia.api.SolneniaApi = New com.solnenia.api.SolneniaApi()
            Dim WSAUTH As com.solnenia.api.ApiAuthentication = New com.solnenia.api.ApiAuthentication()
            WSAUTH.Company = "DRAVERIX"
            WSAUTH.LoginName = USERname
            WSAUTH.Password = PASSWORD

            WS.ApiAuthenticationValue = WSAUTH


            Dim UPDATE As com.solnenia.api.UpdateCustomerRequest = New com.solnenia.api.UpdateCustomerRequest()

            UPDATE.CustomerID = cusID
            UPDATE.Field8 = 1900

            WS.UpdateCustomer(UPDATE)
        Catch ex As Exception
            MsgBox("Sorry Something Went Wrong :/" & vbNewLine & ex.Message)

        End Try


    End Sub

    Private Sub MetroButton3_Click(sender As Object, e As EventArgs) Handles MetroButton3.Click
        Try
            ' Using disposes the dialog. Cancelling leaves the text box unchanged.
            Using theDialog As New OpenFileDialog
                If theDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' SET VALUE TEXTBOX
                    MetroTextBox1.Text = theDialog.FileName
                    MetroTextBox1.Refresh()
                End If
            End Using

        Catch ex As Exception
            MsgBox("You didn't Select a Sheet!" & vbNewLine & ex.Message)
        End Try ' Error trap
    End Sub

    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click

        Dim solneniaModel_Uri As New Uri(My.Settings.UpdateIXVARA_SytarelOdata_SolneniaContext)
        Dim solneniaContext As SytarelOdata.SolneniaContext = New SytarelOdata.SolneniaContext(solneniaModel_Uri)
        solneniaContext.Credentials = New System.Net.NetworkCredential("apiuser", "YOUR_API_PASSWORD")
        Dim CusID As String


        ' Load the first page of results.


        Dim customerPage As Data.Services.Client.DataServiceQueryContinuation(Of SytarelOdata.Customer) = Nothing


        ' The Where clause becomes a server-side filter. Nothing is sent until Execute.
        Dim query As Data.Services.Client.DataServiceQuery(Of SytarelOdata.Customer) = solneniaContext.Customers.Where(Function(c) c.Field8 = 1900)

        Dim response As Data.Services.Client.QueryOperationResponse(Of SytarelOdata.Customer)


        Dim i As Integer
        Try
            response = query.Execute()


            ' Loop until a page is returned successfully or an error is returned.
            Do


                ' i starts at the Integer default of 0, so the first page logs as Page 1.
                Console.WriteLine("Page {0}:", i + 1)


                ' On the first pass the response from query.Execute is used. Later passes fetch
                ' the next page from the continuation. With three pages, the third GetContinuation
                ' returns Nothing and the loop ends.
                If customerPage IsNot Nothing Then


                    response = solneniaContext.Execute(customerPage)


                End If
                For Each customer As SytarelOdata.Customer In response
                    CusID = customer.CustomerID
                    clearIXVARA(CusID)

                Next


                customerPage = response.GetContinuation()
                i += 1


            Loop While customerPage IsNot Nothing

            ' Reached only after every page is processed. A paging or query error skips this and
            ' shows the message below instead.
            MsgBox("Success! Fields Cleared :)")
        Catch queryError As Exception
            MsgBox("An error occurred during query execution." & vbNewLine & queryError.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Runs the update pass against whatever path MetroTextBox1 currently holds.
    ''' </summary>
    Private Sub MetroButton2_Click(sender As Object, e As EventArgs) Handles MetroButton2.Click
        changeIXVARA(1)
    End Sub
End Class
