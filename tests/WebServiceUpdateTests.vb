Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports Update_Self.com.torrirex.www

Public Class WebServiceUpdateTests
    ''' <summary>
    ''' Each test gets its own proxy at its default address. Calls are synchronous web service
    ''' requests, and their effects are judged from what the service prints to its log.
    ''' </summary>
    Private ReadOnly client As New WebServiceUpdate()

    ' What the stand-in service has printed; the README's test command logs it to WEBSERVICE_STUB_LOG.
    Private Shared Function ServicePrinted() As String
        ' FileShare.ReadWrite lets the log be opened while the service still holds it for writing.
        ' The whole log is read, so lines from earlier tests are included too.
        Using log As New FileStream(Environment.GetEnvironmentVariable("WEBSERVICE_STUB_LOG"), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Return New StreamReader(log).ReadToEnd()
        End Using
    End Function

    Private Sub InsertCustomer(ByVal code As String, ByVal productKey As String, ByVal licenceKey As String)
        ' Every field gets a fixed value and the password is secret. The later availability, SMS
        ' and licence checks rely on that password and on the code and keys passed in.
        client.insertCustomerInformation(code, "A-" & code, "Ramesh Patil", "Peth", "Haveli", "Pune", "1980-01-01", "9800000000", "Suresh", "2026-01-01", "24CaratJewel", "30", licenceKey, productKey, "2027-01-01", "ramesh@example.com", "secret", Date.Today)
    End Sub

    <Fact>
    Public Sub CustomersAreStoredChangedAndFoundByCodeAndPassword()
        ' Checking before the insert shows that the later True comes from this insert. The wrong
        ' password must still be refused afterwards.
        Assert.False(client.Lannorel_IsCustomerAvailable_By_CustomerCode("CUST1", "secret"))
        InsertCustomer("CUST1", "PK1", "LK1")
        Assert.True(client.Lannorel_IsCustomerAvailable_By_CustomerCode("CUST1", "secret"))
        Assert.False(client.Lannorel_IsCustomerAvailable_By_CustomerCode("CUST1", "wrong"))
        client.updateCustomerInformation("CUST1", "A-CUST1", "Ramesh K Patil", "Peth", "Haveli", "Pune", "1980-01-01", "9800000001", "Suresh", "2026-01-01", "24CaratJewel", "31", "LK1", "PK1", "2028-01-01", "ramesh@example.com")
        client.insertintoCustomerPackage("CUST1", "Gold Plus")
        ' The printed line lists each field as name=value in parameter order. Password still shows
        ' the inserted value because updateCustomerInformation takes no password.
        Assert.Contains("customer changed: CustomerCode=CUST1, AccountCode=A-CUST1, Customername=Ramesh K Patil, Area=Peth, Taluka=Haveli, District=Pune, birthdate=1980-01-01, MobileNo=9800000001, ContactPerson=Suresh, installationDate=2026-01-01, SoftwareName=24CaratJewel, SoftwareVersion=31, LicenceKey=LK1, ProductKey=PK1, amcDate=2028-01-01, emailid=ramesh@example.com, Password=secret", ServicePrinted())
        Assert.Contains("Packages=Gold Plus", ServicePrinted())
    End Sub

    <Fact>
    Public Sub AccountTransactionsAreStoredAndDeletedByAccountCode()
        client.insertAllAccounts("TX1", "Sale", "ACC1", "Ramesh Patil", "2026-12-15", "Bill 12", "LF1", "INV12", "1500.50", "True", "False", "Gold ring", Date.Today, "CUST1")
        ' Every argument except the date and customer code appears in the printed line, in the
        ' order it was passed.
        Assert.Contains("transaction stored: TransactionID=TX1, transactiontype=Sale, Accountcode=ACC1, AccountName=Ramesh Patil, TransactionDate=2026-12-15, Perticulars=Bill 12, LFJF=LF1, InvoiceNo=INV12, Amount=1500.50, isitCash=True, isitDr=False, narrations=Gold ring", ServicePrinted())
        client.DeleteAllAccounts("ACC1")
        ' The count of 1 shows that only the single transaction stored under ACC1 was removed.
        Assert.Contains("transactions deleted: 1 of account ACC1", ServicePrinted())
    End Sub

    <Fact>
    Public Sub SupportCallsAreStoredAndChangedByRefno()
        client.insertCallMaster("REF1", "ACC1", "Ramesh Patil", "Anil", "2026-12-15", "10:00", "Bill does not print", "9800000000", "Suresh", "Open", "No", "No", "", "", "No", "", Date.Today, "CUST1")
        client.UpdateCallMaster("REF1", "ACC1", "Ramesh Patil", "Anil", "2026-12-15", "10:00", "Bill does not print", "9800000000", "Suresh", "Closed", "Yes", "Yes", "2026-12-16", "11:30", "Yes", "Mahesh", "CUST1")
        client.insertCallDetails("REF1", "2026-12-15", "10:05", "Anil", "Yes", "No", "", Date.Today, "CUST1")
        client.updateCallDetails("REF1", "2026-12-15", "10:05", "Anil", "Yes", "Yes", "Mahesh", "CUST1")
        ' The log is read once and the result reused, since each read reopens the file.
        Dim printed As String = ServicePrinted()
        Assert.Contains("call stored: refno=REF1, accountcode=ACC1, CustomerName=Ramesh Patil, technical_engg=Anil, regdate=2026-12-15, regtime=10:00, problem=Bill does not print", printed)
        ' This fragment holds exactly the fields that UpdateCallMaster changed from the insert:
        ' status, the job flags, the completion date and time, and the checker.
        Assert.Contains("status=Closed, jobstarted=Yes, jobcompleted=Yes, comdate=2026-12-16, comtime=11:30, isitchecked=Yes, checkedby=Mahesh", printed)
        Assert.Contains("call details stored: refno=REF1, regDate=2026-12-15, regTime=10:05, receiver=Anil, isitfirstcall=Yes, isitconfirmed=No", printed)
        Assert.Contains("call details changed: refno=REF1, regDate=2026-12-15, regTime=10:05, receiver=Anil, isitfirstcall=Yes, isitconfirmed=Yes, confirmedby=Mahesh", printed)
    End Sub

    <Fact>
    Public Sub SmsCountIsSetAndReturnedByKeysOrByCustomerCode()
        InsertCustomer("CUST2", "PK2", "LK2")
        ' A new customer starts at 0. After UpdateSMSCOunt, both the key lookup and the
        ' customer-code lookup return 250, while a wrong password gives 0 instead of an error.
        Assert.Equal(0.0, client.ReturnNoofSMS("PK2", "LK2", "secret"))
        client.UpdateSMSCOunt("PK2", "LK2", 250.0, "secret")
        Assert.Equal(250.0, client.ReturnNoofSMS("PK2", "LK2", "secret"))
        Assert.Equal(250.0, client.Lannorel_ReturnNoofSMS_By_CustomerCode("CUST2", "secret"))
        Assert.Equal(0.0, client.ReturnNoofSMS("PK2", "LK2", "wrong"))
    End Sub

    <Fact>
    Public Sub LicenceChecksAreRefused()
        InsertCustomer("CUST3", "PK3", "LK3")
        Assert.False(client.ValidateCustomer("PK3", "LK3", "secret"))
        Assert.StartsWith("Refused", client.ValidateAMC("PK3", "LK3", "secret"))
    End Sub

    <Fact>
    Public Sub ReleasesAndTheirFilesAreProvided()
        Assert.Equal("Hello World", client.HelloWorld())
        ' The current version is 31, so CheckVersion returns the string True for 30 and False for
        ' 31.
        Assert.Equal(31, client.ProvideVersion("24CaratJewel"))
        Assert.Contains("Version 31", client.ProvideReport("24CaratJewel"))
        Assert.Equal("True", client.CheckVersion(30, "24CaratJewel"))
        Assert.Equal("False", client.CheckVersion(31, "24CaratJewel"))
        ' Each name lookup is paired with the path lookup that goes with it. The dictionary serves
        ' only as a list of these pairs.
        Dim lists As New Dictionary(Of Func(Of String, DataSet), Func(Of Integer, String)) From {
            {AddressOf client.ProvideFileName, AddressOf client.ProvideFilePath},
            {AddressOf client.ProvideMFileName, AddressOf client.ProvideMFilePath},
            {AddressOf client.ProvideHFileName, AddressOf client.ProvideHFilePath},
            {AddressOf client.ProvideAFileName, AddressOf client.ProvideAFilePath}}
        For Each list In lists
            ' The first row carries the file name and a number, and the matching path method turns
            ' that number into a download address.
            Dim file As DataRow = list.Key("24CaratJewel").Tables(0).Rows(0)
            Assert.Equal("24CaratJewel.exe", file("SWFileName"))
            Dim address As String = list.Value(CInt(file("SWFileNumber")))
            ' Downloading the address proves that it points at a real file, not just a well-formed
            ' string.
            Assert.StartsWith("Placeholder release file", New WebClient().DownloadString(address))
        Next
    End Sub

    ' Waits for a completion event, pumping the window messages it may be posted through.
    Private Shared Function Awaited(ByVal start As Action(Of Action(Of AsyncCompletedEventArgs))) As AsyncCompletedEventArgs
        Dim result As AsyncCompletedEventArgs = Nothing
        ' The completion callback sets result, and the loop below waits for it.
        start(Sub(e) result = e)
        Dim until As Date = Now.AddSeconds(20)
        Do While result Is Nothing AndAlso Now < until
            ' DoEvents lets completions posted to this thread's message queue run. Without it, the
            ' event could not be raised while the loop holds the thread. After 20 seconds Nothing
            ' is returned, and the cast or assertion fails.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return result
    End Function

    <Fact>
    Public Sub AsyncCallsRaiseTheirCompletedEventWithTheResultOrCancelled()
        Dim done = CType(Awaited(Sub(report)
                                     ' The handler is attached before the async call starts so
                                     ' that a completion arriving at once is not missed.
                                     AddHandler client.ProvideVersionCompleted, Sub(s, e) report(e)
                                     client.ProvideVersionAsync("24CaratJewel")
                                 End Sub), ProvideVersionCompletedEventArgs)
        Assert.Equal(31, done.Result)

        Dim userState As New Object()
        Dim cancelled = CType(Awaited(Sub(report)
                                          AddHandler client.ProvideReportCompleted, Sub(s, e) report(e)
                                          client.ProvideReportAsync("24CaratJewel", userState)
                                          ' CancelAsync finds the pending call through the same
                                          ' userState. The event then reports Cancelled with that
                                          ' state, and reading Result throws
                                          ' InvalidOperationException.
                                          client.CancelAsync(userState)
                                      End Sub), ProvideReportCompletedEventArgs)
        Assert.True(cancelled.Cancelled)
        Assert.Same(userState, cancelled.UserState)
        Assert.Throws(Of InvalidOperationException)(Function() cancelled.Result)
    End Sub

    <Fact>
    Public Sub LocalAddressTurnsDefaultCredentialsOnUntilUrlMovesToAnotherHost()
        ' A local address turns default credentials on. Moving Url to another host turns them off.
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://localhost:9090/WebServiceUpdate.asmx"
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://updates.example.com/WebServiceUpdate.asmx"
        Assert.False(client.UseDefaultCredentials)

        Dim chosen As New WebServiceUpdate()
        ' Here the flag is set explicitly before Url moves to another host, and that explicit
        ' choice must survive the change.
        chosen.UseDefaultCredentials = True
        chosen.Url = "http://updates.example.com/WebServiceUpdate.asmx"
        Assert.True(chosen.UseDefaultCredentials)
    End Sub
End Class
