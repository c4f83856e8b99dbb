' Holds the timing attributes of a markup element as string properties, grouped and described for
' a property grid through Category and Description. The Editor attributes name the dialog used to
' edit begin, dur, EndTime, clock and timeContainer. Values are stored as given, without
' validation. Some getters also write to the shared Form.Dropper item list: clock and
' timeContainer clear it and add their allowed choices, while dur and space only clear it. Every
' one of these getters clears first, so the list holds only what the most recently read of them
' put there.
Imports System.ComponentModel

Public Class timing
    Private abegin As String
    <Category("Times"), _
Description("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval."), _
Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property begin() As String
        Get
            Return abegin
        End Get
        Set(ByVal value As String)
            abegin = value
        End Set
    End Property
    Private aclock As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    Category("Times"), _
    Description("The clock attribute specifies how to compute time attributes.")> _
    Public Property clock() As String
        Get
            ' Reading clock replaces the shared list with its three choices. For example, if
            ' timeContainer was read last and left par and seq, reading clock leaves exactly
            ' application, page and title.
            With Form.Dropper.Items
                .Clear()
                .Add("application")
                .Add("page")
                .Add("title")
            End With
            Return aclock
        End Get
        Set(ByVal value As String)
            aclock = value
        End Set
    End Property
    ''' <summary>
    ''' Kept as text like the others, so a value that is not a number is accepted and stored
    ''' unchanged.
    ''' </summary>
    Private aclockDivisor As String
    <Category("Animation"), _
    Description("The clockDivisor attribute lowers the effective frame rate of the timing element. This lowers the burden on the CPU for animations that do not require high refresh rates.")> _
    Public Property clockDivisor() As String
        Get
            Return aclockDivisor
        End Get
        Set(ByVal value As String)
            aclockDivisor = value
        End Set
    End Property
    Private adur As String
    <Category("Times"), _
    Description("The dur attribute specifies the duration of the active interval."), _
    Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property dur() As String
        Get

            ' The getter only clears the shared list, so it stays empty until clock or
            ' timeContainer is read again.
            Form.Dropper.Items.Clear()
            Return adur
        End Get
        Set(ByVal value As String)
            adur = value
        End Set
    End Property
    ''' <summary>
    ''' The property is named EndTime because End is a Visual Basic keyword and could only be used
    ''' as a name inside brackets.
    ''' </summary>
    Private aend As String
    <Category("Times"), _
Description("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval."), _
Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property EndTime() As String
        Get
            Return aend
        End Get
        Set(ByVal value As String)
            aend = value
        End Set
    End Property
    Private aid As String
    <Category("Identification"), _
Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> _
    Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property
    Private atimeContainer As String
    <Category("Times"), _
    Description("The timeContainer attribute modifies the semantics of a time container."), _
    Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property timeContainer() As String
        Get
            ' This follows the same clear-then-fill pattern as clock, so par and seq are the only
            ' two entries after this read, whatever was there before.
            With Form.Dropper.Items
                .Clear()
                .Add("par")
                .Add("seq")
            End With
            Return atimeContainer
        End Get
        Set(ByVal value As String)
            atimeContainer = value
        End Set
    End Property
    Private abase As String
    <Category("xml"), _
Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
    Public Property base() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property
    Private alang As String
    <Category("xml"), _
Description("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property lang() As String
        Get
            Return alang
        End Get
        Set(ByVal value As String)
            alang = value
        End Set
    End Property
    Private aspace As String
    <Category("xml"), _
Description("The xml:space attribute specifies how whitespace is treated.")> _
    Public Property space() As String
        Get
            ' As in the styling class, reading space empties the shared list and adds nothing to
            ' it.
            Form.Dropper.Items.Clear()
            Return aspace
        End Get
        Set(ByVal value As String)
            aspace = value
        End Set
    End Property
End Class
