''' <summary>
''' Holds the identification and xml attributes of an event element as five string properties, each
''' backed by its own private field. The Category and Description attributes group and describe the
''' properties wherever System.ComponentModel metadata is shown, such as a property grid. Apart from
''' the space getter, the properties only store and return their values.
''' </summary>
Public Class _event

    ''' <summary>
    ''' Each backing field stays Nothing until its setter runs, and the setters store any string
    ''' without checks.
    ''' </summary>
    Private aid As String
    <System.ComponentModel.Category("Identification"), System.ComponentModel.Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> _
    Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property

    Private aname As String
    <System.ComponentModel.Category("Identification"), System.ComponentModel.Description("The name attribute associates a name with event and param elements.")> _
    Public Property name() As String
        Get
            Return aname
        End Get
        Set(ByVal value As String)
            aname = value
        End Set
    End Property

    Private abase As String
    <System.ComponentModel.Category("xml"), System.ComponentModel.Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
    Public Property base() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property

    Private alang As String
    <System.ComponentModel.Category("xml"), System.ComponentModel.Description("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property lang() As String
        Get
            Return alang
        End Get
        Set(ByVal value As String)
            alang = value
        End Set
    End Property

    Private aspace As String
    <System.ComponentModel.Category("xml"), System.ComponentModel.Description("The xml:space attribute specifies how whitespace is treated.")> _
    Public Property space() As String
        Get
            ' Every read of space, not only a change to it, empties the items of Form.Dropper
            ' before the stored value is returned.
            With Form.Dropper.Items
                .Clear()
            End With
            Return aspace
        End Get
        Set(ByVal value As String)
            ' Setting space leaves Form.Dropper untouched.
            aspace = value
        End Set
    End Property

End Class
