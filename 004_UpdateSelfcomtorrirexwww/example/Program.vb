' Example caller of the update-service client, against the service its .config names:
'   UpdateExample.exe <operation> [<argument> ...]         calls it and prints the result
'   UpdateExample.exe <operation>Async [<argument> ...]    prints what <operation>Completed carries
'   UpdateExample.exe CancelAsync <operation> [<argument> ...]  starts it, cancels it, prints the event
'   UpdateExample.exe Url <address>                        moves Url and prints UseDefaultCredentials
' A DataSet result is printed as XML.
Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Update_Self.com.torrirex.www

Module Program
    Private ReadOnly completed As New ManualResetEvent(False)

    Sub Main(ByVal args As String())
        Dim client As New WebServiceUpdate()
        Console.WriteLine("Url " & client.Url & ", UseDefaultCredentials " & client.UseDefaultCredentials)
        Select Case args(0)
            Case "Url"
                client.Url = args(1)
                Console.WriteLine("Url " & client.Url & ", UseDefaultCredentials " & client.UseDefaultCredentials)
            Case "CancelAsync"
                Dim userState As New Object()
                Start(client, args(1), args.Skip(2).ToArray(), userState)
                client.CancelAsync(userState)
                completed.WaitOne()
            Case Else
                If args(0).EndsWith("Async") Then
                    Start(client, args(0).Substring(0, args(0).Length - 5), args.Skip(1).ToArray(), Nothing)
                    completed.WaitOne()
                Else
                    Print(Invoke(client, args(0), args.Skip(1).ToArray()))
                End If
        End Select
    End Sub

    ' Calls the client's method of that name and argument count, converting each argument to its parameter's type.
    Private Function Invoke(ByVal client As WebServiceUpdate, ByVal name As String, ByVal args() As String, ParamArray ByVal extra() As Object) As Object
        Dim method As MethodInfo = GetType(WebServiceUpdate).GetMethods().First(Function(m) m.Name = name AndAlso m.GetParameters().Length = args.Length + extra.Length)
        Dim values As New List(Of Object)
        For i As Integer = 0 To args.Length - 1
            values.Add(Convert.ChangeType(args(i), method.GetParameters()(i).ParameterType, CultureInfo.InvariantCulture))
        Next
        values.AddRange(extra)
        Return method.Invoke(client, values.ToArray())
    End Function

    Private Sub Start(ByVal client As WebServiceUpdate, ByVal operation As String, ByVal args() As String, ByVal userState As Object)
        Dim completedEvent As EventInfo = GetType(WebServiceUpdate).GetEvent(operation & "Completed")
        completedEvent.AddEventHandler(client, [Delegate].CreateDelegate(completedEvent.EventHandlerType, GetType(Program).GetMethod("OnCompleted", BindingFlags.NonPublic Or BindingFlags.Static)))
        Invoke(client, operation & "Async", args, userState)
    End Sub

    Private Sub OnCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        Console.WriteLine("Cancelled " & e.Cancelled & ", Error " & If(e.Error Is Nothing, "none", e.Error.Message))
        Dim result As PropertyInfo = e.GetType().GetProperty("Result")
        If result IsNot Nothing AndAlso Not e.Cancelled AndAlso e.Error Is Nothing Then Print(result.GetValue(e))
        completed.Set()
    End Sub

    Private Sub Print(ByVal result As Object)
        If TypeOf result Is DataSet Then
            Console.WriteLine(CType(result, DataSet).GetXml())
        ElseIf result IsNot Nothing Then
            Console.WriteLine(result)
        End If
    End Sub
End Module
