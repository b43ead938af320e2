Imports System.IO
Imports System.Xml

''' <summary>
''' Stand-in for the COM XML parser MSXML2.DOMDocument, which CreateObject finds here by its full
''' name. Only the members the RSS bar calls, handing on to System.Xml. Loading is always
''' synchronous, as the bar asks with async = False.
''' </summary>
Public Class DOMDocument
    Inherits XMLDOMNode

    Public Property async As Boolean = True
    Public Property resolveExternals As Boolean = True

    Public Sub New()
        MyBase.New(New XmlDocument())
    End Sub

    ''' <summary>
    ''' Fetches and parses the document at url. As in MSXML a failure raises no error: it returns
    ''' False and leaves the document empty.
    ''' </summary>
    Public Function Load(ByVal url As String) As Boolean
        Dim document As XmlDocument = DirectCast(Node, XmlDocument)
        Dim resolver As New XmlUrlResolver()
        document.RemoveAll()
        Try
            Using stream As Stream = DirectCast(resolver.GetEntity(resolver.ResolveUri(Nothing, url), Nothing, GetType(Stream)), Stream)
                document.XmlResolver = If(resolveExternals, resolver, Nothing)
                document.Load(stream)
            End Using
            Return True
        Catch ex As Exception
            document.RemoveAll()
            Return False
        End Try
    End Function
End Class

''' <summary>A node of the document: its elements by tag name and its text.</summary>
Public Class XMLDOMNode
    Protected ReadOnly Node As XmlNode

    Public Sub New(ByVal node As XmlNode)
        Me.Node = node
    End Sub

    Public Function getElementsByTagName(ByVal tagName As String) As XMLDOMNodeList
        Dim element As XmlElement = TryCast(Node, XmlElement)
        If element IsNot Nothing Then Return New XMLDOMNodeList(element.GetElementsByTagName(tagName))
        Return New XMLDOMNodeList(DirectCast(Node, XmlDocument).GetElementsByTagName(tagName))
    End Function

    ''' <summary>The text of the node and its descendants, without surrounding white space.</summary>
    Public ReadOnly Property Text As String
        Get
            Return Node.InnerText.Trim()
        End Get
    End Property
End Class

''' <summary>A live list of nodes, read by index or in turn with nextNode.</summary>
Public Class XMLDOMNodeList
    Private ReadOnly nodes As XmlNodeList
    Private position As Integer

    Public Sub New(ByVal nodes As XmlNodeList)
        Me.nodes = nodes
    End Sub

    Public ReadOnly Property length As Integer
        Get
            Return nodes.Count
        End Get
    End Property

    ''' <summary>The node at index, or Nothing past the end.</summary>
    Default Public ReadOnly Property item(ByVal index As Integer) As XMLDOMNode
        Get
            If index < 0 OrElse index >= nodes.Count Then Return Nothing
            Return New XMLDOMNode(nodes(index))
        End Get
    End Property

    ''' <summary>The next node in the list, Nothing once all have been read.</summary>
    Public Function nextNode() As XMLDOMNode
        position += 1
        Return item(position - 1)
    End Function
End Class
