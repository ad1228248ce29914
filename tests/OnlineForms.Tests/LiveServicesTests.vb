Imports System.ServiceModel
Imports Xunit
Imports OnlineForms.LiveEntitiesWebService
Imports OnlineForms.LiveVehiclesWebService

''' <summary>Each operation of the entity and vehicle clients, sent to the stand-in service host.</summary>
Public Class LiveServicesTests

    ''' <summary>
    ''' Each call builds a new client over a plain BasicHttpBinding, aimed at the base URL from the
    ''' environment plus "/entities". Setting throws if that URL is unset, so a missing variable
    ''' fails the test before any request goes out.
    ''' </summary>
    Private Shared Function Entities() As T2_Flex_EntitiesSoapClient
        Return New T2_Flex_EntitiesSoapClient(New BasicHttpBinding(), New EndpointAddress(Setting("ONLINEFORMS_WS_URL") & "/entities"))
    End Function

    ''' <summary>
    ''' Works like Entities but is aimed at "/vehicles". The callers' Using blocks dispose each
    ''' client once its operations are done.
    ''' </summary>
    Private Shared Function Vehicles() As T2_Flex_VehiclesSoapClient
        Return New T2_Flex_VehiclesSoapClient(New BasicHttpBinding(), New EndpointAddress(Setting("ONLINEFORMS_WS_URL") & "/vehicles"))
    End Function

    ''' <summary>Two records through the sync form and one through the Async twin: each reply names the operation and the record it kept.</summary>
    Private Shared Async Function AssertKeepsRecords(operation As String, send As Func(Of String, String, String, String, String),
                                                     sendAsync As Func(Of String, String, String, String, Task(Of String))) As Task
        ' Records 1 and 2 go through send and record 3 through sendAsync. VB's If operator
        ' evaluates only the chosen branch, so the Await runs for record 3 alone.
        For record = 1 To 3
            ' A fresh 32-digit key for each record lets the reply check match this record and no
            ' earlier one.
            Dim key = Guid.NewGuid().ToString("N")
            ' For operation "CreditAccount" and record 1 this gives
            ' "<CreditAccount><Key>k</Key><Name>Record 1</Name></CreditAccount>", where k is the
            ' key above.
            Dim xmldata = "<" & operation & "><Key>" & key & "</Key><Name>Record " & record & "</Name></" & operation & ">"
            Dim user = Setting("ONLINEFORMS_WS_USER"), password = Setting("ONLINEFORMS_WS_PASSWORD")
            ' Both delegates take xmldata, the version string "1.0", user and password in that
            ' order, and return the service's reply text.
            Dim reply = If(record < 3, send(xmldata, "1.0", user, password), Await sendAsync(xmldata, "1.0", user, password))
            Assert.StartsWith("OK " & operation & ": kept " & operation, reply)
            ' The reply must echo the key and name as "Key=k; Name=Record n". This shows the
            ' record's own content was read back, not just the operation name.
            Assert.Contains("Key=" & key & "; Name=Record " & record, reply)
        Next
    End Function

    <Fact>
    Public Async Function EntityOperationsKeepEachRecord() As Task
        Using client = Entities()
            ' The five operations run one after another on one client, and each gets its own three
            ' records.
            Await AssertKeepsRecords("InsertUpdateEntity", AddressOf client.InsertUpdateEntity, AddressOf client.InsertUpdateEntityAsync)
            Await AssertKeepsRecords("InsertUpdateAddress", AddressOf client.InsertUpdateAddress, AddressOf client.InsertUpdateAddressAsync)
            Await AssertKeepsRecords("InsertUpdateCustomFlds", AddressOf client.InsertUpdateCustomFlds, AddressOf client.InsertUpdateCustomFldsAsync)
            Await AssertKeepsRecords("InsertUpdatePropertyRelationship", AddressOf client.InsertUpdatePropertyRelationship, AddressOf client.InsertUpdatePropertyRelationshipAsync)
            Await AssertKeepsRecords("InsertUpdateEmailAddress", AddressOf client.InsertUpdateEmailAddress, AddressOf client.InsertUpdateEmailAddressAsync)
        End Using
    End Function

    <Fact>
    Public Async Function AccountOperationsKeepEachRecord() As Task
        Using client = Entities()
            Await AssertKeepsRecords("PayOutAccount", AddressOf client.PayOutAccount, AddressOf client.PayOutAccountAsync)
            Await AssertKeepsRecords("CreditAccount", AddressOf client.CreditAccount, AddressOf client.CreditAccountAsync)
        End Using
    End Function

    <Fact>
    Public Async Function VehicleOperationsKeepEachRecord() As Task
        Using client = Vehicles()
            Await AssertKeepsRecords("InsertUpdateVehicle", AddressOf client.InsertUpdateVehicle, AddressOf client.InsertUpdateVehicleAsync)
            ' InsertUpdateCustomFlds also exists on the entity client; here it is checked
            ' separately against the vehicle endpoint.
            Await AssertKeepsRecords("InsertUpdateCustomFlds", AddressOf client.InsertUpdateCustomFlds, AddressOf client.InsertUpdateCustomFldsAsync)
            Await AssertKeepsRecords("InsertUpdateVehicleAssociation", AddressOf client.InsertUpdateVehicleAssociation, AddressOf client.InsertUpdateVehicleAssociationAsync)
        End Using
    End Function

    <Fact>
    Public Sub WrongPasswordAndMalformedXmlComeBackAsErrorResults()
        Using client = Entities()
            Dim user = Setting("ONLINEFORMS_WS_USER")
            ' Failures come back as the operation's return string rather than as a SOAP fault, so
            ' the test compares text and expects no exception.
            Assert.Equal("ERROR InsertUpdateEntity: invalid username or password",
                         client.InsertUpdateEntity("<Entity><Key>1</Key></Entity>", "1.0", user, "not-the-password"))
            ' This xmldata lacks its closing Entity tag. Only the prefix is pinned, so any text
            ' after it may vary.
            Assert.StartsWith("ERROR InsertUpdateEntity: xmldata is not XML",
                              client.InsertUpdateEntity("<Entity><Key>1</Key>", "1.0", user, Setting("ONLINEFORMS_WS_PASSWORD")))
        End Using
    End Sub

End Class
