' Stand-in for the update and licensing SOAP service (namespace http://tempuri.org/). It keeps
' its records in memory and prints each record it stores or changes; releases come from
' releases.xml beside it. As a licence server's stand-in, its licence checks always refuse.
Imports System.Data
Imports System.IO
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports Microsoft.AspNetCore.Http

<ServiceContract(Namespace:="http://tempuri.org/")>
Public Class UpdateService
    Private ReadOnly http As IHttpContextAccessor
    Private ReadOnly customers As New Dictionary(Of String, Dictionary(Of String, Object))
    Private ReadOnly accounts As New List(Of Dictionary(Of String, Object))
    Private ReadOnly callMasters As New Dictionary(Of String, Dictionary(Of String, Object))
    Private ReadOnly callDetails As New Dictionary(Of String, Dictionary(Of String, Object))
    Private ReadOnly releases As New DataSet()

    Public Sub New(ByVal http As IHttpContextAccessor)
        Me.http = http
        releases.ReadXml(Path.Combine(AppContext.BaseDirectory, "releases.xml"))
    End Sub

    ' A record of the named fields with the values sent for them, in the same order.
    Private Shared Function Record(ByVal names As String, ByVal ParamArray values() As Object) As Dictionary(Of String, Object)
        Dim fields As New Dictionary(Of String, Object)
        Dim keys() As String = names.Split(","c)
        For i As Integer = 0 To keys.Length - 1
            fields(keys(i)) = values(i)
        Next
        Return fields
    End Function

    Private Shared Sub Print(ByVal what As String, ByVal fields As Dictionary(Of String, Object))
        Console.WriteLine(what & ": " & String.Join(", ", fields.Select(Function(f) f.Key & "=" & If(TypeOf f.Value Is List(Of String), String.Join("|", CType(f.Value, List(Of String))), Convert.ToString(f.Value)))))
    End Sub

    ' Copies the sent fields over the stored record, or reports that there is none.
    Private Shared Sub Change(ByVal what As String, ByVal table As Dictionary(Of String, Dictionary(Of String, Object)), ByVal key As String, ByVal fields As Dictionary(Of String, Object))
        SyncLock table
            If Not table.ContainsKey(key) Then
                Console.WriteLine(what & " not found: " & key)
                Return
            End If
            For Each f In fields
                table(key)(f.Key) = f.Value
            Next
            Print(what & " changed", table(key))
        End SyncLock
    End Sub

    Private Shared Sub Store(ByVal what As String, ByVal table As Dictionary(Of String, Dictionary(Of String, Object)), ByVal key As String, ByVal fields As Dictionary(Of String, Object))
        SyncLock table
            table(key) = fields
        End SyncLock
        Print(what & " stored", fields)
    End Sub

    Private Function CustomerBy(ByVal field As String, ByVal value As String, ByVal password As String, Optional ByVal field2 As String = Nothing, Optional ByVal value2 As String = Nothing) As Dictionary(Of String, Object)
        SyncLock customers
            Return customers.Values.FirstOrDefault(Function(c) CStr(c(field)) = value AndAlso CStr(c("Password")) = password AndAlso (field2 Is Nothing OrElse CStr(c(field2)) = value2))
        End SyncLock
    End Function

    <OperationContract(Action:="http://tempuri.org/HelloWorld")>
    Public Function HelloWorld() As String
        Return "Hello World"
    End Function

    <OperationContract(Action:="http://tempuri.org/insertCustomerInformation")>
    Public Sub insertCustomerInformation(ByVal CustomerCode As String, ByVal AccountCode As String, ByVal Customername As String, ByVal Area As String, ByVal Taluka As String, ByVal District As String, ByVal birthdate As String, ByVal MobileNo As String, ByVal ContactPerson As String, ByVal installationDate As String, ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal LicenceKey As String, ByVal ProductKey As String, ByVal amcDate As String, ByVal emailid As String, ByVal Password As String, ByVal DateofEntry As Date)
        Dim customer = Record("CustomerCode,AccountCode,Customername,Area,Taluka,District,birthdate,MobileNo,ContactPerson,installationDate,SoftwareName,SoftwareVersion,LicenceKey,ProductKey,amcDate,emailid,Password,DateofEntry", CustomerCode, AccountCode, Customername, Area, Taluka, District, birthdate, MobileNo, ContactPerson, installationDate, SoftwareName, SoftwareVersion, LicenceKey, ProductKey, amcDate, emailid, Password, DateofEntry)
        customer("SMSCount") = 0.0
        customer("Packages") = New List(Of String)
        Store("customer", customers, CustomerCode, customer)
    End Sub

    <OperationContract(Action:="http://tempuri.org/updateCustomerInformation")>
    Public Sub updateCustomerInformation(ByVal CustomerCode As String, ByVal AccountCode As String, ByVal Customername As String, ByVal Area As String, ByVal Taluka As String, ByVal District As String, ByVal birthdate As String, ByVal MobileNo As String, ByVal ContactPerson As String, ByVal installationDate As String, ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal LicenceKey As String, ByVal ProductKey As String, ByVal amcDate As String, ByVal emailid As String)
        Change("customer", customers, CustomerCode, Record("AccountCode,Customername,Area,Taluka,District,birthdate,MobileNo,ContactPerson,installationDate,SoftwareName,SoftwareVersion,LicenceKey,ProductKey,amcDate,emailid", AccountCode, Customername, Area, Taluka, District, birthdate, MobileNo, ContactPerson, installationDate, SoftwareName, SoftwareVersion, LicenceKey, ProductKey, amcDate, emailid))
    End Sub

    <OperationContract(Action:="http://tempuri.org/insertintoCustomerPackage")>
    Public Sub insertintoCustomerPackage(ByVal CustomerCode As String, ByVal packagename As String)
        SyncLock customers
            If customers.ContainsKey(CustomerCode) Then CType(customers(CustomerCode)("Packages"), List(Of String)).Add(packagename)
        End SyncLock
        Change("customer", customers, CustomerCode, New Dictionary(Of String, Object))
    End Sub

    <OperationContract(Action:="http://tempuri.org/Lannorel_IsCustomerAvailable_By_CustomerCode")>
    Public Function Lannorel_IsCustomerAvailable_By_CustomerCode(ByVal txt_customercode As String, ByVal Password As String) As Boolean
        Return CustomerBy("CustomerCode", txt_customercode, Password) IsNot Nothing
    End Function

    <OperationContract(Action:="http://tempuri.org/insertAllAccounts")>
    Public Sub insertAllAccounts(ByVal TransactionID As String, ByVal transactiontype As String, ByVal Accountcode As String, ByVal AccountName As String, ByVal TransactionDate As String, ByVal Perticulars As String, ByVal LFJF As String, ByVal InvoiceNo As String, ByVal Amount As String, ByVal isitCash As String, ByVal isitDr As String, ByVal narrations As String, ByVal dateofentry As Date, ByVal customercode As String)
        Dim transaction = Record("TransactionID,transactiontype,Accountcode,AccountName,TransactionDate,Perticulars,LFJF,InvoiceNo,Amount,isitCash,isitDr,narrations,dateofentry,customercode", TransactionID, transactiontype, Accountcode, AccountName, TransactionDate, Perticulars, LFJF, InvoiceNo, Amount, isitCash, isitDr, narrations, dateofentry, customercode)
        SyncLock accounts
            accounts.Add(transaction)
        End SyncLock
        Print("transaction stored", transaction)
    End Sub

    <OperationContract(Action:="http://tempuri.org/DeleteAllAccounts")>
    Public Sub DeleteAllAccounts(ByVal Accountcode As String)
        SyncLock accounts
            Console.WriteLine("transactions deleted: " & accounts.RemoveAll(Function(t) CStr(t("Accountcode")) = Accountcode) & " of account " & Accountcode)
        End SyncLock
    End Sub

    <OperationContract(Action:="http://tempuri.org/insertCallMaster")>
    Public Sub insertCallMaster(ByVal refno As String, ByVal accountcode As String, ByVal CustomerName As String, ByVal technical_engg As String, ByVal regdate As String, ByVal regtime As String, ByVal problem As String, ByVal mobileno As String, ByVal contactperson As String, ByVal status As String, ByVal jobstarted As String, ByVal jobcompleted As String, ByVal comdate As String, ByVal comtime As String, ByVal isitchecked As String, ByVal checkedby As String, ByVal dateofentry As Date, ByVal customercode As String)
        Store("call", callMasters, refno, Record("refno,accountcode,CustomerName,technical_engg,regdate,regtime,problem,mobileno,contactperson,status,jobstarted,jobcompleted,comdate,comtime,isitchecked,checkedby,dateofentry,customercode", refno, accountcode, CustomerName, technical_engg, regdate, regtime, problem, mobileno, contactperson, status, jobstarted, jobcompleted, comdate, comtime, isitchecked, checkedby, dateofentry, customercode))
    End Sub

    <OperationContract(Action:="http://tempuri.org/UpdateCallMaster")>
    Public Sub UpdateCallMaster(ByVal refno As String, ByVal accountcode As String, ByVal CustomerName As String, ByVal technical_engg As String, ByVal regdate As String, ByVal regtime As String, ByVal problem As String, ByVal mobileno As String, ByVal contactperson As String, ByVal status As String, ByVal jobstarted As String, ByVal jobcompleted As String, ByVal comdate As String, ByVal comtime As String, ByVal isitchecked As String, ByVal checkedby As String, ByVal customercode As String)
        Change("call", callMasters, refno, Record("accountcode,CustomerName,technical_engg,regdate,regtime,problem,mobileno,contactperson,status,jobstarted,jobcompleted,comdate,comtime,isitchecked,checkedby,customercode", accountcode, CustomerName, technical_engg, regdate, regtime, problem, mobileno, contactperson, status, jobstarted, jobcompleted, comdate, comtime, isitchecked, checkedby, customercode))
    End Sub

    <OperationContract(Action:="http://tempuri.org/insertCallDetails")>
    Public Sub insertCallDetails(ByVal refno As String, ByVal regDate As String, ByVal regTime As String, ByVal receiver As String, ByVal isitfirstcall As String, ByVal isitconfirmed As String, ByVal confirmedby As String, ByVal dateofentry As Date, ByVal customercode As String)
        Store("call details", callDetails, refno, Record("refno,regDate,regTime,receiver,isitfirstcall,isitconfirmed,confirmedby,dateofentry,customercode", refno, regDate, regTime, receiver, isitfirstcall, isitconfirmed, confirmedby, dateofentry, customercode))
    End Sub

    <OperationContract(Action:="http://tempuri.org/updateCallDetails")>
    Public Sub updateCallDetails(ByVal refno As String, ByVal regDate As String, ByVal regTime As String, ByVal receiver As String, ByVal isitfirstcall As String, ByVal isitconfirmed As String, ByVal confirmedby As String, ByVal customercode As String)
        Change("call details", callDetails, refno, Record("regDate,regTime,receiver,isitfirstcall,isitconfirmed,confirmedby,customercode", regDate, regTime, receiver, isitfirstcall, isitconfirmed, confirmedby, customercode))
    End Sub

    <OperationContract(Action:="http://tempuri.org/UpdateSMSCOunt")>
    Public Sub UpdateSMSCOunt(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal SMSCount As Double, ByVal Password As String)
        Dim customer = CustomerBy("ProductKey", txt_productcode, Password, "LicenceKey", txt_licencecode)
        If customer Is Nothing Then
            Console.WriteLine("customer not found: product key " & txt_productcode)
            Return
        End If
        Change("customer", customers, CStr(customer("CustomerCode")), Record("SMSCount", SMSCount))
    End Sub

    <OperationContract(Action:="http://tempuri.org/ReturnNoofSMS")>
    Public Function ReturnNoofSMS(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String) As Double
        Dim customer = CustomerBy("ProductKey", txt_productcode, Password, "LicenceKey", txt_licencecode)
        Return If(customer Is Nothing, 0, CDbl(customer("SMSCount")))
    End Function

    <OperationContract(Action:="http://tempuri.org/Lannorel_ReturnNoofSMS_By_CustomerCode")>
    Public Function Lannorel_ReturnNoofSMS_By_CustomerCode(ByVal txt_customercode As String, ByVal Password As String) As Double
        Dim customer = CustomerBy("CustomerCode", txt_customercode, Password)
        Return If(customer Is Nothing, 0, CDbl(customer("SMSCount")))
    End Function

    <OperationContract(Action:="http://tempuri.org/ValidateCustomer")>
    Public Function ValidateCustomer(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String) As Boolean
        Return False
    End Function

    <OperationContract(Action:="http://tempuri.org/ValidateAMC")>
    Public Function ValidateAMC(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String) As String
        Return "Refused: this stand-in service validates no licence or AMC."
    End Function

    Private Function Software(ByVal name As String) As DataRow
        Return releases.Tables("Software").Select().FirstOrDefault(Function(r) CStr(r("Name")) = name)
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideVersion")>
    Public Function ProvideVersion(ByVal Softwarename As String) As Integer
        Dim row As DataRow = Software(Softwarename)
        Return If(row Is Nothing, 0, CInt(row("Version")))
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideReport")>
    Public Function ProvideReport(ByVal Softwarename As String) As String
        Dim row As DataRow = Software(Softwarename)
        Return If(row Is Nothing, "", CStr(row("Report")))
    End Function

    <OperationContract(Action:="http://tempuri.org/CheckVersion")>
    Public Function CheckVersion(ByVal DeskTopExeVersion As Integer, ByVal Softwarename As String) As String
        Return (DeskTopExeVersion < ProvideVersion(Softwarename)).ToString()
    End Function

    ' The files of one list (empty for the plain list, or M, H, A) that are of the given type.
    Private Function FileNames(ByVal list As String, ByVal type As String) As DataSet
        Dim files As New DataSet("NewDataSet")
        Dim table As DataTable = files.Tables.Add("Files")
        For Each column As String In {"SWFileNumber", "SWFileName", "SWFileType"}
            table.Columns.Add(column, If(column = "SWFileNumber", GetType(Integer), GetType(String)))
        Next
        For Each row As DataRow In releases.Tables("File").Select()
            If CStr(row("List")) = list AndAlso CStr(row("SWFileType")) = type Then table.Rows.Add(CInt(row("SWFileNumber")), row("SWFileName"), row("SWFileType"))
        Next
        Return files
    End Function

    ' The download address of one file of a list, served by this stub under /files/.
    Private Function FilePath(ByVal list As String, ByVal number As Integer) As String
        Dim row As DataRow = releases.Tables("File").Select().FirstOrDefault(Function(r) CStr(r("List")) = list AndAlso CInt(r("SWFileNumber")) = number)
        If row Is Nothing Then Return Nothing
        Dim request As HttpRequest = http.HttpContext.Request
        Return request.Scheme & "://" & request.Host.Value & "/files/" & Uri.EscapeDataString(CStr(row("SWFileName")))
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideFileName")>
    Public Function ProvideFileName(ByVal SWFileType As String) As <XmlElement("ProvideFileNameResult")> DataSet
        Return FileNames("", SWFileType)
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideFilePath")>
    Public Function ProvideFilePath(ByVal SWFileNumber As Integer) As String
        Return FilePath("", SWFileNumber)
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideMFileName")>
    Public Function ProvideMFileName(ByVal SWFileType As String) As <XmlElement("ProvideMFileNameResult")> DataSet
        Return FileNames("M", SWFileType)
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideMFilePath")>
    Public Function ProvideMFilePath(ByVal SWFileNumber As Integer) As String
        Return FilePath("M", SWFileNumber)
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideHFileName")>
    Public Function ProvideHFileName(ByVal SWFileType As String) As <XmlElement("ProvideHFileNameResult")> DataSet
        Return FileNames("H", SWFileType)
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideHFilePath")>
    Public Function ProvideHFilePath(ByVal SWFileNumber As Integer) As String
        Return FilePath("H", SWFileNumber)
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideAFileName")>
    Public Function ProvideAFileName(ByVal SWFileType As String) As <XmlElement("ProvideAFileNameResult")> DataSet
        Return FileNames("A", SWFileType)
    End Function

    <OperationContract(Action:="http://tempuri.org/ProvideAFilePath")>
    Public Function ProvideAFilePath(ByVal SWFileNumber As Integer) As String
        Return FilePath("A", SWFileNumber)
    End Function
End Class
