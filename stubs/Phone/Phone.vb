' Stand-in for the desk phone, a device that can't be had here. It listens on the address that
' src/app.config names, prints each SimulateKey request's key on a line of its own and answers
' the SOAP response with result 0, as the phone does for a key it took.
Module Phone

    Const Address As String = "http://127.0.0.1:8600/SOAP/"

    Sub Main()
        Dim Listener As New HttpListener
        Listener.Prefixes.Add(Address)
        Listener.Start()
        Console.WriteLine("Phone stand-in listening on " & Address)
        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Dim Request As New XmlDocument
            Request.Load(Context.Request.InputStream)
            Dim Key As XmlNode = Request.SelectSingleNode("//*[local-name()='SimulateKey']/*")
            Console.WriteLine("SimulateKey " & Key.InnerText)
            Dim Answer() As Byte = Text.Encoding.UTF8.GetBytes(
                "<?xml version=""1.0"" encoding=""utf-8""?>" &
                "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" &
                "<soap:Body soap:encodingStyle=""http://schemas.xmlsoap.org/soap/encoding/"">" &
                "<tns:SimulateKeyResponse xmlns:tns=""http://innovaphone.com/phone"">" &
                "<SimulateKeyResult xsi:type=""xsd:int"">0</SimulateKeyResult>" &
                "</tns:SimulateKeyResponse></soap:Body></soap:Envelope>")
            Context.Response.ContentType = "text/xml; charset=utf-8"
            Context.Response.OutputStream.Write(Answer, 0, Answer.Length)
            Context.Response.Close()
        Loop
    End Sub
End Module
