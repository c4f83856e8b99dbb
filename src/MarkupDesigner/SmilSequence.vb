' Holds the values of seven SMIL sequence attributes as plain strings and shows them in a property
' grid, grouped by category and described by their attributes. The begin, dur and end properties
' open PropertyTimeDialog as their UI type editor. Reading dur or space also clears
' Form.Dropper.Items, so any display that reads those properties empties that list.
Imports System.ComponentModel
Imports System.Drawing.Design

Public Class SmilSequence

    ''' <summary>
    ''' Backing fields start as Nothing, and the setters store any string unchecked, including empty
    ''' or duplicate ids.
    ''' </summary>
    Private abegin As String
    Private adur As String
    Private aend As String
    Private aid As String
    Private abase As String
    Private alang As String
    Private aspace As String

    ''' <summary>
    ''' The EditorAttribute pairs the editor type with UITypeEditor, so the grid offers the dialog
    ''' instead of plain text entry.
    ''' </summary>
    <Category("Times")> _
    <EditorAttribute(GetType(PropertyTimeDialog), GetType(UITypeEditor))> _
       <Description("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval.")> _
    Public Property begin() As String
        Get
            Return abegin
        End Get
        Set(ByVal value As String)
            abegin = value
        End Set
    End Property
    <Category("Times")> _
    <EditorAttribute(GetType(PropertyTimeDialog), GetType(UITypeEditor))> _
       <Description("The dur attribute specifies the duration of the active interval.")> _
    Public Property dur() As String
        Get
            ' Side effect: each read of dur, including a grid refresh, clears the Dropper item
            ' list before returning the value.
            Form.Dropper.Items.Clear()
            Return adur
        End Get
        Set(ByVal value As String)
            adur = value
        End Set
    End Property
    ''' <summary>
    ''' The property named End is bracketed because End is a Visual Basic keyword.
    ''' </summary>
    <Category("Times")> _
  <EditorAttribute(GetType(PropertyTimeDialog), GetType(UITypeEditor))> _
     <Description("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval.")> _
    Public Property [End]() As String
        Get
            Return aend
        End Get
        Set(ByVal value As String)
            aend = value
        End Set
    End Property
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
    <Category("xml")> _
         <Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
        Public Property base() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property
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
    <Category("xml")> _
       <Description("The xml:space attribute specifies how whitespace is treated.")> _
    Public Property space() As String
        Get
            ' Side effect: as with dur, each read of space also clears the Dropper items.
            Form.Dropper.Items.Clear()
            Return aspace
        End Get
        Set(ByVal value As String)
            aspace = value
        End Set
    End Property
End Class
