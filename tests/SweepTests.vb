' Every operation of WsCheques, found by its SoapDocumentMethodAttribute, called with a distinct
' value in each parameter: finds a wrong name string, argument order or result index in any of them.
Public Class SweepTests
    Inherits StandInTests

    Public Sub New(ByVal standIn As StandIn)
        MyBase.New(standIn)
    End Sub

    <Fact>
    Public Sub EveryOperationCompletesAndEchoesEachValueUnderItsParameterName()
        Dim failures As New List(Of String)
        ' Only methods carrying SoapDocumentMethodAttribute count as operations, so methods of the
        ' proxy without it are never invoked here.
        Dim operations = GetType(WsCheques).GetMethods().Where(Function(m) m.GetCustomAttribute(Of SoapDocumentMethodAttribute)() IsNot Nothing).ToList()
        For Each method As MethodInfo In operations
            Dim parameters() As ParameterInfo = method.GetParameters()
            Dim args(parameters.Length - 1) As Object
            For i As Integer = 0 To parameters.Length - 1
                ' A ByRef parameter reports a reference type, so its element type picks the value.
                ' Passing i + 1 makes each position differ: a second Integer parameter gets 102, a
                ' third String "valor3".
                args(i) = Distinct(If(parameters(i).ParameterType.IsByRef, parameters(i).ParameterType.GetElementType(), parameters(i).ParameterType), i + 1)
            Next
            ' Invoke writes ByRef results back into args, so this copy keeps what was sent for
            ' both checks below.
            Dim given() As Object = CType(args.Clone(), Object())
            Try
                Dim result As Object = method.Invoke(proxy, args)
                For i As Integer = 0 To parameters.Length - 1
                    ' The reply's first "Table" row must hold each simple sent value in the column
                    ' named after its parameter. Arrays and objects are skipped.
                    If TypeOf result Is DataSet AndAlso IsSimple(given(i)) AndAlso Not Equals(CType(result, DataSet).Tables("Table").Rows(0)(parameters(i).Name), given(i)) Then
                        failures.Add(method.Name & ": column " & parameters(i).Name)
                    End If
                    ' A ByRef Integer or Double must come back one higher, e.g. sent 101, returned
                    ' 102. CDec compares both kinds alike.
                    If parameters(i).ParameterType.IsByRef AndAlso (TypeOf given(i) Is Integer OrElse TypeOf given(i) Is Double) AndAlso CDec(args(i)) <> CDec(given(i)) + 1 Then
                        failures.Add(method.Name & ": ByRef " & parameters(i).Name)
                    End If
                Next
            Catch ex As TargetInvocationException
                ' Failures are collected instead of asserted, so one bad operation doesn't hide
                ' the rest.
                failures.Add(method.Name & ": " & ex.InnerException.Message)
            End Try
        Next
        Assert.Equal(257, operations.Count)
        Assert.Empty(failures)
    End Sub

    Private Shared Function IsSimple(ByVal value As Object) As Boolean
        Return TypeOf value Is String OrElse TypeOf value Is Date OrElse TypeOf value Is Decimal OrElse (value IsNot Nothing AndAlso value.GetType().IsPrimitive)
    End Function

    Private Shared Function Distinct(ByVal type As Type, ByVal n As Integer) As Object
        ' Integer? is unwrapped to Integer and gets 100 + n.
        type = If(Nullable.GetUnderlyingType(type), type)
        If type Is GetType(IDTicket) Then Return StandIn.Ticket()
        If type Is GetType(String) Then Return "valor" & n
        If type Is GetType(Date) Then Return New Date(2026, 3, n)
        If type Is GetType(Boolean) Then Return True
        If type Is GetType(Decimal) Then Return n + 0.25D
        If type.IsArray Then
            Dim items As Array = Array.CreateInstance(type.GetElementType(), 1)
            ' Object elements take n itself, because Distinct would return an empty Object.
            items.SetValue(If(type.GetElementType() Is GetType(Object), n, Distinct(type.GetElementType(), n)), 0)
            Return items
        End If
        If type.IsPrimitive Then Return Convert.ChangeType(100 + n, type)
        ' Other types get a default instance, which IsSimple keeps out of the column check.
        Return Activator.CreateInstance(type)
    End Function

End Class
