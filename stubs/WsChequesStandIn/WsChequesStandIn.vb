' A stand-in for the WsCheques SOAP service, not the service itself. The real service, its
' database and its sign-in service can't be had here, so this program lets every operation of the
' WsCheques proxy run on this machine. It learns the operations from the proxy (each method with
' SoapDocumentMethodAttribute), reads each request with XmlSerializer and answers from what the
' request carries: no per-operation code, no database, no canned answer.
' The values sent are the simple parameters, the simple properties of a data-class parameter and
' the element count of an array parameter; the ticket aside. The reply is, by the return type:
' DataSet, one table "Table" with one row holding each value sent in a column of its name, and
' UsrID from the ticket; a data class (or an array of one), its properties set from the values of
' the same name and type; String, the name=value pairs joined by "&" (Byte(), their UTF-8 bytes);
' Boolean, whether every parameter came with a value; Integer or Long, the sum of the whole
' numbers sent. ByRef numbers come back plus one, a ticket with FechaHoraUltimoAcceso and a
' Respuesta with DescripcionRespuesta set. An unknown SOAPAction or a missing ticket gets a fault.

Public Module Program

    Public Sub Main(ByVal args() As String)
        Dim prefix As String = If(args.Length > 0, args(0), "http://127.0.0.1:8095/")
        Dim service As New StandInService()
        service.Start(prefix)
        Console.WriteLine("WsCheques stand-in answering at " & prefix & "WsCheques.asmx")
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module

