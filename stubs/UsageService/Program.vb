' Stand-in for the usage report web service (the SOAP 1.1 service Service1 at http://www.lanrerex.com/),
' which can't be had here. It listens on this machine and answers the operations that quaneRex's
' proxy calls, HelloWorld and InsertToBoot, logging each report it receives as one line of
' name=value pairs, to standard output and to the log file.
'
' mono UsageService.exe [--port 8088] [--log usage.log]
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Program
    Const Ns As String = "http://www.lanrerex.com/"

    Sub Main(ByVal args As String())
        Dim port As String = "8088"
        Dim log As String = "usage.log"
        For i As Integer = 0 To args.Length - 2 Step 2
            If args(i) = "--port" Then port = args(i + 1)
            If args(i) = "--log" Then log = args(i + 1)
        Next
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("Usage service stand-in listening on http://127.0.0.1:" & port & "/wsinsert.asmx")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim body As XDocument = XDocument.Load(context.Request.InputStream)
            Dim call_ As XElement = body.Descendants().First(Function(e) e.Name.NamespaceName = Ns)
            Dim result As String
            If call_.Name.LocalName = "InsertToBoot" Then
                Dim report As String = String.Join(" ", call_.Elements().Select(Function(e) e.Name.LocalName & "=" & e.Value))
                Console.WriteLine(report)
                File.AppendAllText(log, report & Environment.NewLine)
                result = "true"
            Else
                result = "Hello World"
            End If
            Dim answer As String = "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
                "<" & call_.Name.LocalName & "Response xmlns=""" & Ns & """><" & call_.Name.LocalName & "Result>" & result & "</" & call_.Name.LocalName & "Result></" &
                call_.Name.LocalName & "Response></soap:Body></soap:Envelope>"
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(answer)
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
