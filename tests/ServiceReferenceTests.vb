' Exercises the generated service clients without the form. It checks how the OData context maps
' server type names to the model classes and back. It also checks a SOAP UpdateCustomer round trip
' against a local service.
Imports UpdateIXVARA.com.solnenia.api
Imports UpdateIXVARA.SytarelOdata

Public Class ServiceReferenceTests
    Private ReadOnly Context As New SolneniaContext(New Uri("http://127.0.0.1/model"))

    <Fact>
    Public Sub ServerTypeNamesMapToTheModelsClassesAndBack()
        Assert.Equal(GetType(Customer), Context.ResolveType("Solnenia.Api.Models.Customer"))
        Assert.Equal(GetType(PeriodVolume), Context.ResolveType("Solnenia.Api.Models.PeriodVolume"))
        Assert.Equal("Solnenia.Api.Models.Customer", Context.ResolveName(GetType(Customer)))
    End Sub

    <Fact>
    Public Sub AnUnknownTypeNameOrNamespaceGivesNothing()
        Assert.Null(Context.ResolveType("Solnenia.Api.Models.NoSuchType"))
        Assert.Null(Context.ResolveType("Other.Models.Customer"))
        ' The missing dot checks that the namespace must match as a whole, not as a bare prefix.
        Assert.Null(Context.ResolveType("Solnenia.Api.ModelsCustomer"))
        Assert.Null(Context.ResolveName(GetType(String)))
    End Sub

    <Fact>
    Public Sub UpdateCustomerSendsTheFieldsAndReadsBackTheResultStatus()
        Dim server = StartService("5,1900", "6,1900")
        Try
            Dim api As New SolneniaApi() With {.ApiAuthenticationValue = New ApiAuthentication()}
            ' An empty Field8 is sent to clear the field rather than being left out.
            Dim response As UpdateCustomerResponse = api.UpdateCustomer(New UpdateCustomerRequest() With {.CustomerID = 5, .Field8 = ""})
            Assert.Equal(ResultStatus.Success, response.Result.Status)
            ' Customer 6 keeps 1900, so only the customer named in the request changes.
            Assert.Equal({"", "1900"}, {Field8(server, 5), Field8(server, 6)})
        Finally
            server.Stop()
        End Try
    End Sub
End Class
