' Stand-in for the SMS gateway (a bulk-SMS web service) that General_Class.Send_sms calls with an HTTP
' GET of the gateway address set in SMS Settings. It listens on 127.0.0.1 and, instead of sending an
' SMS, appends one line per request to a log file: the time and the request's query fields
' (name=value, tab-separated), e.g. "to=9000000001<TAB>from=SCHOOL<TAB>text=Dear Parent, ...".
' Usage: dotnet run --project stubs/SmsGateway -- [port (8725)] [log file (<temp>/smsgateway.log)]
' and set the gateway address to http://127.0.0.1:8725/sms?to=#MOBILE#&from=#SENDER#&text=#MESSAGE#
Imports System.IO
Imports System.Net

Module Program
    Sub Main(args As String())
        Dim port As String = If(args.Length > 0, args(0), "8725")
        Dim log As String = If(args.Length > 1, args(1), Path.Combine(Path.GetTempPath(), "smsgateway.log"))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("SMS gateway stand-in on 127.0.0.1:" & port & ", recording to " & log)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim query = context.Request.QueryString
            Dim fields = query.AllKeys.Select(Function(k) k & "=" & query(k).Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " "))
            File.AppendAllText(log, DateTime.Now.ToString("s") & vbTab & String.Join(vbTab, fields) & Environment.NewLine)
            Dim reply As Byte() = Text.Encoding.UTF8.GetBytes("OK")
            context.Response.OutputStream.Write(reply, 0, reply.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
