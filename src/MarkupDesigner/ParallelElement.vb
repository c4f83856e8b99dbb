' Holds the attribute values of a parallel timing element as string properties for editing in a
' property grid. The Category attributes group them into Times, Identification and xml sections,
' and each shows its Description text. The begin, Duration and End properties open
' PropertyTimeDialog as their editor through the Editor attribute. Each setter only stores its
' value. The Duration and space getters also clear the Items of Form.Dropper on every read, so
' that list is emptied whenever the grid reads either value.
Imports System
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Xml
Imports System.ComponentModel
Imports System.ComponentModel.Design

Public Class ParallelElement

#Region "time"

    ''' <summary>
    ''' Backing field for begin; it starts as Nothing, and the setter does not check or parse the
    ''' value.
    ''' </summary>
    Private abegin As String
    <Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Times")> _
    <Description("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval.")> _
    Public Property begin() As String
        Get
            Return abegin
        End Get
        Set(ByVal value As String)
            abegin = value
        End Set
    End Property

    Private adur As String
    <Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Times")> _
    <Description("The dur attribute specifies the duration of the active interval.")> _
    Public Property Duration() As String
        Get
            ' This runs on every read, not only while editing, so refreshing the grid empties
            ' Form.Dropper.Items before adur is returned.
            With Form.Dropper.Items
                .Clear()
            End With
            Return adur
        End Get
        Set(ByVal value As String)
            adur = value
        End Set
    End Property

    ''' <summary>
    ''' The property is named End in brackets because End is a reserved word in Visual Basic.
    ''' </summary>
    Private aend As String
    <Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Times")> _
    <Description("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval.")> _
    Public Property [End]() As String
        Get
            Return aend
        End Get
        Set(ByVal value As String)
            aend = value
        End Set
    End Property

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
            ' Clears Form.Dropper.Items in the same way as the Duration getter, before aspace is
            ' returned.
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
