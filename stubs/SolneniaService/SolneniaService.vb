' Stand-in for the Solnenia service, a remote server that can't be reached here: its SOAP API
' (UpdateCustomer) and its OData model (the Customers query), on 127.0.0.1. It keeps a customer
' table, loaded at start from a CSV file (CustomerID, Field8), and changes it as requests come in.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml.Linq

Public Class SolneniaServer
    Private Const PageSize As Integer = 3
    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Api As XNamespace = "http://api.solnenia.com/"
    Private Shared ReadOnly Atom As XNamespace = "http://www.w3.org/2005/Atom"
    Private Shared ReadOnly D As XNamespace = "http://schemas.microsoft.com/ado/2007/08/dataservices"
    Private Shared ReadOnly M As XNamespace = "http://schemas.microsoft.com/ado/2007/08/dataservices/metadata"

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly columns As String()

    ''' <summary>The customer table: CustomerID to the row's values by column name, in key order.</summary>
    Public ReadOnly Property Customers As New SortedDictionary(Of Integer, Dictionary(Of String, String))

    Public Sub New(ByVal port As Integer, ByVal dataFile As String)
        Dim lines As String() = File.ReadAllLines(dataFile)
        columns = lines(0).Split(","c)
        For Each line As String In lines.Skip(1).Where(Function(l) l.Trim() <> "")
            Dim values As String() = line.Split(","c)
            Dim row As New Dictionary(Of String, String)
            For i As Integer = 0 To columns.Length - 1
                row(columns(i)) = If(i < values.Length, values(i), "")
            Next
            Customers(Integer.Parse(row("CustomerID"))) = row
        Next
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            Dim status As Integer, contentType As String = Nothing, body As String
            SyncLock Customers
                If context.Request.HttpMethod = "POST" Then
                    body = AnswerSoap(context.Request, status)
                    contentType = "text/xml; charset=utf-8"
                Else
                    body = AnswerOData(context.Request, status)
                    contentType = If(status = 200, "application/atom+xml;charset=utf-8", "application/xml;charset=utf-8")
                    context.Response.AddHeader("DataServiceVersion", "2.0;")
                End If
            End SyncLock
            Console.WriteLine("{0} {1} {2}", context.Request.HttpMethod, context.Request.RawUrl, status)
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(body)
            context.Response.StatusCode = status
            context.Response.ContentType = contentType
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
    End Sub

    ''' <summary>UpdateCustomer: sets the fields sent (an empty one clears it); anything else is a fault.</summary>
    Private Function AnswerSoap(ByVal request As HttpListenerRequest, ByRef status As Integer) As String
        Dim action As String = If(request.Headers("SOAPAction"), "").Trim(""""c)
        If action <> "http://api.solnenia.com/UpdateCustomer" Then Return Fault("Unknown action " & action, status)
        Dim envelope As XDocument
        Using reader As New StreamReader(request.InputStream, Encoding.UTF8)
            envelope = XDocument.Parse(reader.ReadToEnd())
        End Using
        Dim update As XElement = envelope.Root.Element(Soap + "Body").Element(Api + "UpdateCustomerRequest")
        Dim id As Integer
        If update Is Nothing OrElse Not Integer.TryParse(CStr(update.Element(Api + "CustomerID")), id) Then Return Fault("No CustomerID", status)
        If Not Customers.ContainsKey(id) Then Return Fault("Customer " & id & " not found", status)
        For Each field As XElement In update.Elements().Where(Function(e) e.Name.LocalName <> "CustomerID")
            If Customers(id).ContainsKey(field.Name.LocalName) Then Customers(id)(field.Name.LocalName) = field.Value
        Next
        status = 200
        ' In Bare style the proxy reads the reply from an element named for the operation plus "Result".
        Return New XElement(Soap + "Envelope", New XElement(Soap + "Body",
            New XElement(Api + "UpdateCustomerResult", New XElement(Api + "Result", New XElement(Api + "Status", "Success"))))).ToString()
    End Function

    Private Shared Function Fault(ByVal message As String, ByRef status As Integer) As String
        status = 500
        Return New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", New XElement(Soap + "Fault",
            New XElement("faultcode", "soap:Client"), New XElement("faultstring", message)))).ToString()
    End Function

    ''' <summary>
    ''' GET .../Customers()?$filter=...: the matching customers as an Atom feed, PageSize a page,
    ''' with a next link whose $skiptoken is the page's last CustomerID.
    ''' </summary>
    Private Function AnswerOData(ByVal request As HttpListenerRequest, ByRef status As Integer) As String
        Dim path As String = request.Url.AbsolutePath
        Dim setAt As Integer = path.LastIndexOf("/Customers", StringComparison.Ordinal)
        If setAt < 0 OrElse path.Substring(setAt).TrimEnd("("c, ")"c) <> "/Customers" Then Return ODataError(404, "Resource not found: " & path, status)
        Dim root As String = request.Url.GetLeftPart(UriPartial.Authority) & path.Substring(0, setAt + 1)
        ' Only $filter and $skiptoken are read here. Other query options such as $top or $orderby
        ' are ignored, whereas an OData service applies them.
        Dim filter As String = request.QueryString("$filter")
        Dim test As Func(Of Dictionary(Of String, String), Boolean) = ParseFilter(filter)
        If test Is Nothing Then Return ODataError(400, "The filter can't be read: " & filter, status)
        Dim after As Integer = Integer.MinValue
        If request.QueryString("$skiptoken") IsNot Nothing Then after = Integer.Parse(request.QueryString("$skiptoken"))
        Dim matching = Customers.Where(Function(c) c.Key > after AndAlso test(c.Value)).Take(PageSize + 1).ToList()
        Dim feed As New XElement(Atom + "feed", New XAttribute(XNamespace.Xml + "base", root),
            New XAttribute(XNamespace.Xmlns + "d", D), New XAttribute(XNamespace.Xmlns + "m", M),
            New XElement(Atom + "title", New XAttribute("type", "text"), "Customers"),
            New XElement(Atom + "id", root & "Customers"),
            New XElement(Atom + "updated", Date.UtcNow.ToString("s") & "Z"),
            New XElement(Atom + "link", New XAttribute("rel", "self"), New XAttribute("title", "Customers"), New XAttribute("href", "Customers")))
        For Each customer In matching.Take(PageSize)
            feed.Add(New XElement(Atom + "entry",
                New XElement(Atom + "id", root & "Customers(" & customer.Key & ")"),
                New XElement(Atom + "title", New XAttribute("type", "text")),
                New XElement(Atom + "updated", Date.UtcNow.ToString("s") & "Z"),
                New XElement(Atom + "author", New XElement(Atom + "name")),
                New XElement(Atom + "link", New XAttribute("rel", "edit"), New XAttribute("title", "Customer"), New XAttribute("href", "Customers(" & customer.Key & ")")),
                New XElement(Atom + "category", New XAttribute("term", "Solnenia.Api.Models.Customer"), New XAttribute("scheme", "http://schemas.microsoft.com/ado/2007/08/dataservices/scheme")),
                New XElement(Atom + "content", New XAttribute("type", "application/xml"), New XElement(M + "properties",
                    columns.Select(Function(name) If(name = "CustomerID",
                        New XElement(D + name, New XAttribute(M + "type", "Edm.Int32"), customer.Key),
                        New XElement(D + name, customer.Value(name))))))))
        Next
        If matching.Count > PageSize Then
            feed.Add(New XElement(Atom + "link", New XAttribute("rel", "next"),
                New XAttribute("href", root & "Customers()?$filter=" & Uri.EscapeDataString(filter) & "&$skiptoken=" & matching(PageSize - 1).Key)))
        End If
        status = 200
        Return New XDeclaration("1.0", "utf-8", "yes").ToString() & feed.ToString()
    End Function

    ''' <summary>
    ''' Reads "(cast(Field,'Edm.Double')) eq 1900.0" and "Field eq 'text'"; anything else gives Nothing.
    ''' </summary>
    Private Function ParseFilter(ByVal filter As String) As Func(Of Dictionary(Of String, String), Boolean)
        ' Only an eq on one column, in the two shapes below, is read. The and, or and ne operators
        ' and the rest of the OData filter grammar give Nothing here, and so a 400.
        If filter Is Nothing Then Return Function(row) True
        Dim numeric As Match = Regex.Match(filter, "^\(?cast\((\w+),\s*'Edm\.Double'\)\)?\s+eq\s+(-?[0-9.]+)(?:M|D)?$")
        If numeric.Success AndAlso columns.Contains(numeric.Groups(1).Value) Then
            Dim field As String = numeric.Groups(1).Value
            Dim wanted As Double = Double.Parse(numeric.Groups(2).Value, CultureInfo.InvariantCulture)
            Return Function(row)
                       Dim value As Double
                       Return Double.TryParse(row(field), NumberStyles.Float, CultureInfo.InvariantCulture, value) AndAlso value = wanted
                   End Function
        End If
        Dim text As Match = Regex.Match(filter, "^(\w+)\s+eq\s+'((?:[^']|'')*)'$")
        If text.Success AndAlso columns.Contains(text.Groups(1).Value) Then
            Dim field As String = text.Groups(1).Value
            Dim wanted As String = text.Groups(2).Value.Replace("''", "'")
            Return Function(row) row(field) = wanted
        End If
        Return Nothing
    End Function

    Private Shared Function ODataError(ByVal code As Integer, ByVal message As String, ByRef status As Integer) As String
        status = code
        Return New XElement(M + "error", New XAttribute(XNamespace.Xmlns + "m", M), New XElement(M + "code"),
            New XElement(M + "message", New XAttribute(XNamespace.Xml + "lang", "en-US"), message)).ToString()
    End Function
End Class

Public Module Program
    ''' <summary>Arguments: the port, then the data file (customers.csv beside the program if none).</summary>
    Public Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8731)
        Dim dataFile As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "customers.csv"))
        Dim server As New SolneniaServer(port, dataFile)
        server.Start()
        Console.WriteLine("Solnenia service stand-in on http://127.0.0.1:{0}/ with {1} customers", port, server.Customers.Count)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
