' Stand-in for the back end's SOAP 1.1 endpoint (BrivoMex.asmx, document/literal, wrapped), not the
' real service: the method is the first element of the Body, its parameters are read by name, and the
' answer is <Method>Response/<Method>Result in the namespace of the request. A DataSet goes out as an
' ASMX service writes it (inline schema + diffgram); an error becomes a SOAP fault.
Imports System.Net
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Reads each posted envelope, takes the Body's first element as the method and its child elements
''' as string parameters, runs it through Metodos.Executa, then answers with the wrapped result or a
''' fault through Responde, which buffers the whole envelope first.
''' </summary>
Module Soap

    Private Const NsEnvelope As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>Base address of the request (http://host:port), used for the URLs the methods hand out.</summary>
    Public EnderecoBase As String

    Public Sub Atende(ByVal Contexto As HttpListenerContext)
        EnderecoBase = "http://" & Contexto.Request.Url.Authority
        Dim Metodo As String = ""
        Dim Ns As String = ""
        Dim Resultado As Object
        Try
            Dim Doc As New XmlDocument
            Doc.Load(Contexto.Request.InputStream)
            Dim Corpo As XmlElement = Doc.GetElementsByTagName("Body", NsEnvelope)(0)
            ' The method comes only from the Body and the SOAPAction header is ignored, unlike
            ' ASMX, which routes by that header by default.
            Dim Chamada As XmlElement = Corpo.ChildNodes.OfType(Of XmlElement).First
            Metodo = Chamada.LocalName
            Ns = Chamada.NamespaceURI
            Console.WriteLine("  " & Metodo)
            Dim Parametros As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each Elemento As XmlElement In Chamada.ChildNodes.OfType(Of XmlElement)
                Parametros(Elemento.LocalName) = Elemento.InnerText
            Next
            Resultado = Metodos.Executa(Metodo, Parametros)
        Catch ex As Exception
            Console.WriteLine("  falha em " & Metodo & ": " & ex.Message)
            Responde(Contexto, 500, Sub(w)
                                        w.WriteStartElement("soap", "Fault", NsEnvelope)
                                        w.WriteElementString("faultcode", "soap:Server")
                                        w.WriteElementString("faultstring", "Server was unable to process request. ---> " & ex.Message)
                                        w.WriteElementString("detail", "")
                                        w.WriteEndElement()
                                    End Sub)
            Return
        End Try

        Responde(Contexto, 200, Sub(w)
                                    w.WriteStartElement(Metodo & "Response", Ns)
                                    EscreveResultado(w, Metodo & "Result", Ns, Resultado)
                                    w.WriteEndElement()
                                End Sub)
    End Sub

    Private Sub EscreveResultado(ByVal w As XmlWriter, ByVal Nome As String, ByVal Ns As String, ByVal Resultado As Object)
        If Resultado Is Nothing Then Return
        If TypeOf Resultado Is DataSet Then
            Dim Serializador As New XmlSerializer(GetType(DataSet), New XmlRootAttribute(Nome) With {.Namespace = Ns})
            Serializador.Serialize(w, Resultado)
        ElseIf TypeOf Resultado Is String() Then
            w.WriteStartElement(Nome, Ns)
            For Each Item As String In CType(Resultado, String())
                w.WriteElementString("string", Ns, Item)
            Next
            w.WriteEndElement()
        ElseIf TypeOf Resultado Is Boolean Then
            w.WriteElementString(Nome, Ns, XmlConvert.ToString(CBool(Resultado)))
        Else
            w.WriteElementString(Nome, Ns, CStr(Resultado))
        End If
    End Sub

    Private Sub Responde(ByVal Contexto As HttpListenerContext, ByVal Situacao As Integer, ByVal Conteudo As Action(Of XmlWriter))
        Dim Memoria As New MemoryStream
        Using w As XmlWriter = XmlWriter.Create(Memoria, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartDocument()
            w.WriteStartElement("soap", "Envelope", NsEnvelope)
            w.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
            w.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            w.WriteStartElement("soap", "Body", NsEnvelope)
            Conteudo(w)
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndDocument()
        End Using
        Dim Bytes() As Byte = Memoria.ToArray
        Contexto.Response.StatusCode = Situacao
        Contexto.Response.ContentType = "text/xml; charset=utf-8"
        Contexto.Response.ContentLength64 = Bytes.Length
        Contexto.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        Contexto.Response.Close()
    End Sub

End Module
