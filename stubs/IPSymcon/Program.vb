' Stand-in for the IP-Symcon home-automation server, which can't be had here: a small SOAP server
' on loopback that takes WriteVariableBoolean and WriteVariableString, keeps each value by variable
' id, prints one line a call and answers any other operation with a SOAP fault.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml

Module Program

    Const Envelope As String = "<?xml version=""1.0"" encoding=""utf-8""?><SOAP-ENV:Envelope xmlns:SOAP-ENV=""http://schemas.xmlsoap.org/soap/envelope/""><SOAP-ENV:Body>{0}</SOAP-ENV:Body></SOAP-ENV:Envelope>"

    ReadOnly Variables As New Dictionary(Of String, String)

    Sub Main(ByVal args() As String)
        Dim port As String = If(args.Length > 0, args(0), "3773")
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://localhost:" & port & "/soap/IIPSVariableManager/")
        listener.Start()
        Console.WriteLine("Listening on http://localhost:{0}/soap/IIPSVariableManager", port)
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Dim request As New XmlDocument()
            request.Load(context.Request.InputStream)
            Dim operation As XmlElement = CType(request.SelectSingleNode("/*[local-name()='Envelope']/*[local-name()='Body']/*"), XmlElement)
            Dim answer As String
            If operation IsNot Nothing AndAlso (operation.LocalName = "WriteVariableBoolean" OrElse operation.LocalName = "WriteVariableString") Then
                Dim id As String = operation.SelectSingleNode("*[local-name()='VariableID']").InnerText
                Dim value As String = operation.SelectSingleNode("*[local-name()='VarValue']").InnerText
                Variables(id) = value
                Console.WriteLine("{0} {1} = {2}", operation.LocalName, id, value)
                answer = String.Format("<NS1:{0}Response xmlns:NS1=""urn:UIPSTypes-IIPSVariableManager""/>", operation.LocalName)
            Else
                Dim name As String = If(operation Is Nothing, "(none)", operation.LocalName)
                Console.WriteLine("Fault: unknown operation {0}", name)
                context.Response.StatusCode = 500
                answer = "<SOAP-ENV:Fault><faultcode>SOAP-ENV:Client</faultcode><faultstring>Unknown operation " & name & "</faultstring></SOAP-ENV:Fault>"
            End If
            Dim body() As Byte = Encoding.UTF8.GetBytes(String.Format(Envelope, answer))
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        End While
    End Sub

End Module
