' Stands in for the web QR-menu server that WebSync.SendToWeb posts dishes to.
' Usage: QrMenu.exe PORT KEY RECORD_FILE. Listens on http://127.0.0.1:PORT/, takes the POST form
' (hotel_name, dish, price, category, description, store_id) with the X-API-KEY header, appends each
' accepted dish to RECORD_FILE as one JSON line and answers with what it recorded.
Module Program

    Private ReadOnly Fields As String() = {"hotel_name", "dish", "price", "category", "description", "store_id"}

    Sub Main(args As String())
        Dim key As String = args(1)
        Dim recordFile As String = args(2)
        Dim json As New JavaScriptSerializer()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("ready")
        Console.Out.Flush()

        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Dim body As String
            Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                body = reader.ReadToEnd()
            End Using
            Dim form = HttpUtility.ParseQueryString(body, Encoding.UTF8)

            Dim reply As New Dictionary(Of String, Object)
            If context.Request.Headers("X-API-KEY") <> key Then
                reply("status") = "error"
                reply("message") = "invalid API key"
            ElseIf String.IsNullOrEmpty(form("dish")) Then
                reply("status") = "error"
                reply("message") = "dish is required"
            Else
                Dim dish As New Dictionary(Of String, Object)
                For Each name As String In Fields
                    dish(name) = If(form(name), "")
                Next
                File.AppendAllText(recordFile, json.Serialize(dish) & vbLf)
                reply("status") = "ok"
                reply("recorded") = dish
            End If

            Dim bytes As Byte() = Encoding.UTF8.GetBytes(json.Serialize(reply))
            context.Response.ContentType = "application/json; charset=utf-8"
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
    End Sub
End Module
