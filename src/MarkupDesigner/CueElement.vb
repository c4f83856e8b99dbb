''' <summary>
''' Holds the attributes of a cue element as string properties for a property grid, which groups
''' them by the Category attributes and explains them with the Description attributes. Several
''' getters have a side effect on the shared Form.Dropper list: they clear it and, for fill and use,
''' refill it with that attribute's choices. The list's contents therefore depend on which of these
''' getters ran last. Setters only store the value, with no validation or conversion, and any
''' attribute never set stays Nothing.
''' </summary>
Public Class CueElement

#Region "xml events"
    '#####################################################################################################

    Private abegin As String
    ''' <summary>
    ''' The Editor attribute pairs this property with PropertyTimeDialog as its UITypeEditor, but
    ''' the value itself is kept as raw text, so no time syntax is checked here.
    ''' </summary>
    <System.ComponentModel.Category("Times"), System.ComponentModel.EditorAttribute(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor)), ComponentModel.Description("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval.")> Public Property [begin]() As String
        Get
            Return abegin
        End Get
        Set(ByVal value As String)
            abegin = value
        End Set
    End Property


    Private adur As String
    <System.ComponentModel.Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor)), System.ComponentModel.Category("Times"), System.ComponentModel.Description("The dur attribute specifies the duration of the active interval.")> Public Property Duration() As String
        Get
            ' Empties the shared list without adding choices, so entries left by an earlier fill
            ' or use getter do not carry over to this time-valued property.
            Form.Dropper.Items.Clear()
            Return adur
        End Get
        Set(ByVal value As String)
            adur = value
        End Set
    End Property

    Private aend As String
    ''' <summary>
    ''' Bracketed because End is a Visual Basic keyword, so the identifier must be escaped to be
    ''' used as a property name.
    ''' </summary>
    <System.ComponentModel.EditorAttribute(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor)), ComponentModel.Description("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval."), System.ComponentModel.Category("Times")> Public Property [End]() As String
        Get
            Return aend
        End Get
        Set(ByVal value As String)
            aend = value
        End Set
    End Property


    ''' <summary>
    ''' Backing field for fill, starting as Nothing. The setter accepts any text, not only the two
    ''' choices the getter offers.
    ''' </summary>
    Private afill As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), ComponentModel.Category("Animation"), ComponentModel.Description("The fill attribute specifies how an animation behaves when it completes before the nearest parent interval with a specified dur or end attribute is completed.")> Public Property fill() As String
        Get
            ' Rebuilds the choices on every read, and clearing first stops repeated reads from
            ' stacking duplicates. Without the Clear, two reads would leave hold, remove, hold,
            ' remove.
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("hold")
            Form.Dropper.Items.Add("remove")
            Return afill
        End Get
        Set(ByVal value As String)
            afill = value
        End Set
    End Property

    Private aid As String
    <System.ComponentModel.Category("Identification"), System.ComponentModel.Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property

    Private aselect As String
    ''' <summary>
    ''' Edited through PropertyPathExpressionDialog. The stored text is not checked against any
    ''' elements here, so an expression that matches nothing is kept as entered.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyPathExpressionDialog), GetType(System.Drawing.Design.UITypeEditor)), ComponentModel.Description("The select attribute indicates the content elements that are the target of an animate, event, or set element."), ComponentModel.Category("Element")> Public Property [_select]() As String
        Get
            Return aselect
        End Get
        Set(ByVal value As String)
            aselect = value
        End Set
    End Property

    Private ause As String
    ''' <summary>
    ''' The description allows a list of several identifiers, yet the value is stored as one string.
    ''' The setter neither splits it nor checks it against the ids offered in the list.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), ComponentModel.Description("The use attribute contains a list of identifiers whose content is applied when an enclosing cue element is active."), ComponentModel.Category("Element")> Public Property use() As String
        Get
            ' Clearing before GetObjectsUse means the choices are rebuilt from the current state
            ' on every read rather than cached, so ids added or removed since the last read show
            ' up.
            Form.Dropper.Items.Clear()
            'load id list from current object
            Form.GetObjectsUse(Form.Dropper)
            Return ause
        End Get
        Set(ByVal value As String)
            ause = value
        End Set
    End Property

    Private abase As String
    ''' <summary>
    ''' Stored as plain text, with no URI parsing, so a relative or malformed value is kept exactly
    ''' as entered.
    ''' </summary>
    <System.ComponentModel.Category("xml"), System.ComponentModel.Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> Public Property [base]() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property

    Private alang As String
    <System.ComponentModel.Description("The xml:lang attribute specifies the language or locale of the content."), ComponentModel.Category("xml")> Public Property lang() As String
        Get
            Return alang
        End Get
        Set(ByVal value As String)
            alang = value
        End Set
    End Property

    Private aspace As String
    <System.ComponentModel.Category("xml"), System.ComponentModel.Description("The xml:space attribute specifies how whitespace is treated.")> Public Property space() As String
        Get
            ' Leaves the shared list empty after each read, so this property offers no predefined
            ' values through Dropper, unlike fill.
            Form.Dropper.Items.Clear()
            Return aspace
        End Get
        Set(ByVal value As String)
            aspace = value
        End Set
    End Property
    '#####################################################################################################

#End Region

End Class

''' <summary>
''' Carries the id and xml attributes of a defs element for the property grid. It follows the same
''' backing-field-and-property pattern as CueElement but has no timing, animation or selection
''' attributes.
''' </summary>
Public Class DefsElement

#Region "xml events"
    '#####################################################################################################
    Private aid As String
    <System.ComponentModel.Category("Identification"), System.ComponentModel.Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property

    Private abase As String
    <ComponentModel.Category("xml"), ComponentModel.Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> Public Property [base]() As String
        Get
            Return abase
        End Get
        Set(ByVal value As String)
            abase = value
        End Set
    End Property

    Private alang As String
    <ComponentModel.Category("xml"), ComponentModel.Description("The xml:lang attribute specifies the language or locale of the content.")> Public Property lang() As String
        Get
            Return alang
        End Get
        Set(ByVal value As String)
            alang = value
        End Set
    End Property

    Private aspace As String
    <ComponentModel.Category("xml"), ComponentModel.Description("The xml:space attribute specifies how whitespace is treated.")> Public Property space() As String
        Get
            ' Same emptying of the shared list as in CueElement.space, so reading this element's
            ' properties also discards choices left by a cue element's getter.
            Form.Dropper.Items.Clear()
            Return aspace
        End Get
        Set(ByVal value As String)
            aspace = value
        End Set
    End Property
    '#####################################################################################################

#End Region
End Class
