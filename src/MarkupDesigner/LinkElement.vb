Imports System.ComponentModel
Imports System.Drawing.Design

''' <summary>
''' Wraps the attributes of a link element so a property grid can edit them. Each property's
''' Category and Description set its group and help text in the grid.
''' </summary>
Public Class LinkElement
    'Attributes
    'id  NMTOKEN  #IMPLIED  The id attribute can be used with an element to associate a unique identity with that specific element.
    'href  XMLURI  #REQUIRED  The href attribute specifies a URI to be linked to, or document to be included.
    'xml:base  xml:base  #IMPLIED  The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.
    <Category("Identification"), Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> Public Property Id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property
    ''' <summary>
    ''' The Editor attribute makes the grid show a button that opens PropertyBrowseDialog for
    ''' this value.
    ''' </summary>
    <Category("Element"), Description("The href attribute specifies a URI to be linked to, or document to be included."), Editor(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> Public Property Href() As String
        Get
            ' Every read clears Form.Dropper's items, including each grid refresh or redraw.
            ' Anything that needs those items must fill them after Href is read.
            Form.Dropper.Items.Clear()
            Return ahref
        End Get
        Set(ByVal value As String)
            ahref = value
        End Set
    End Property
    <Category("xml"), Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> Public Property Base() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property
    ''' <summary>
    ''' Fields start as Nothing, and the setters store any string unchecked, so a required href
    ''' may still be Nothing.
    ''' </summary>
    Private aid As String
    Private ahref As String
    Private abase As String
End Class
''' <summary>
''' Wraps a metadata element for editing in a property grid. It exposes id, xml:base, xml:lang
''' and xml:space.
''' </summary>
Public Class MetaElement
    'Attributes
    'id  NMTOKEN  #IMPLIED  The id attribute can be used with an element to associate a unique identity with that specific element.
    'http-equiv  CDATA  #REQUIRED  The http-equiv attribute can be used in place of the name attribute for HTTP servers when a response header is to be used to set the value of a unique element.
    'name  CDATA  #REQUIRED  The name attribute specifes a property name.
    'content  CDATA  #REQUIRED  The content attribute specifies the property value.
    'scheme  CDATA  #IMPLIED  The scheme attribute specifies additional information to aid in the interpretation of a meta property.
    'xml:base  xml:base  #IMPLIED  The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.
    'xml:lang  xml:lang  #IMPLIED  The xml:lang attribute specifies the language or locale of the content.
    'xml:space  (preserve|default)  #FIXED "preserve"  The xml:space attribute specifies how whitespace is treated.
    <Category("Identification"), Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> Public Property Id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property
    <Category("xml"), Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> Public Property Base() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property
    <Category("xml"), Description("The xml:lang attribute specifies the language or locale of the content.")> Public Property Lang() As String
        Get
            Return alang
        End Get
        Set(ByVal value As String)
            alang = value
        End Set
    End Property
    ''' <summary>
    ''' With no DisplayName attribute, the grid shows the lowercase name "space".
    ''' </summary>
    <Category("xml"), Description("The xml:space attribute specifies how whitespace is treated.")> Public Property space() As String
        Get
            ' As with LinkElement.Href, reading this value clears Form.Dropper's items.
            Form.Dropper.Items.Clear()
            Return aspace
        End Get
        Set(ByVal value As String)
            aspace = value
        End Set
    End Property
    ''' <summary>
    ''' The setters do not check aspace against preserve or default; it holds whatever string
    ''' was set, or Nothing.
    ''' </summary>
    Private aid As String
    Private abase As String
    Private alang As String
    Private aspace As String
End Class
