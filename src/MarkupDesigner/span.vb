' Holds the attributes of a span element as String and Boolean properties. Each property carries a
' category, a description and, for many, a UITypeEditor type, so a PropertyGrid can group, explain
' and edit it. Values live in private fields, and every setter stores the value it receives
' without checking it. Many getters also have a side effect: they clear the shared
' Form.Dropper.Items list and refill it with that attribute's choices. Other getters leave the
' list alone, so at any moment the list holds what the last list-touching getter put there. Any
' reader of these properties, a grid included, changes that list.
Imports System.Drawing.Design
Imports System.ComponentModel

''' <summary>
''' Each public property stands for one attribute. String fields start as Nothing and Boolean fields
''' start as False, so an attribute that was never set reads back as Nothing or False rather than as
''' a markup default.
''' </summary>
Public Class span
#Region "attributes"
#Region "Times"
    ''' <summary>
    ''' Backing field for begin. Times are kept as plain text, with no parsing or range check.
    ''' </summary>
    Private abegin As String
    ''' <summary>
    ''' The time dialog is attached through EditorAttribute. The second type argument, UITypeEditor,
    ''' is the editor base type the grid looks for.
    ''' </summary>
    <CategoryAttribute("Times")> _
    <DescriptionAttribute("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval.")> _
    <EditorAttribute(GetType(PropertyTimeDialog), GetType(UITypeEditor))> _
    Public Property [begin]() As String
        Get
            Return abegin
        End Get
        Set(ByVal Value As String)
            abegin = Value
        End Set
    End Property

#End Region
#Region "Identification"

    ''' <summary>
    ''' Backing field for the class attribute. Class is reserved in Visual Basic, so the property is
    ''' named _class, and the grid lists it under that underscored name.
    ''' </summary>
    Private aclassA As String
    <CategoryAttribute("Identification")> _
    <DescriptionAttribute("The class attribute is specifies list of style classes that may be referenced by XPath.")> _
    Public Property _class() As String
        Get
            Return aclassA
        End Get
        Set(ByVal Value As String)
            aclassA = Value
        End Set
    End Property

#End Region
#Region "Times"

    ''' <summary>
    ''' Stores the dur attribute. The property is called Duration, so the grid shows that name
    ''' rather than dur.
    ''' </summary>
    Private adur As String
    <CategoryAttribute("Times")> _
    <DescriptionAttribute("The dur attribute specifies the duration of the active interval.")> _
    <EditorAttribute(GetType(PropertyTimeDialog), GetType(UITypeEditor))> _
    Public Property Duration() As String
        Get
            ' Clears the shared list and adds nothing. If fontSize had just left 13 entries,
            ' reading Duration leaves Count at 0.
            Form.Dropper.Items.Clear()
            Return adur
        End Get
        Set(ByVal Value As String)
            adur = Value
        End Set
    End Property

#End Region
#Region "Times"

    ''' <summary>
    ''' Backing field for the end attribute. The property name is bracketed because End is a
    ''' reserved word, and the brackets let it keep that name.
    ''' </summary>
    Private aend As String
    <CategoryAttribute("Times")> _
    <DescriptionAttribute("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval.")> _
    <EditorAttribute(GetType(PropertyTimeDialog), GetType(UITypeEditor))> _
    Public Property [End]() As String
        Get
            Return aend
        End Get
        Set(ByVal Value As String)
            aend = Value
        End Set
    End Property

#End Region
#Region "Identification"

    ''' <summary>
    ''' Nothing here enforces uniqueness, so two span objects can hold the same id string.
    ''' </summary>
    Private aid As String
    <CategoryAttribute("Identification")> _
    <DescriptionAttribute("The id attribute can be used with an element to associate a unique identity with that specific element.")> _
    Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal Value As String)
            aid = Value
        End Set
    End Property

#End Region
#Region "State"

    ''' <summary>
    ''' A Boolean with no editor attribute, so the grid offers its standard True/False choice. It is
    ''' False until assigned.
    ''' </summary>
    Private aenabled As Boolean
    <CategoryAttribute("State")> _
    <DescriptionAttribute("The state:enabled attribute is used to modify the enabled property associated with an element.")> _
    Public Property enabled() As Boolean
        Get
            Return aenabled
        End Get
        Set(ByVal Value As Boolean)
            aenabled = Value
        End Set
    End Property

#End Region
#Region "State"

    ''' <summary>
    ''' Like enabled, this flag starts False and takes any Boolean, independent of every other
    ''' property.
    ''' </summary>
    Private apointer As Boolean
    <CategoryAttribute("State")> _
    <DescriptionAttribute("The state:pointer attribute is used to query the pointer property associated with an element.")> _
    Public Property pointer() As Boolean
        Get
            Return apointer
        End Get
        Set(ByVal Value As Boolean)
            apointer = Value
        End Set
    End Property

#End Region
#Region "Style"

    ''' <summary>
    ''' The only getter whose choices are not fixed in this class.
    ''' </summary>
    Private astyle As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style attribute associates an element with one or more style elements.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property style() As String
        Get
            ' Empties the list first, so entries left by an earlier getter do not sit next to the
            ' styles added in the next step.
            Form.Dropper.Items.Clear()
            ' Hands the style source Form.Styles and the list owner Form.Dropper to
            ' Form.GetObjectStyles, which supplies the entries here instead of literal strings.
            Form.GetObjectStyles(Form.Styles, Form.Dropper)
            Return astyle
        End Get
        Set(ByVal Value As String)
            astyle = Value
        End Set
    End Property

