' Stands in for the HTTP server of the servo drive's netX communication chip (a device this machine
' lacks), for FW_Uploader's Ind_EthForm.vb: GET /netx/diag (the fields Data_Extraction takes by
' position: uptime, MAC, one skipped, manufacturer, device class, device number, serial number,
' hardware compatibility, hardware revision, production date, each followed by a comma), POST
' /netx/firmware (the zip body is written as the received file; ": 0" in the answer means OK) and
' GET /netx/reset.
Imports System.IO
Imports System.Net
Imports System.Text

Module NetxHttp

    Public Sub Start(port As Integer)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Program.Run(Sub()
                        Do
                            Dim context As HttpListenerContext = listener.GetContext()
                            Program.Run(Sub() Answer(context))
                        Loop
                    End Sub)
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim text As String
        Select Case context.Request.HttpMethod & " " & context.Request.Url.AbsolutePath
            Case "GET /netx/diag"
                Dim vendor, product, serial, revision As Long
                SyncLock Program.Memory
                    vendor = Program.Memory(641) + 65536L * Program.Memory(642)
                    product = Program.Memory(643) + 65536L * Program.Memory(644)
                    revision = Program.Memory(645) + 65536L * Program.Memory(646)
                    serial = Program.Memory(647) + 65536L * Program.Memory(648)
                End SyncLock
                text = "{""diag"": {""uptime"": " & CLng((DateTime.Now - Program.StartTime).TotalSeconds) &
                       ", ""mac"": ""02-00-00-00-00-01"", ""ip"": ""127.0.0.1"", ""manufacturer"": " & vendor &
                       ", ""device_class"": 0, ""device_number"": " & product & ", ""serial_number"": " & serial &
                       ", ""hw_compatibility"": 0, ""hw_revision"": " & revision &
                       ", ""production_date"": """ & Program.StartTime.ToString("yyyy-MM-dd") & """, ""error"": 0}}"
            Case "POST /netx/firmware"
                Dim body As New MemoryStream
                context.Request.InputStream.CopyTo(body)
                Program.SaveReceived(body.ToArray())
                text = "{""error"": 0}"
            Case "GET /netx/reset"
                SyncLock Program.Memory
                    Program.StartApplication()
                End SyncLock
                text = "{""error"": 0}"
            Case Else
                context.Response.StatusCode = 404
                text = "{""error"": 1}"
        End Select
        Dim data As Byte() = Encoding.ASCII.GetBytes(text)
        context.Response.ContentType = "application/json"
        context.Response.ContentLength64 = data.Length
        context.Response.OutputStream.Write(data, 0, data.Length)
        context.Response.Close()
    End Sub

End Module
