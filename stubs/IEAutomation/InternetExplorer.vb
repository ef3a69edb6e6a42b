' Stand-in for Internet Explorer automation (the COM interop types SHDocVw.InternetExplorer and mshtml documents),
' a host with no Mono implementation. It is a browser without a window and without network:
' - New InternetExplorerClass fails as on a machine without the browser while InternetExplorerClass.Installed is False.
' - Navigate2 loads the page a moment later on another thread, as a browser does, then raises DocumentComplete.
'   An http(s)/file address gives a page whose form fields are there when asked for by id (each is an input box);
'   any other address raises NavigateError and gives an error page without fields.
' - Every value put into a field is kept in HTMLDocumentClass.Filled ("address#id=value") so a test can check it.
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace SHDocVw

    Public Interface InternetExplorer
        Event DocumentComplete(ByVal pDisp As Object, ByRef URL As Object)
        Event NavigateError(ByVal pDisp As Object, ByRef URL As Object, ByRef Frame As Object, ByRef StatusCode As Object, ByRef Cancel As Boolean)
        Property Visible As Boolean
        ReadOnly Property Document As Object
        ReadOnly Property LocationURL As String
        Sub Navigate2(ByRef URL As Object, Optional ByRef Flags As Object = Nothing, Optional ByRef TargetFrameName As Object = Nothing, Optional ByRef PostData As Object = Nothing, Optional ByRef Headers As Object = Nothing)
    End Interface

    Public Class InternetExplorerClass
        Implements InternetExplorer

        ''' <summary>False: the browser is not there, creating it fails (class not registered).</summary>
        Public Shared Installed As Boolean = True

        Public Event DocumentComplete(ByVal pDisp As Object, ByRef URL As Object) Implements InternetExplorer.DocumentComplete
        Public Event NavigateError(ByVal pDisp As Object, ByRef URL As Object, ByRef Frame As Object, ByRef StatusCode As Object, ByRef Cancel As Boolean) Implements InternetExplorer.NavigateError

        Private m_Document As Object
        Private m_LocationURL As String = ""

        Public Sub New()
            If Not Installed Then Throw New COMException("Class not registered", &H80040154)
        End Sub

        Public Property Visible As Boolean Implements InternetExplorer.Visible

        Public ReadOnly Property Document As Object Implements InternetExplorer.Document
            Get
                Return m_Document
            End Get
        End Property

        Public ReadOnly Property LocationURL As String Implements InternetExplorer.LocationURL
            Get
                Return m_LocationURL
            End Get
        End Property

        Public Sub Navigate2(ByRef URL As Object, Optional ByRef Flags As Object = Nothing, Optional ByRef TargetFrameName As Object = Nothing, Optional ByRef PostData As Object = Nothing, Optional ByRef Headers As Object = Nothing) Implements InternetExplorer.Navigate2
            Dim Address As String = If(URL Is Nothing, "", URL.ToString())
            ThreadPool.QueueUserWorkItem(Sub(state) Load(Address))
        End Sub

        Private Sub Load(ByVal Address As String)
            Thread.Sleep(100)
            Dim u As Uri = Nothing
            Dim Found = Uri.TryCreate(Address, UriKind.Absolute, u) AndAlso (u.Scheme = Uri.UriSchemeHttp OrElse u.Scheme = Uri.UriSchemeHttps OrElse u.Scheme = Uri.UriSchemeFile)
            Dim url As Object = Address
            If Not Found Then
                Dim Cancel As Boolean
                RaiseEvent NavigateError(Me, url, Nothing, &H800C0005, Cancel)
                If Cancel Then Exit Sub
            End If
            m_LocationURL = Address
            m_Document = New mshtml.HTMLDocumentClass(Address, Found)
            RaiseEvent DocumentComplete(Me, url)
        End Sub
    End Class
End Namespace

Namespace mshtml

    Public Interface IHTMLElement
        Property id As String
        ReadOnly Property tagName As String
        Property innerText As String
    End Interface

    Public Interface IHTMLInputElement
        Property name As String
        Property value As String
    End Interface

    Public Interface IHTMLDocument2
        ReadOnly Property url As String
        ReadOnly Property title As String
    End Interface

    Public Interface IHTMLDocument3
        Function getElementById(ByVal v As String) As IHTMLElement
    End Interface

    Public Interface HTMLDocument
        Inherits IHTMLDocument2, IHTMLDocument3
    End Interface

    Public Class HTMLDocumentClass
        Implements HTMLDocument

        ''' <summary>Every value put into a field of any page, as "address#id=value", oldest first.</summary>
        Public Shared ReadOnly Filled As New List(Of String)

        Private ReadOnly m_Url As String
        Private ReadOnly m_HasFields As Boolean
        Private ReadOnly m_Elements As New Dictionary(Of String, HTMLInputElementClass)

        Friend Sub New(ByVal Url As String, ByVal HasFields As Boolean)
            m_Url = Url
            m_HasFields = HasFields
        End Sub

        Public ReadOnly Property url As String Implements IHTMLDocument2.url
            Get
                Return m_Url
            End Get
        End Property

        Public ReadOnly Property title As String Implements IHTMLDocument2.title
            Get
                Return If(m_HasFields, m_Url, "Navigation canceled")
            End Get
        End Property

        ''' <summary>The field with this id (made on first asking); Nothing on an error page.</summary>
        Public Function getElementById(ByVal v As String) As IHTMLElement Implements IHTMLDocument3.getElementById
            If Not m_HasFields OrElse String.IsNullOrEmpty(v) Then Return Nothing
            SyncLock m_Elements
                If Not m_Elements.ContainsKey(v) Then m_Elements(v) = New HTMLInputElementClass(Me, v)
                Return m_Elements(v)
            End SyncLock
        End Function

        Friend Sub Record(ByVal id As String, ByVal value As String)
            SyncLock Filled
                Filled.Add(m_Url & "#" & id & "=" & value)
            End SyncLock
        End Sub
    End Class

    ''' <summary>An input box; its text is its value.</summary>
    Public Class HTMLInputElementClass
        Implements IHTMLElement, IHTMLInputElement

        Private ReadOnly m_Document As HTMLDocumentClass
        Private m_Value As String = ""

        Friend Sub New(ByVal Document As HTMLDocumentClass, ByVal id As String)
            m_Document = Document
            Me.id = id
            Me.name = id
        End Sub

        Public Property id As String Implements IHTMLElement.id
        Public Property name As String Implements IHTMLInputElement.name

        Public ReadOnly Property tagName As String Implements IHTMLElement.tagName
            Get
                Return "INPUT"
            End Get
        End Property

        Public Property value As String Implements IHTMLInputElement.value
            Get
                Return m_Value
            End Get
            Set(ByVal v As String)
                m_Value = If(v, "")
                m_Document.Record(id, m_Value)
            End Set
        End Property

        Public Property innerText As String Implements IHTMLElement.innerText
            Get
                Return value
            End Get
            Set(ByVal v As String)
                value = v
            End Set
        End Property
    End Class
End Namespace
