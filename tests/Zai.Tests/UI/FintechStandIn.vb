Imports System.Net
Imports System.Text

''' <summary>
''' A test's own calls to the fintech service stand-in (stubs/FintechApi, test/*): the seeded online account gets a group
''' holding the contracts a job's screen asks the service for, or records in that group's smart-service storage or bank link, for
''' the test's run only; every contract and record is taken away again at the end.
''' </summary>
Friend NotInheritable Class FintechStandIn

    Private Shared ReadOnly User As String = SqlServerFixture.FintechAccount.Split(":"c)(0)

    ''' <summary>Runs the body while the seeded account holds the named contracts (and the records given to Store).</summary>
    Friend Shared Sub WithContract(receipt As Boolean, bank As Boolean, sharedImport As Boolean, body As Action)
        Post("contract", String.Format("{{""User"":""{0}"",""Receipt"":{1},""Bank"":{2},""Shared"":{3}}}",
                                       User, receipt.ToString().ToLower(), bank.ToString().ToLower(), sharedImport.ToString().ToLower()))
        Try
            body()
        Finally
            Post("reset", "{}")
        End Try
    End Sub

    ''' <summary>Puts records ("date,trade name,amount,tax %,contents" lines) in the account's storage of a smart service.</summary>
    Friend Shared Sub Store(serviceType As String, dataClass As String, payment As String, csv As String)
        Post("storage", Newtonsoft.Json.JsonConvert.SerializeObject(New Dictionary(Of String, String) From {
            {"User", User}, {"ServiceType", serviceType}, {"DataClass", dataClass}, {"Payment", payment}, {"Csv", csv}}))
    End Sub

    ''' <summary>Puts records of the bank link ("date,account,mode,category,genre,place,amount" lines) in the account's group.</summary>
    Friend Shared Sub Zaim(csv As String)
        Post("zaim", Newtonsoft.Json.JsonConvert.SerializeObject(New Dictionary(Of String, String) From {{"User", User}, {"Csv", csv}}))
    End Sub

    Private Shared Sub Post(operation As String, json As String)
        Using client As New WebClient() With {.Encoding = Encoding.UTF8}
            client.Headers(HttpRequestHeader.ContentType) = "application/json"
            Dim answer As String = client.UploadString(System.Configuration.ConfigurationManager.AppSettings("SystemInfo.FinTechApiUrl") & "test/" & operation, json)
            Assert.Contains("""ReturnCode"":""00""", answer)
        End Using
    End Sub

End Class
