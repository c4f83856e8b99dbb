' Holds the attribute values of a param element for a property grid, grouped by the Category
' attributes. It has string id, name and xml properties and a Boolean value. Each property only
' stores and returns its backing field, except the space getter, which also clears
' Form.Dropper.Items on every read.
Imports System
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Xml
Imports System.ComponentModel
Imports System.ComponentModel.Design

Public Class param

#Region "Identification"

    Private aid As String
    <Category("Identification")> _
    <Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> _
    Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for name; the setter enforces no uniqueness or format.
    ''' </summary>
    Private aname As String
    <Category("Identification")> _
    <Description("The name attribute associates a name with event and param elements.")> _
    Public Property name() As String
        Get
            Return aname
        End Get
        Set(ByVal value As String)
            aname = value
        End Set
    End Property
#End Region

#Region "State"

    ''' <summary>
    ''' Stored as Boolean, so the grid offers only True or False for value, and it defaults to
    ''' False.
    ''' </summary>
    Private avalue As Boolean
    <Category("State")> _
    <Description("The state:value attribute is used to modify the value property associated with an element.")> _
    Public Property value() As Boolean
        Get
            Return avalue
        End Get
        Set(ByVal value As Boolean)
            ' The parameter named value shadows the property of the same name here, so this line
            ' assigns the incoming Boolean rather than reading the property.
            avalue = value
        End Set
    End Property

#End Region

#Region "XML"

    Private abase As String
    <Category("xml")> _
    <Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
    Public Property XmlBase() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property

    Private alang As String
    <Category("xml")> _
    <Description("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property lang() As String
        Get
            Return alang
        End Get
        Set(ByVal value As String)
            alang = value
        End Set
    End Property

    Private aspace As String
    <Category("xml")> _
    <Description("The xml:space attribute specifies how whitespace is treated.")> _
    Public Property space() As String
        Get
            ' Reading space empties Form.Dropper.Items before aspace is returned, the same side
            ' effect as in ParallelElement.
            With Form.Dropper.Items
                .Clear()
            End With
            Return aspace
        End Get
        Set(ByVal value As String)
            aspace = value
        End Set
    End Property


#End Region


End Class
