' Stands in for Mono's page engine (the webHost field of WebBrowserBase, a Mono.WebBrowser.IWebBrowser)
' and for its Navigation: keeps the address of each Navigation.Go and answers every other call with a default.
Public Class NavigationRecorder
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Public ReadOnly Addresses As New List(Of String)

    Public Sub New(view As WebBrowser)
        MyBase.New(WebHostField.FieldType)
        WebHostField.SetValue(view, GetTransparentProxy())
    End Sub

    Private Shared ReadOnly WebHostField As FieldInfo = GetType(WebBrowserBase).GetField("webHost", BindingFlags.Instance Or BindingFlags.NonPublic)

    Public Overrides Function Invoke(msg As IMessage) As IMessage
        Dim methodCall = CType(msg, IMethodCallMessage)
        Dim result As Object = Nothing
        Dim returnType = CType(methodCall.MethodBase, MethodInfo).ReturnType
        If methodCall.MethodName = "get_Navigation" Then
            result = GetTransparentProxy()
        ElseIf methodCall.MethodName = "Go" Then
            Addresses.Add(methodCall.Args(0))
        ElseIf returnType.IsValueType AndAlso returnType IsNot GetType(Void) Then
            result = Activator.CreateInstance(returnType)
        End If
        Return New ReturnMessage(result, Nothing, 0, methodCall.LogicalCallContext, methodCall)
    End Function

    Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return True
    End Function
End Class
