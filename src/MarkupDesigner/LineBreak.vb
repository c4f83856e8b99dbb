''' <summary>
''' Holds the attribute values of a line-break element as plain properties, with category and
''' description attributes that sort and explain them in a property grid. Each value lives in its
''' own private field, and every setter stores the given value as it is. The getters of the
''' properties edited through PropertyDropDownDialog also refill the shared list
''' Markup_Designer.Form.Dropper with that attribute's allowed values. This means the list always
''' holds the choices of whichever such property was read last, so a getter has to run before the
''' list can show its own choices. Properties without that editor return their field and touch
''' nothing else.
''' </summary>
Public Class LineBreak
    'classbr

    Private aclassA As String

    ''' <summary>
    ''' The value is kept exactly as entered and is Nothing until it is first set, so callers
    ''' writing it out should expect a missing value.
    ''' </summary>
    <System.ComponentModel.Category("Identification"), _
    System.ComponentModel.Description("The class attribute is specifies list of style classes that may be referenced by XPath.")> _
    Public Property _class() As String
        Get
            Return Me.aclassA
        End Get
        Set(ByVal value As String)
            Me.aclassA = value
        End Set
    End Property

    'idbr

    Private aid As String

    <System.ComponentModel.Description("The id attribute can be used with an element to associate a unique identity with that specific element."), _
    System.ComponentModel.Category("Identification")> _
    Public Property id() As String
        Get
            Return Me.aid
        End Get
        Set(ByVal value As String)
            Me.aid = value
        End Set
    End Property

    'statebr

    Private aenabled As Boolean

    ''' <summary>
    ''' Being a Boolean, this starts as False rather than unset, so a new element reads as not
    ''' enabled until it is changed.
    ''' </summary>
    <System.ComponentModel.Description("The state:enabled attribute is used to modify the enabled property associated with an element."), _
    System.ComponentModel.Category("State")> _
    Public Property enabled() As Boolean
        Get
            Return Me.aenabled
        End Get
        Set(ByVal value As Boolean)
            Me.aenabled = value
        End Set
    End Property


    'stylebr

    Private abackgroundColor As String

    ''' <summary>
    ''' Edited through PropertyColorDialog instead of the drop-down list, so reading it leaves
    ''' Dropper untouched and the colour is stored as text.
    ''' </summary>
    <System.ComponentModel.Description("The style:backgroundColor attribute is used to set or animate the color of the background of an element."), _
    System.ComponentModel.Category("Display"), _
    System.ComponentModel.Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property backgroundColor() As String
        Get
            Return Me.abackgroundColor
        End Get
        Set(ByVal value As String)
            Me.abackgroundColor = value
        End Set
    End Property

    ''' <summary>
    ''' The setter does not compare the value with the choices loaded into Dropper, so any text can
    ''' be stored here.
    ''' </summary>
    Private abreakAfter As String

    <System.ComponentModel.Description("The style:breakAfter attribute forces a line break after an element if set to the value line."), _
    System.ComponentModel.Category("Style"), _
    System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property breakAfter() As String
        Get

            ' Clearing first keeps the list to this property's choices; without it each read would
            ' append again, so two reads would leave six entries, with auto, line and inherit each
            ' listed twice.
            Markup_Designer.Form.Dropper.Items.Clear()
            Markup_Designer.Form.Dropper.Items.Add("auto")
            Markup_Designer.Form.Dropper.Items.Add("line")
            Markup_Designer.Form.Dropper.Items.Add("inherit")

            Return Me.abreakAfter
        End Get
        Set(ByVal value As String)
            Me.abreakAfter = value
        End Set
    End Property

    Private abreakBefore As String

    <System.ComponentModel.Description("The style:breakBefore attribute forces a line break before an element if set to the value line."), _
    System.ComponentModel.Category("Style"), _
    System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property breakBefore() As String
        Get

            ' Same three choices as breakAfter, loaded again here because another property's
            ' getter may have replaced the list since.
            Markup_Designer.Form.Dropper.Items.Clear()
            Markup_Designer.Form.Dropper.Items.Add("auto")
            Markup_Designer.Form.Dropper.Items.Add("line")
            Markup_Designer.Form.Dropper.Items.Add("inherit")

            Return Me.abreakBefore
        End Get
        Set(ByVal value As String)
            Me.abreakBefore = value
        End Set
    End Property

    Private adisplay As String

    <System.ComponentModel.Description("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer."), _
