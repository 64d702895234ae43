' Stand-in for the COM SOAP client (MSSOAPLib.SoapClient), which these machines cannot have.
' It is not the maker's library: only the two members that zhineng.vb calls. mssoapinit reads the
' WSDL at the URL and takes the service address, namespace and the argument's name from it; zntj
' posts a SOAP 1.1 request for that operation and returns the text of its result.
Imports System.Net
Imports System.Xml

Namespace MSSOAPLib
    Public Class SoapClient
        Private address As String, ns As String, argName As String

        Public Sub mssoapinit(ByVal wsdlUrl As String, ByVal serviceName As String, ByVal port As String, ByVal wsmlFile As String)
            Dim wsdl As New XmlDocument
            wsdl.LoadXml(New WebClient().DownloadString(wsdlUrl))
            ns = wsdl.DocumentElement.GetAttribute("targetNamespace")
            For Each el As XmlElement In wsdl.GetElementsByTagName("*")
                If el.LocalName = "address" AndAlso el.HasAttribute("location") AndAlso address Is Nothing Then address = el.GetAttribute("location")
                If el.LocalName = "element" AndAlso el.GetAttribute("name") = "zntj" Then
                    For Each arg As XmlElement In el.GetElementsByTagName("*")
                        If arg.LocalName = "element" Then argName = arg.GetAttribute("name") : Exit For
                    Next
                End If
            Next
        End Sub

        Public Function zntj(ByVal arg As String) As String
            Dim body As String = "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body><zntj xmlns=""" & ns & """><" & argName & ">" & System.Security.SecurityElement.Escape(arg) & "</" & argName & "></zntj></soap:Body></soap:Envelope>"
            Dim client As New WebClient
            client.Headers("Content-Type") = "text/xml; charset=utf-8"
            client.Headers("SOAPAction") = """" & ns.TrimEnd("/"c) & "/zntj"""
            client.Encoding = Text.Encoding.UTF8
            Dim answer As New XmlDocument
            answer.LoadXml(client.UploadString(address, body))
            Dim result As XmlNode = answer.GetElementsByTagName("zntjResult", ns).Item(0)
            If result Is Nothing Then Return ""
            Return result.InnerText
        End Function
    End Class
End Namespace
