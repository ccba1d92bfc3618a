' Stand-in for the browser engine that Mono's WebBrowser loads when MONO_BROWSER_ENGINE=webkit
' (the assembly "mono-webkit", class Mono.WebKit.WebBrowser), together with the translator page
' that the program opens in it: this machine has no engine for Mono's WebBrowser and reaches no
' web page. Opening any address loads the page; its element "source" takes the text to translate
' as its Value, and its element "result_box" then holds the translation as its InnerText: each
' Latin letter replaced by a Sinhala letter from a fixed table, every other character kept.
'
' Visual Basic cannot declare the engine's CreateNewWindow event, whose handler returns a value,
' so no class here implements the engine's interfaces: each part is a proxy of its interface that
' answers the members called on it, and leaves every other member empty.

''' <summary>Creating the engine gives the proxy of the engine's interface.</summary>
<Engine>
Public Class WebBrowser
    Inherits ContextBoundObject
End Class

Public Class EngineAttribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
        Return CType(New Engine().GetTransparentProxy(), MarshalByRefObject)
    End Function
End Class

''' <summary>A proxy of an interface whose members answer through Answer.</summary>
Public MustInherit Class Part
    Inherits RealProxy

    Protected Sub New(type As Type)
        MyBase.New(type)
    End Sub

    Public Overrides Function Invoke(msg As IMessage) As IMessage
        If TypeOf msg Is IConstructionCallMessage Then
            Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), GetTransparentProxy())
        End If
        Dim request = CType(msg, IMethodCallMessage)
        Dim result = Answer(request.MethodName, request.Args)
        Dim returns = CType(request.MethodBase, MethodInfo).ReturnType
        If result Is Nothing AndAlso returns.IsValueType AndAlso returns IsNot GetType(Void) Then result = Activator.CreateInstance(returns)
        Return New ReturnMessage(result, Nothing, 0, request.LogicalCallContext, request)
    End Function

    ''' <summary>What the member of this name gives when called; Nothing for the members that nothing calls.</summary>
    Protected MustOverride Function Answer(name As String, args As Object()) As Object
End Class

''' <summary>The engine: opening an address loads the translator page.</summary>
Public Class Engine
    Inherits Part

    Private ReadOnly page As New Page
    Private loadFinished As LoadFinishedEventHandler

    Public Sub New()
        MyBase.New(GetType(IWebBrowser))
    End Sub

    Protected Overrides Function Answer(name As String, args As Object()) As Object
        Select Case name
            Case "Load" : Return True
            Case "get_Navigation" : Return New Navigation(Me).GetTransparentProxy()
            Case "get_Document" : Return page.GetTransparentProxy()
            Case "add_LoadFinished" : loadFinished = CType([Delegate].Combine(loadFinished, args(0)), LoadFinishedEventHandler)
            Case "remove_LoadFinished" : loadFinished = CType([Delegate].Remove(loadFinished, args(0)), LoadFinishedEventHandler)
        End Select
        Return Nothing
    End Function

    ''' <summary>Loads the page at the address, and tells so.</summary>
    Public Sub Open(url As String)
        page.Address = url
        loadFinished?.Invoke(GetTransparentProxy(), New LoadFinishedEventArgs(url))
    End Sub

    ''' <summary>Loads the page again at the address it was opened at, if any.</summary>
    Public Sub Reload()
        If page.Address IsNot Nothing Then Open(page.Address)
    End Sub
End Class

Public Class Navigation
    Inherits Part

    Private ReadOnly engine As Engine

    Public Sub New(engine As Engine)
        MyBase.New(GetType(INavigation))
        Me.engine = engine
    End Sub

    Protected Overrides Function Answer(name As String, args As Object()) As Object
        If name = "Go" AndAlso args.Length = 1 AndAlso TypeOf args(0) Is String Then engine.Open(CStr(args(0)))
        If name = "Reload" Then engine.Reload()
        Return Nothing
    End Function
End Class

''' <summary>The translator page, with its two elements.</summary>
Public Class Page
    Inherits Part

    Private ReadOnly result As New Element(Nothing)
    Private ReadOnly source As New Element(result)

    ''' <summary>The address that the page was opened at.</summary>
    Public Address As String

    Public Sub New()
        MyBase.New(GetType(IDocument))
    End Sub

    Protected Overrides Function Answer(name As String, args As Object()) As Object
        Select Case name
            Case "get_Url" : Return Address
            Case "GetElementById"
                Select Case CStr(args(0))
                    Case "source" : Return source.GetTransparentProxy()
                    Case "result_box" : Return result.GetTransparentProxy()
                End Select
        End Select
        Return Nothing
    End Function
End Class

''' <summary>An element of the page; text set as the Value of the source element appears,
''' translated, as the InnerText of the result element.</summary>
Public Class Element
    Inherits Part

    Private Const Latin As String = "abcdefghijklmnopqrstuvwxyz"
    Private Const Sinhala As String = "අබචදඑෆගහඉජකලමනඔපකරසටඋවවකයස"
    Private ReadOnly output As Element
    Private text As String

    Public Sub New(output As Element)
        MyBase.New(GetType(IElement))
        Me.output = output
    End Sub

    Protected Overrides Function Answer(name As String, args As Object()) As Object
        Select Case name
            Case "get_InnerText" : Return text
            Case "set_InnerText" : text = CStr(args(0))
            Case "SetAttribute"
                If String.Equals(CStr(args(0)), "value", StringComparison.OrdinalIgnoreCase) AndAlso output IsNot Nothing Then
                    output.text = Translate(CStr(args(1)))
                End If
        End Select
        Return Nothing
    End Function

    ''' <summary>Each Latin letter replaced by the Sinhala letter in the same place of the table.</summary>
    Public Shared Function Translate(text As String) As String
        Return New String(text.Select(Function(c)
                                          Dim i = Latin.IndexOf(Char.ToLowerInvariant(c))
                                          Return If(i < 0, c, Sinhala(i))
                                      End Function).ToArray())
    End Function
End Class