Public Class StandInService

    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private ReadOnly operations As New Dictionary(Of String, MethodInfo)
    Private ReadOnly serializers As New Dictionary(Of MethodInfo, XmlSerializer())
    Private listener As HttpListener
    Private stopped As Boolean

    Public Sub New()
        For Each method As MethodInfo In GetType(WsCheques).GetMethods()
            Dim soap = method.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
            If soap IsNot Nothing Then operations(soap.Action) = method
        Next
    End Sub

    Public Sub Start(ByVal prefix As String)
        listener = New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Dim loopThread As New Thread(AddressOf Listen) With {.IsBackground = True}
        loopThread.Start()
    End Sub

    Public Sub [Stop]()
        stopped = True
        listener.Close()
    End Sub

    Private Sub Listen()
        Try
            Do
                Dim context As HttpListenerContext = listener.GetContext()
                ThreadPool.QueueUserWorkItem(Sub(state) Answer(context))
            Loop
        Catch ex As Exception When stopped
        End Try
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        ' Anything but a POST to a path ending in /WsCheques.asmx gets a bare 404 here, so a GET
        ' such as WsCheques.asmx?WSDL finds nothing, whereas an ASMX service by default answers it
        ' with its service description.
        If context.Request.HttpMethod <> "POST" OrElse Not context.Request.Url.AbsolutePath.EndsWith("/WsCheques.asmx", StringComparison.OrdinalIgnoreCase) Then
            context.Response.StatusCode = 404
            context.Response.Close()
            Return
        End If
        Try
            Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
            Dim method As MethodInfo = Nothing
            If Not operations.TryGetValue(action, method) Then Throw New InvalidOperationException("Unknown SOAPAction '" & action & "'.")
            Dim pair() As XmlSerializer = SerializersOf(method)
            Dim values() As Object
            Using reader As XmlReader = XmlReader.Create(context.Request.InputStream)
                reader.ReadToFollowing("Body", SoapNamespace)
                reader.Read()
                reader.MoveToContent()
                values = CType(pair(0).Deserialize(reader), Object())
            End Using
            Dim reply() As Object = Compute(method, values)
            Send(context.Response, 200, Sub(writer) pair(1).Serialize(writer, reply))
        Catch ex As Exception
            Send(context.Response, 500, Sub(writer)
                                            writer.WriteStartElement("soap", "Fault", SoapNamespace)
                                            writer.WriteElementString("faultcode", "soap:Client")
                                            writer.WriteElementString("faultstring", ex.Message)
                                            writer.WriteElementString("detail", "")
                                            writer.WriteEndElement()
                                        End Sub)
        End Try
    End Sub

    ' The reply: the return value first, then each ByRef parameter as it comes back.
    Private Function Compute(ByVal method As MethodInfo, ByVal values() As Object) As Object()
        Dim parameters() As ParameterInfo = method.GetParameters()
        Dim sent As New List(Of Tuple(Of String, Type, Object))
        Dim ticket As IDTicket = Nothing
        Dim complete As Boolean = True
        For i As Integer = 0 To parameters.Length - 1
            Dim type As Type = DeclaredType(parameters(i))
            Dim value As Object = values(i)
            If value Is Nothing OrElse "".Equals(value) OrElse IsZero(value) OrElse (TypeOf value Is Array AndAlso CType(value, Array).Length = 0) Then complete = False
            If type Is GetType(IDTicket) Then
                If value Is Nothing Then Throw New ArgumentException("The ticket is missing.")
                ticket = CType(value, IDTicket)
            ElseIf type.IsArray Then
                sent.Add(Tuple.Create(parameters(i).Name, GetType(Integer), CObj(If(value Is Nothing, 0, CType(value, Array).Length))))
            ElseIf IsSimple(type) Then
                sent.Add(Tuple.Create(parameters(i).Name, type, value))
            ElseIf value IsNot Nothing AndAlso type.Assembly Is GetType(WsCheques).Assembly Then
                For Each prop As PropertyInfo In type.GetProperties()
                    If IsSimple(prop.PropertyType) Then sent.Add(Tuple.Create(prop.Name, prop.PropertyType, prop.GetValue(value)))
                Next
            End If
        Next
        Dim reply As New List(Of Object)
        Dim returned As Type = method.ReturnType
        If returned Is GetType(DataSet) Then
            reply.Add(Table(sent, ticket))
        ElseIf returned Is GetType(String) Then
            reply.Add(Pairs(sent))
        ElseIf returned Is GetType(Byte()) Then
            reply.Add(Encoding.UTF8.GetBytes(Pairs(sent)))
        ElseIf returned Is GetType(Boolean) Then
            reply.Add(complete)
        ElseIf returned Is GetType(Integer) OrElse returned Is GetType(Long) Then
            Dim sum As Long = 0
            For Each item In sent
                If IsWhole(item.Item3) Then sum += Convert.ToInt64(item.Item3)
            Next
            reply.Add(Convert.ChangeType(sum, returned))
        ElseIf returned.IsArray Then
            Dim items As Array = Array.CreateInstance(returned.GetElementType(), 1)
            items.SetValue(Filled(returned.GetElementType(), sent), 0)
            reply.Add(items)
        ElseIf returned IsNot GetType(Void) Then
            reply.Add(Filled(returned, sent))
        End If
        For i As Integer = 0 To parameters.Length - 1
            If parameters(i).ParameterType.IsByRef Then reply.Add(ComeBack(values(i), DeclaredType(parameters(i)), method.Name))
        Next
        Return reply.ToArray()
    End Function

    ' A ByRef value as it comes back: a number plus one, a data class stamped, anything else as sent.
    Private Shared Function ComeBack(ByVal value As Object, ByVal type As Type, ByVal operation As String) As Object
        If IsSimple(type) Then
            If IsNumber(value) Then Return Convert.ChangeType(Convert.ToDecimal(value) + 1, type)
            Return value
        End If
        If value Is Nothing Then value = Activator.CreateInstance(type)
        Dim stamp As PropertyInfo = type.GetProperty("FechaHoraUltimoAcceso")
        If stamp IsNot Nothing Then stamp.SetValue(value, Date.Now)
        Dim description As PropertyInfo = type.GetProperty("DescripcionRespuesta")
        If description IsNot Nothing Then description.SetValue(value, operation)
        Return value
    End Function

    Private Shared Function Table(ByVal sent As List(Of Tuple(Of String, Type, Object)), ByVal ticket As IDTicket) As DataSet
        Dim rows As New DataTable("Table")
        Dim cells As New List(Of Object)
        For Each item In sent
            If rows.Columns.Contains(item.Item1) Then Continue For
            rows.Columns.Add(item.Item1, If(Nullable.GetUnderlyingType(item.Item2), item.Item2))
            cells.Add(If(item.Item3, DBNull.Value))
        Next
        If ticket IsNot Nothing AndAlso Not rows.Columns.Contains("UsrID") Then
            rows.Columns.Add("UsrID", GetType(String))
            cells.Add(If(ticket.UsrID, CObj(DBNull.Value)))
        End If
        rows.Rows.Add(cells.ToArray())
        Dim data As New DataSet()
        data.Tables.Add(rows)
        Return data
    End Function

    Private Shared Function Pairs(ByVal sent As List(Of Tuple(Of String, Type, Object))) As String
        Return String.Join("&", sent.Select(Function(item) item.Item1 & "=" & Convert.ToString(item.Item3, CultureInfo.InvariantCulture)))
    End Function

    Private Shared Function Filled(ByVal type As Type, ByVal sent As List(Of Tuple(Of String, Type, Object))) As Object
        Dim target As Object = Activator.CreateInstance(type)
        For Each prop As PropertyInfo In type.GetProperties()
            Dim match = sent.FirstOrDefault(Function(item) String.Equals(item.Item1, prop.Name, StringComparison.OrdinalIgnoreCase) AndAlso item.Item2 Is prop.PropertyType)
            If match IsNot Nothing AndAlso prop.CanWrite Then prop.SetValue(target, match.Item3)
        Next
        Return target
    End Function

    Private Shared Function DeclaredType(ByVal parameter As ParameterInfo) As Type
        Return If(parameter.ParameterType.IsByRef, parameter.ParameterType.GetElementType(), parameter.ParameterType)
    End Function

    Private Shared Function IsSimple(ByVal type As Type) As Boolean
        type = If(Nullable.GetUnderlyingType(type), type)
        Return type.IsPrimitive OrElse type Is GetType(String) OrElse type Is GetType(Date) OrElse type Is GetType(Decimal)
    End Function

    Private Shared Function IsWhole(ByVal value As Object) As Boolean
        Return TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Short OrElse TypeOf value Is Byte
    End Function

    Private Shared Function IsNumber(ByVal value As Object) As Boolean
        Return IsWhole(value) OrElse TypeOf value Is Double OrElse TypeOf value Is Decimal
    End Function

    Private Shared Function IsZero(ByVal value As Object) As Boolean
        Return IsNumber(value) AndAlso Convert.ToDecimal(value) = 0
    End Function

    ' One serializer for the request element and one for the response element, built as the proxy
    ' describes the operation.
    Private Function SerializersOf(ByVal method As MethodInfo) As XmlSerializer()
        SyncLock serializers
            If Not serializers.ContainsKey(method) Then
                Dim soap = method.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
                Dim request As New List(Of XmlReflectionMember)
                Dim response As New List(Of XmlReflectionMember)
                If method.ReturnType IsNot GetType(Void) Then
                    response.Add(New XmlReflectionMember With {.MemberName = method.Name & "Result", .MemberType = method.ReturnType, .XmlAttributes = New XmlAttributes(method.ReturnTypeCustomAttributes)})
                End If
                For Each parameter As ParameterInfo In method.GetParameters()
                    Dim member As New XmlReflectionMember With {.MemberName = parameter.Name, .MemberType = DeclaredType(parameter), .XmlAttributes = New XmlAttributes(parameter)}
                    request.Add(member)
                    If parameter.ParameterType.IsByRef Then response.Add(member)
                Next
                Dim importer As New XmlReflectionImporter(soap.RequestNamespace)
                importer.IncludeTypes(GetType(WsCheques))
                Dim requestName As String = If(String.IsNullOrEmpty(soap.RequestElementName), method.Name, soap.RequestElementName)
                Dim responseName As String = If(String.IsNullOrEmpty(soap.ResponseElementName), method.Name & "Response", soap.ResponseElementName)
                serializers(method) = {
                    XmlSerializer.FromMappings({importer.ImportMembersMapping(requestName, soap.RequestNamespace, request.ToArray(), True)})(0),
                    XmlSerializer.FromMappings({importer.ImportMembersMapping(responseName, soap.ResponseNamespace, response.ToArray(), True)})(0)}
            End If
            Return serializers(method)
        End SyncLock
    End Function

    Private Shared Sub Send(ByVal response As HttpListenerResponse, ByVal status As Integer, ByVal body As Action(Of XmlWriter))
        Using buffer As New MemoryStream()
            Using writer As XmlWriter = XmlWriter.Create(buffer, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
                writer.WriteStartElement("soap", "Envelope", SoapNamespace)
                writer.WriteAttributeString("xmlns", "xsi", Nothing, XmlSchema.InstanceNamespace)
                writer.WriteAttributeString("xmlns", "xsd", Nothing, XmlSchema.Namespace)
                writer.WriteStartElement("soap", "Body", SoapNamespace)
                body(writer)
                writer.WriteEndElement()
                writer.WriteEndElement()
            End Using
            response.StatusCode = status
            response.ContentType = "text/xml; charset=utf-8"
            response.ContentLength64 = buffer.Length
            response.OutputStream.Write(buffer.ToArray(), 0, CInt(buffer.Length))
        End Using
        response.Close()
    End Sub

End Class
