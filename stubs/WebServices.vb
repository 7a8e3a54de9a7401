' Stand-in for the vendor's web service (VersionCheck and CheckKey), serving SOAP 1.1
' document/literal on 127.0.0.1. VersionCheck answers from the data file, read at every call;
' CheckKey, the licence server, always refuses.
' Usage: mono WebServices.exe PORT DATAFILE
Imports System.IO
Imports System.Net
Imports System.Xml.Linq
Imports <xmlns="http://www.galriro.com/webservices">
Imports <xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">

Module WebServices

    Sub Main(ByVal args() As String)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim request As XElement = XDocument.Load(context.Request.InputStream).Root.<soap:Body>.Elements().First()
            Dim answer As XElement = Reply(request, args(1))
            context.Response.StatusCode = If(answer.Name = GetXmlNamespace(soap) + "Fault", 500, 200)
            context.Response.ContentType = "text/xml; charset=utf-8"
            Dim envelope = <soap:Envelope><soap:Body><%= answer %></soap:Body></soap:Envelope>
            envelope.Save(context.Response.OutputStream)
            context.Response.Close()
        Loop
    End Sub

    ' The answer to one call: its response element, or a SOAP fault.
    Function Reply(ByVal request As XElement, ByVal dataFile As String) As XElement
        Select Case request.Name.LocalName
            Case "VersionCheck"
                ' Each line of the data file: product id|version|product page|download|ClickOnce|update info
                For Each line As String In File.ReadAllLines(dataFile)
                    Dim f() As String = line.Split("|"c)
                    If f.Length = 6 AndAlso f(0) = request.<ProductID>.Value Then
                        Return <VersionCheckResponse>
                                   <VersionCheckResult>
                                       <VersionString><%= f(1) %></VersionString>
                                       <ProductPageURL><%= f(2) %></ProductPageURL>
                                       <DownloadURL><%= f(3) %></DownloadURL>
                                       <ClickOnceURL><%= f(4) %></ClickOnceURL>
                                       <UpdateInfo><%= f(5) %></UpdateInfo>
                                   </VersionCheckResult>
                               </VersionCheckResponse>
                    End If
                Next
                Return Fault("Unknown product: " & request.<ProductID>.Value)
            Case "CheckKey"
                ' Always refused: an expiry date in the past, in Date.ToBinary form.
                Return <CheckKeyResponse><CheckKeyResult><%= Date.Now.AddDays(-1).ToBinary() %></CheckKeyResult></CheckKeyResponse>
            Case Else
                Return Fault("Unknown operation: " & request.Name.LocalName)
        End Select
    End Function

    Function Fault(ByVal message As String) As XElement
        Return <soap:Fault xmlns=""><faultcode>soap:Client</faultcode><faultstring><%= message %></faultstring></soap:Fault>
    End Function

End Module