#End Region
#Region "Display"

    ''' <summary>
    ''' Kept as a String, not a Color, so whatever text arrives is stored and returned unchanged.
    ''' </summary>
    Private abackgroundColor As String
    <CategoryAttribute("Display")> _
    <DescriptionAttribute("The style:backgroundColor attribute is used to set or animate the color of the background of an element.")> _
    <EditorAttribute(GetType(PropertyColorDialog), GetType(UITypeEditor))> _
    Public Property backgroundColor() As String
        Get
            Return abackgroundColor
        End Get
        Set(ByVal Value As String)
            abackgroundColor = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private abreakAfter As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:breakAfter attribute forces a line break after an element if set to the value line.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property breakAfter() As String
        Get
            ' Rebuilds the list with exactly three choices on every read. The setter still accepts
            ' any string, including ones not in this list.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("line")
                .Add("inherit")
            End With
            Return abreakAfter
        End Get
        Set(ByVal Value As String)
            abreakAfter = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private abreakBefore As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:breakBefore attribute forces a line break before an element if set to the value line.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property breakBefore() As String
        Get
            ' Same three choices as breakAfter. Each getter builds its own copy, so editing one
            ' list never affects the other.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("line")
                .Add("inherit")
            End With
            Return abreakBefore
        End Get
        Set(ByVal Value As String)
            abreakBefore = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private acolor As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:color attribute sets the foreground color of an element.")> _
    <EditorAttribute(GetType(PropertyColorDialog), GetType(UITypeEditor))> _
    Public Property color() As String
        Get
            Return acolor
        End Get
        Set(ByVal Value As String)
            acolor = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private adirection As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:direction attribute specifies the direction in which text is rendered.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property direction() As String
        Get
            ' Three choices: left-to-right, right-to-left or inherit.
            With Form.Dropper.Items
                .Clear()
                .Add("ltr")
                .Add("rtl")
                .Add("inherit")
            End With
            Return adirection
        End Get
        Set(ByVal Value As String)
            adirection = Value
        End Set
    End Property

#End Region
#Region "Display"

    Private adisplay As String
    <CategoryAttribute("Display")> _
    <DescriptionAttribute("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property display() As String
        Get
            ' Three choices, where none is the value the description ties to ignoring the
            ' contents.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("none")
                .Add("inherit")
            End With
            Return adisplay
        End Get
        Set(ByVal Value As String)
            adisplay = Value
        End Set
    End Property

#End Region
#Region "Style"

    ''' <summary>
    ''' Uses a browse editor instead of a list. Its getter never touches Form.Dropper, so the list
    ''' keeps whatever the previous getter left in it.
    ''' </summary>
    Private afont As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:font attribute specifies the name of a font to use when rendering the text associated with an element. If the font is unavailable, the XML document is considered invalid.")> _
    <EditorAttribute(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> _
    Public Property Font() As String
        Get
            Return afont
        End Get
        Set(ByVal Value As String)
            afont = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private afontSize As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:fontSize attribute specifies the size of the font.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property fontSize() As String
        Get
            ' Thirteen entries. The first three are bare units (px, em, %) with no number in
            ' front, then come nine keyword sizes and inherit.
            With Form.Dropper.Items
                .Clear()
                .Add("px")
                .Add("em")
                .Add("%")
                .Add("xx-small")
                .Add("x-small")
                .Add("small")
                .Add("medium")
                .Add("large")
                .Add("x-large")
                .Add("xx-large")
                .Add("smaller")
                .Add("larger")
                .Add("inherit")
            End With
            Return afontSize
        End Get
        Set(ByVal Value As String)
            afontSize = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private afontStyle As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:fontStyle attribute specifies the style of the font used for rendering text.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property fontStyle() As String
        Get
            ' Six style keywords ending in inherit. The order shown here is the order they are
            ' added to the list.
            With Form.Dropper.Items
                .Clear()
                .Add("normal")
                .Add("italic")
                .Add("oblique")
                .Add("backslant")
                .Add("reverse-oblique")
                .Add("inherit")
            End With
            Return afontStyle
        End Get
        Set(ByVal Value As String)
            afontStyle = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private alinefeedTreatment As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:linefeedTreatment attribute specifies how linefeeds are treated when text is formatted.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property linefeedTreatment() As String
        Get
            ' Five choices covering ignore, preserve, the two treat-as forms and inherit.
            With Form.Dropper.Items
                .Clear()
                .Add("ignore")
                .Add("preserve")
                .Add("treat-as-space")
                .Add("treat-as-zero-width-space")
                .Add("inherit")
            End With
            Return alinefeedTreatment
        End Get
        Set(ByVal Value As String)
            alinefeedTreatment = Value
        End Set
    End Property

#End Region
#Region "Display"

    Private aopacity As String
    <CategoryAttribute("Display")> _
    <DescriptionAttribute("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property opacity() As String
        Get
            ' The list holds one entry, inherit. Any alpha value reaches the setter only as a
            ' string and is stored unchecked.
            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
            End With
            Return aopacity
        End Get
        Set(ByVal Value As String)
            aopacity = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private asuppressAtLineBreak As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property suppressAtLineBreak() As String
        Get
            ' Four choices: auto, suppress, retain and inherit.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("suppress")
                .Add("retain")
                .Add("inherit")
            End With
            Return asuppressAtLineBreak
        End Get
        Set(ByVal Value As String)
            asuppressAtLineBreak = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private atextAltitude As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:textAltitude attribute specifies the distance between the dominant baseline and the before edge of the content rectangle of an inline area.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property textAltitude() As String
        Get
            ' Five entries, with % placed before px and em. fontSize orders its units px, em, %
            ' instead.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            Return atextAltitude
        End Get
        Set(ByVal Value As String)
            atextAltitude = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private atextDepth As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:textDepth attribute specifies the distance between the dominant baseline and the after edge of the content rectangle of an inline area.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property textDepth() As String
        Get
            ' Identical list to textAltitude, rebuilt separately on each read of this property.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            Return atextDepth
        End Get
        Set(ByVal Value As String)
            atextDepth = Value
        End Set
    End Property

#End Region
#Region "Display"

    Private avisibility As String
    <CategoryAttribute("Display")> _
    <DescriptionAttribute("The style:visibility attribute determines whether an element is visible or not.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property visibility() As String
        Get
            ' Three choices: visible, hidden and inherit.
            With Form.Dropper.Items
                .Clear()
                .Add("visible")
                .Add("hidden")
                .Add("inherit")
            End With
            Return avisibility
        End Get
        Set(ByVal Value As String)
            avisibility = Value
        End Set
    End Property

#End Region
#Region "Style"

    Private awrapOption As String
    <CategoryAttribute("Style")> _
    <DescriptionAttribute("The style:wrapOption attribute determines whether or not to perform automatic line breaking when rendering text.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property wrapOption() As String
        Get
            ' Three choices: no-wrap, wrap and inherit.
            With Form.Dropper.Items
                .Clear()
                .Add("no-wrap")
                .Add("wrap")
                .Add("inherit")
            End With
            Return awrapOption
        End Get
        Set(ByVal Value As String)
            awrapOption = Value
        End Set
    End Property

#End Region
#Region "Times"

    Private atimeContainer As String
    <CategoryAttribute("Times")> _
    <DescriptionAttribute("The timeContainer attribute modifies the semantics of a time container.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property timeContainer() As String
        Get
            ' Only two choices, par and seq. Unlike most lists here, there is no inherit entry.
            With Form.Dropper.Items
                .Clear()
                .Add("par")
                .Add("seq")
            End With
            Return atimeContainer
        End Get
        Set(ByVal Value As String)
            atimeContainer = Value
        End Set
    End Property

#End Region
#Region "xml"

    ''' <summary>
    ''' No editor attribute, so the grid shows a plain text box. The string is not checked as a URI.
    ''' </summary>
    Private abase As String
    <CategoryAttribute("xml")> _
    <DescriptionAttribute("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
    Public Property XmlBase() As String
        Get
            Return abase
        End Get
        Set(ByVal Value As String)
            abase = Value
        End Set
    End Property

#End Region
#Region "xml"

    ''' <summary>
    ''' Plain text with no editor. Any language tag string is stored as given.
    ''' </summary>
    Private alang As String
    <CategoryAttribute("xml")> _
    <DescriptionAttribute("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property Lang() As String
        Get
            Return alang
        End Get
        Set(ByVal Value As String)
            alang = Value
        End Set
    End Property

#End Region
#Region "xml"

    Private aspace As String
    <CategoryAttribute("xml")> _
    <DescriptionAttribute("The xml:space attribute specifies how whitespace is treated.")> _
    Public Property space() As String
        Get
            ' Has no EditorAttribute, yet reading it clears the shared list. Like Duration, this
            ' leaves Count at 0 for whatever reads the list next.
            With Form.Dropper.Items
                .Clear()
            End With
            Return aspace
        End Get
        Set(ByVal Value As String)
            aspace = Value
        End Set
    End Property

#End Region
#End Region

End Class
