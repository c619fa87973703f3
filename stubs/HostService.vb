' Stand-in for the portal's account web service (HostService.asmx), which cannot be reached from
' here. It answers the one SOAP 1.1 operation that the program calls, CreateAccount, on the
' address given as its argument (default http://127.0.0.1:8765/), and keeps the emails it has
' registered in accounts.txt beside itself.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Net.Mail

Module HostService

    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly Tempuri As XNamespace = "http://tempuri.org/"
    ReadOnly AccountsFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.txt")
    ReadOnly Accounts As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Sub Main(ByVal args As String())
        Dim prefix As String = If(args.Length > 0, args(0), "http://127.0.0.1:8765/")
        If File.Exists(AccountsFile) Then Accounts.UnionWith(File.ReadAllLines(AccountsFile))
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("HostService stand-in listening on " & prefix)
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
                context.Response.StatusCode = 500
            End Try
            context.Response.Close()
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Element(Tempuri + "CreateAccount")
        If request Is Nothing Then
            context.Response.StatusCode = 400
            Return
        End If

        Dim password As String = ""
        Dim errorMsg As String = ""
        Dim ok As Boolean = CreateAccount(CStr(request.Element(Tempuri + "userName")), password, errorMsg)

        Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
            New XElement(Soap + "Body",
                New XElement(Tempuri + "CreateAccountResponse",
                    New XElement(Tempuri + "CreateAccountResult", ok),
                    New XElement(Tempuri + "password", password),
                    New XElement(Tempuri + "errorMsg", errorMsg))))
        context.Response.ContentType = "text/xml; charset=utf-8"
        Dim body As Byte() = Text.Encoding.UTF8.GetBytes(envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.OutputStream.Write(body, 0, body.Length)
    End Sub

    ''' <summary>Registers the email and hands back a new password, or says why it can't.</summary>
    Private Function CreateAccount(ByVal userName As String, ByRef password As String, ByRef errorMsg As String) As Boolean
        If String.IsNullOrWhiteSpace(userName) Then
            errorMsg = "Please enter an email address."
            Return False
        End If
        Try
            If New MailAddress(userName).Address <> userName Then Throw New FormatException()
        Catch ex As FormatException
            errorMsg = "'" & userName & "' is not a valid email address."
            Return False
        End Try
        If Not Accounts.Add(userName) Then
            errorMsg = "An account for " & userName & " already exists."
            Return False
        End If
        File.AppendAllText(AccountsFile, userName & Environment.NewLine)
        password = Guid.NewGuid().ToString("N").Substring(0, 8)
        Return True
    End Function

End Module