System.ComponentModel.Category("Display"), _
    System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property display() As String
        Get

            ' The choices differ from the break properties, with none in place of line, so the
            ' shared list must be reloaded on every read rather than filled once.
            Markup_Designer.Form.Dropper.Items.Clear()
            Markup_Designer.Form.Dropper.Items.Add("auto")
            Markup_Designer.Form.Dropper.Items.Add("none")
            Markup_Designer.Form.Dropper.Items.Add("inherit")
            Return Me.adisplay
        End Get
        Set(ByVal value As String)
            Me.adisplay = value
        End Set
    End Property

    Private aopacity As String

    <System.ComponentModel.Description("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element."), _
    System.ComponentModel.Category("Display"), _
    System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property opacity() As String
        Get

            ' Only one entry is loaded, so the list offers just inherit for this property.
            Markup_Designer.Form.Dropper.Items.Clear()
            Markup_Designer.Form.Dropper.Items.Add("inherit")
            Return Me.aopacity
        End Get
        Set(ByVal value As String)
            Me.aopacity = value
        End Set
    End Property

    Private asuppressAtLineBreak As String

    <System.ComponentModel.Description("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area."), _
    System.ComponentModel.Category("Style"), _
    System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property suppressAtLineBreak() As String
        Get

            ' Four choices are loaded here, the most of any property in this class.
            Markup_Designer.Form.Dropper.Items.Clear()
            Markup_Designer.Form.Dropper.Items.Add("auto")
            Markup_Designer.Form.Dropper.Items.Add("suppress")
            Markup_Designer.Form.Dropper.Items.Add("retain")
            Markup_Designer.Form.Dropper.Items.Add("inherit")
            Return Me.asuppressAtLineBreak
        End Get
        Set(ByVal value As String)
            Me.asuppressAtLineBreak = value
        End Set
    End Property


    Private avisibility As String

    <System.ComponentModel.Description("The style:visibility attribute determines whether an element is visible or not."), _
    System.ComponentModel.Category("Display"), _
    System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property visibility() As String
        Get

            ' The list is rebuilt in the order visible, hidden, inherit, and that order is how the
            ' entries sit in Dropper.
            Markup_Designer.Form.Dropper.Items.Clear()
            Markup_Designer.Form.Dropper.Items.Add("visible")
            Markup_Designer.Form.Dropper.Items.Add("hidden")
            Markup_Designer.Form.Dropper.Items.Add("inherit")

            Return Me.avisibility
        End Get
        Set(ByVal value As String)
            Me.avisibility = value
        End Set
    End Property

    'xmlbr

    Private abase As String

    ''' <summary>
    ''' Backs the xml:base attribute under the xml category; the text is stored without checking
    ''' that it is a URI.
    ''' </summary>
    <System.ComponentModel.Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs."), _
    System.ComponentModel.Category("xml")> _
    Public Property XmlBase() As String
        Get
            Return Me.abase
        End Get
        Set(ByVal value As String)
            Me.abase = value
        End Set
    End Property

    Private alang As String

    <System.ComponentModel.Description("The xml:lang attribute specifies the language or locale of the content."), _
    System.ComponentModel.Category("xml")> _
    Public Property lang() As String
        Get
            Return Me.alang
        End Get
        Set(ByVal value As String)
            Me.alang = value
        End Set
    End Property

    Private aspace As String

    <System.ComponentModel.Description("The xml:space attribute specifies how whitespace is treated."), _
    System.ComponentModel.Category("xml")> _
    Public Property space() As String
        Get

            ' The list is cleared but nothing is added, so after this getter runs Dropper holds no
            ' entries.
            Markup_Designer.Form.Dropper.Items.Clear()
            Return Me.aspace

        End Get
        Set(ByVal value As String)
            Me.aspace = value
        End Set
    End Property


End Class
