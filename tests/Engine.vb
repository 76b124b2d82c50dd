''' <summary>
''' Takes the place of a WebBrowser's engine, which Mono has none of here, and records each
''' address that the browser sends it to.
''' </summary>
Friend Class Engine
    Inherits Runtime.Remoting.Proxies.RealProxy

    ''' <summary>
    ''' The same list that Record returns, so each Go is seen by the test as it happens.
    ''' </summary>
    Private ReadOnly visited As List(Of String)
    Private navigation As Object

    Private Sub New(ByVal type As Type, ByVal visited As List(Of String))
        MyBase.New(type)
        Me.visited = visited
    End Sub

    Shared Function Record(ByVal browser As WebBrowser) As List(Of String)
        Dim visited As New List(Of String)
        Dim host = GetType(WebBrowserBase).GetField("webHost", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim engine As New Engine(host.FieldType, visited)
        ' The Navigation property returns a second proxy for INavigation, so calls made through it
        ' also land in Invoke.
        engine.navigation = New Engine(host.FieldType.Assembly.GetType("Mono.WebBrowser.DOM.INavigation"), visited).GetTransparentProxy()
        ' Replaces the private webHost field, so the browser's calls reach Invoke instead of an
        ' engine.
        host.SetValue(browser, engine.GetTransparentProxy())
        Return visited
    End Function

    Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
        Dim invocation = CType(message, IMethodCallMessage)
        Dim method = CType(invocation.MethodBase, Reflection.MethodInfo)
        Dim result As Object = Nothing
        ' Go's first argument is the address.
        If method.Name = "Go" Then visited.Add(CStr(invocation.InArgs(0)))
        If method.Name = "get_Navigation" Then
            result = navigation
        ElseIf method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
            result = Activator.CreateInstance(method.ReturnType)
        End If
        Return New ReturnMessage(result, Nothing, 0, invocation.LogicalCallContext, invocation)
    End Function
End Class
