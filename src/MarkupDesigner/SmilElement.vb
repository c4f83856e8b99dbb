Imports System.Drawing.Design
Imports System.ComponentModel
Imports System.Xml

''' <summary>
''' Property sheet for one menu element. Each attribute is kept exactly as it was set: every setter
''' stores the string it receives, including Nothing or an empty string, and checks nothing against
''' the values the getters offer. String fields start as Nothing. Many getters have a side effect:
''' they clear Form.Dropper.Items and refill it with that property's choices. The shared list
''' therefore always holds the choices of whichever such property was read last. Any code that
''' reads these properties, not only the property grid, replaces the list.
''' </summary>
Public Class SmilElement

#Region "Times"
  ''' <summary>
  ''' The only code that writes abegin is the begin setter below, so it holds the last string passed
  ''' there. It is Nothing if begin was never assigned; an empty string reads back as an empty
  ''' string, not as Nothing.
  ''' </summary>
  Private abegin As String
  ''' <summary>
  ''' begin, end and dur share the PropertyTimeDialog editor. begin and end never touch
  ''' Form.Dropper, so reading them leaves the list as the previous getter left it.
  ''' </summary>
  <Category("Times"), DescriptionAttribute("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval."), Editor(GetType(PropertyTimeDialog), GetType(UITypeEditor))> Public Property begin() As String
   Get
    Return abegin
   End Get
   Set(ByVal Value As String)
    ' Nothing is trimmed, parsed or checked here. A well-formed clock value and arbitrary text are
    ' both kept verbatim and returned unchanged by the next read of begin.
    abegin = Value
   End Set
  End Property
  ''' <summary>
  ''' adur holds the dur text. The dur getter below returns it untouched, so the shared list work in
  ''' that getter never alters what is stored.
  ''' </summary>
  Private adur As String
  <Category("Times"), DescriptionAttribute("The dur attribute specifies the duration of the active interval."), Editor(GetType(PropertyTimeDialog), GetType(UITypeEditor))> Public Property dur() As String
   Get
    ' Unlike begin and end, dur empties Form.Dropper.Items and adds nothing back. After dur is
    ' read, the shared list has a Count of zero until another list-filling getter runs.
    Form.Dropper.Items.Clear()
    Return adur
   End Get
   Set(ByVal Value As String)
    ' The value is stored as given, with no check against begin or end. A dur string is kept even
    ' if it disagrees with the interval the other two describe.
    adur = Value
   End Set
  End Property
  ''' <summary>
  ''' The field name aend differs from the bracketed property name. Renaming the property does not
  ''' require renaming the field, and code elsewhere reaches this value only through [End].
  ''' </summary>
  Private aend As String
  ''' <summary>
  ''' End is a reserved word in Visual Basic, so the property is declared as [End]; inside this
  ''' class it has to be written with the brackets.
  ''' </summary>
  <Category("Times"), DescriptionAttribute("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval."), Editor(GetType(PropertyTimeDialog), GetType(UITypeEditor))> Public Property [End]() As String
   Get
    Return aend
   End Get
   Set(ByVal Value As String)
    ' As with begin, the string is kept verbatim; nothing here relates it to abegin or adur.
    aend = Value
   End Set
  End Property
  ''' <summary>
  ''' atimeContainer keeps whatever the setter last received. It is not limited to the two entries
  ''' the getter offers.
  ''' </summary>
  Private atimeContainer As String
  ''' <summary>
  ''' Every property in this class that uses PropertyDropDownDialog clears Form.Dropper.Items in its
  ''' getter and adds at least one fixed entry. The one exception is style, whose entries come from
  ''' GetObjectStyles alone.
  ''' </summary>
  <Category("Times"), DescriptionAttribute("The timeContainer attribute modifies the semantics of a time container."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property timeContainer() As String
   Get
    ' Clear comes before every Add so that items from a previously read property are not offered
    ' alongside par and seq. Every list-filling getter in this class keeps that order.
    With Form.Dropper.Items
     .Clear()
     .Add("par")
     .Add("seq")
    End With
    ' After the two Adds the list has exactly two entries, par then seq. The returned
    ' atimeContainer is not looked up in them, so it may match neither.
    Return atimeContainer
   End Get
   Set(ByVal Value As String)
    ' A value other than par or seq is accepted and returned unchanged by later reads.
    atimeContainer = Value
   End Set
  End Property
#End Region

#Region "Identification"
  ''' <summary>
  ''' aid backs id. Nothing in this class compares ids across SmilElement instances, so two elements
  ''' can hold the same id.
  ''' </summary>
  Private aid As String
  <Category("Identification"), DescriptionAttribute("The id attribute can be used with an element to associate a unique identity with that specific element.")> Public Property id() As String
   Get
    Return aid
   End Get
   Set(ByVal Value As String)
    ' Reading id does not touch Form.Dropper, so setting or reading it leaves the shared list as
    ' the last list-filling getter left it.
    aid = Value
   End Set
  End Property
  ''' <summary>
  ''' aclassA holds the class attribute text exactly as set. A list of several class names is kept
  ''' as one string and not split.
  ''' </summary>
  Private aclassA As String
  ''' <summary>
  ''' Class is reserved in Visual Basic, so the property for the class attribute is named _class.
  ''' No DisplayName attribute is set, so the property grid lists it under that name.
  ''' </summary>
  <Category("Identification"), DescriptionAttribute("The class attribute is specifies list of style classes that may be referenced by XPath.")> Public Property _class() As String
   Get
    Return aclassA
   End Get
   Set(ByVal Value As String)
    ' No splitting or trimming takes place, so spacing inside the value is preserved.
    aclassA = Value
   End Set
  End Property
#End Region

#Region "State"
  ''' <summary>
  ''' aenabled is a Boolean field, so a new SmilElement reports enabled as False before anything is
  ''' assigned.
  ''' </summary>
  Private aenabled As Boolean
  ''' <summary>
  ''' Boolean, so an element whose enabled was never set reads as False, the same as one set to
  ''' False. The String properties can tell unset (Nothing) from set; enabled and pointer cannot.
  ''' </summary>
  <Category("State"), DescriptionAttribute("The state:enabled attribute is used to modify the enabled property associated with an element.")> Public Property enabled() As Boolean
   Get
    Return aenabled
   End Get
   Set(ByVal Value As Boolean)
    aenabled = Value
   End Set
  End Property

  ''' <summary>
  ''' apointer behaves like aenabled: False by default, and not distinguishable from an explicit
  ''' False.
  ''' </summary>
  Private apointer As Boolean
  ''' <summary>
  ''' pointer has no Editor attribute and its getter does not touch Form.Dropper, so it leaves the
  ''' shared list as it was.
  ''' </summary>
  <Category("State"), DescriptionAttribute("The state:pointer attribute is used to query the pointer property associated with an element.")> Public Property pointer() As Boolean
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
  ''' astyle keeps the chosen or typed style reference. The entries GetObjectStyles offers are not
  ''' enforced on it.
  ''' </summary>
  Private astyle As String
  <Category("Style"), DescriptionAttribute("The style attribute associates an element with one or more style elements."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property style() As String
   Get
    ' The list is emptied before GetObjectStyles receives it, so it holds only what that call
    ' adds from Form.Styles. No fixed keyword is added here first, unlike the navigation lists.
    Form.Dropper.Items.Clear()
    ' GetObjectStyles runs on every read of style with the current Form.Styles and the shared
    ' Form.Dropper. The list is rebuilt each time rather than kept from an earlier read.
    Form.GetObjectStyles(Form.Styles, Form.Dropper)
    Return astyle
   End Get
   Set(ByVal Value As String)
    ' The value is stored without checking that it names anything in Form.Styles.
    astyle = Value
   End Set
  End Property

  ''' <summary>
  ''' aanchor holds the anchor keyword, or any other text the setter was given.
  ''' </summary>
  Private aanchor As String
  <Category("Style"), DescriptionAttribute("The style:anchor attribute is used to control how the style:x, style:y, style:width, and style:height attributes are converted into the XSL traits: top-position, left-position, right-position, and bottom-position."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property anchor() As String
   Get
    ' Nine keywords are added in the order listed, starting with center. After anchor is read,
    ' Form.Dropper.Items.Count is 9.
    With Form.Dropper.Items
     .Clear()
     .Add("center")
     .Add("centerAfter")
     .Add("centerBefore")
     .Add("endAfter")
     .Add("endBefore")
     .Add("endCenter")
     .Add("startAfter")
     .Add("startBefore")
     .Add("startCenter")
    End With
    ' The returned value need not be one of the nine keywords; it is whatever the setter stored
    ' last.
    Return aanchor
   End Get
   Set(ByVal Value As String)
    aanchor = Value
   End Set
  End Property

#Region "Block-Progression-Dimension"
  ''' <summary>
  ''' ablockProgressionDimension is a plain string. A length like 50% is stored as typed, not split
  ''' into a number and a unit.
  ''' </summary>
  Private ablockProgressionDimension As String
  <Category("Style"), DescriptionAttribute("The style:blockProgressionDimension attribute specifies distance between before-edges and after-edges."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property blockProgressionDimension() As String
   Get
    ' After this getter runs, the list holds five entries in this order: auto, inherit, %, px, em.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("inherit")
     ' The list mixes keywords with the bare units %, px and em. A full length such as 50% or
     ' 12px is not itself an entry, and the setter stores whatever string arrives without parsing
     ' it.
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return ablockProgressionDimension
   End Get
   Set(ByVal Value As String)
    ablockProgressionDimension = Value
   End Set
  End Property
#End Region

  ''' <summary>
  ''' ainlineProgressionDimension is independent of ablockProgressionDimension; setting one leaves
  ''' the other unchanged.
  ''' </summary>
  Private ainlineProgressionDimension As String
  <Category("Style"), DescriptionAttribute("The style:inlineProgressionDimension attribute specifies the distance between the start edge and the end edge of the content rectangle produced by an element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property inlineProgressionDimension() As String
   Get
    ' These are the same five entries in the same order as blockProgressionDimension, so reading
    ' either property leaves an identical list.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("inherit")
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return ainlineProgressionDimension
   End Get
   Set(ByVal Value As String)
    ainlineProgressionDimension = Value
   End Set
  End Property

  ''' <summary>
  ''' acontentHeight stores the text for contentHeight; it is not linked to acontentWidth.
  ''' </summary>
  Private acontentHeight As String
  <Category("Style"), DescriptionAttribute("The style:contentHeight attribute alters the size of the background image."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property contentHeight() As String
   Get
    ' Six entries are added. The units come in the order px, em, %, while contentWidth adds %, px,
    ' em, so the unit order shown depends on which of the two was read last.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("scale-to-fit")
     .Add("inherit")
     .Add("px")
     .Add("em")
     .Add("%")
    End With
    Return acontentHeight
   End Get
   Set(ByVal Value As String)
    acontentHeight = Value
   End Set
  End Property

  ''' <summary>
  ''' acontentWidth holds contentWidth's text exactly as set.
  ''' </summary>
  Private acontentWidth As String
  <Category("Style"), DescriptionAttribute("The style:contentWidth attribute alters the size of the background image."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property contentWidth() As String
   Get
    ' Again six entries: auto, scale-to-fit and inherit, then the units in the order %, px, em.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("scale-to-fit")
     .Add("inherit")
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return acontentWidth
   End Get
   Set(ByVal Value As String)
    acontentWidth = Value
   End Set
  End Property

  ''' <summary>
  ''' adirection keeps the direction text; no check limits it to ltr or rtl.
  ''' </summary>
  Private adirection As String
  <Category("Style"), DescriptionAttribute("The style:direction attribute specifies the direction in which text is rendered."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property direction() As String
   Get
    ' Three entries result, ltr and rtl followed by inherit.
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

  ''' <summary>
  ''' adisplay keeps the display text as set.
  ''' </summary>
  Private adisplay As String
  ''' <summary>
  ''' The Category is Display, so the grid groups this with backgroundColor, backgroundFrame,
  ''' backgroundImage, opacity and visibility, not with the Style entries around it. The #Region
  ''' markers have no effect on that grouping.
  ''' </summary>
  <Category("Display"), DescriptionAttribute("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property display() As String
   Get
    ' Three entries, auto, none and inherit, replace whatever was in the shared list.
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

  ''' <summary>
  ''' adisplayAlign holds the alignment text; it is independent of textAlign.
  ''' </summary>
  Private adisplayAlign As String
  <Category("Style"), DescriptionAttribute("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property displayAlign() As String
   Get
    ' Five entries result, with auto first and inherit last.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("before")
     .Add("center")
     .Add("after")
     .Add("inherit")
    End With
    Return adisplayAlign
   End Get
   Set(ByVal Value As String)
    adisplayAlign = Value
   End Set
  End Property

  ''' <summary>
  ''' aendIndent stores the end indent text, separate from astartIndent.
  ''' </summary>
  Private aendIndent As String
  <Category("Style"), DescriptionAttribute("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property endIndent() As String
   Get
    ' endIndent offers no auto. Its four entries come in the order inherit, px, em, %, whereas
    ' startIndent lists inherit, %, px, em.
    With Form.Dropper.Items
     .Clear()
     .Add("inherit")
     .Add("px")
     .Add("em")
     .Add("%")
    End With
    Return aendIndent
   End Get
   Set(ByVal Value As String)
    aendIndent = Value
   End Set
  End Property

  ''' <summary>
  ''' aflip holds the flip text as set.
  ''' </summary>
  Private aflip As String
  <Category("Style"), DescriptionAttribute("The style:flip attribute causes the pixels of the background image associated with an element to be flipped vertically or horizontally."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property flip() As String
   Get
    ' Four entries are added and inherit is not among them, unlike most style lists in this class.
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inlineProgression")
     .Add("blockProgression")
     .Add("both")
    End With
    Return aflip
   End Get
   Set(ByVal Value As String)
    aflip = Value
   End Set
  End Property

  ''' <summary>
  ''' afont holds a font name as a plain string.
  ''' </summary>
  Private afont As String
  ''' <summary>
  ''' No list is filled here, so reading font leaves Form.Dropper unchanged. The setter does not
  ''' check that the named font exists.
  ''' </summary>
  <Category("Style"), DescriptionAttribute("The style:font attribute specifies the name of a font to use when rendering the text associated with an element. If the font is unavailable, the XML document is considered invalid."), Editor(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> Public Property font() As String
   Get
    Return afont
   End Get
   Set(ByVal Value As String)
    ' The string is kept as given, including Nothing or an empty string.
    afont = Value
   End Set
  End Property

  ''' <summary>
  ''' afontSize keeps a size keyword or a typed length as one string.
  ''' </summary>
  Private afontSize As String
  <Category("Style"), DescriptionAttribute("The style:fontSize attribute specifies the size of the font."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property fontSize() As String
   Get
    ' Thirteen entries are added: three units, seven absolute size keywords from xx-small to
    ' xx-large, smaller and larger, then inherit (3 + 7 + 2 + 1 = 13).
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

  ''' <summary>
  ''' afontStyle holds the style keyword or any other string set.
  ''' </summary>
  Private afontStyle As String
  <Category("Style"), DescriptionAttribute("The style:fontStyle attribute specifies the style of the font used for rendering text."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property fontStyle() As String
   Get
    ' Six entries are added, ending with inherit.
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

#Region "BORDER"
  ''' <summary>
  ''' aborder holds the shorthand border text; it is not parsed into width, style and color.
  ''' </summary>
  Private aborder As String
  ''' <summary>
  ''' The border properties use PropertyBorderDialog and leave Form.Dropper untouched. border and
  ''' the four edge properties are separate fields, so setting border does not change borderAfter,
  ''' borderBefore, borderEnd or borderStart, and the reverse holds too.
  ''' </summary>
  <Category("Style"), DescriptionAttribute("The style:border attribute sets the width, style, and color properties for the four borders simultaneously."), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> Public Property border() As String
   Get
    Return aborder
   End Get
   Set(ByVal Value As String)
    aborder = Value
   End Set
  End Property
  ''' <summary>
  ''' The border getter returns aborder alone. After borderAfter is set, reading border still gives
  ''' whatever border itself was last set to.
  ''' </summary>
  Private aborderAfter As String
  <Category("Style"), DescriptionAttribute("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area."), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> Public Property borderAfter() As String
   Get
    Return aborderAfter
   End Get
   Set(ByVal Value As String)
    aborderAfter = Value
   End Set
  End Property
  ''' <summary>
  ''' aborderBefore is written only by the borderBefore setter.
  ''' </summary>
  Private aborderBefore As String
  <Category("Style"), DescriptionAttribute("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area."), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> Public Property borderBefore() As String
   Get
    Return aborderBefore
   End Get
   Set(ByVal Value As String)
    aborderBefore = Value
   End Set
  End Property
  ''' <summary>
  ''' aborderEnd is written only by the borderEnd setter.
  ''' </summary>
  Private aborderEnd As String
  <Category("Style"), DescriptionAttribute("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area."), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> Public Property borderEnd() As String
   Get
    Return aborderEnd
   End Get
   Set(ByVal Value As String)
    aborderEnd = Value
   End Set
  End Property
  ''' <summary>
  ''' aborderStart is written only by the borderStart setter.
  ''' </summary>
  Private aborderStart As String
  <Category("Style"), DescriptionAttribute("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area."), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> Public Property borderStart() As String
   Get
    Return aborderStart
   End Get
   Set(ByVal Value As String)
    aborderStart = Value
   End Set
  End Property
#End Region

  ''' <summary>
  ''' abreakAfter and abreakBefore are separate. Setting one leaves the other at its previous value,
  ''' or Nothing.
  ''' </summary>
  Private abreakAfter As String
  <Category("Style"), DescriptionAttribute("The style:breakAfter attribute forces a line break after an element if set to the value line."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property breakAfter() As String
   Get
    ' Three entries are added: auto, line, inherit. breakBefore builds the same list in the same
    ' order.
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

  ''' <summary>
  ''' abreakBefore keeps the value set for breakBefore.
  ''' </summary>
  Private abreakBefore As String
  <Category("Style"), DescriptionAttribute("The style:breakBefore attribute forces a line break before an element if set to the value line."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property breakBefore() As String
   Get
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

  ''' <summary>
  ''' acolor keeps a color as text.
  ''' </summary>
  Private acolor As String
  ''' <summary>
  ''' color and backgroundColor use PropertyColorDialog and do not touch Form.Dropper. The value is
  ''' stored as a string, not as a Color.
  ''' </summary>
  <Category("Style"), DescriptionAttribute("The style:color attribute sets the foreground color of an element."), Editor(GetType(PropertyColorDialog), GetType(UITypeEditor))> Public Property color() As String
   Get
    Return acolor
   End Get
   Set(ByVal Value As String)
    ' The text is stored with no conversion or validation, so later reads return exactly this
    ' string.
    acolor = Value
   End Set
  End Property

  ''' <summary>
  ''' acrop holds the crop value as a single string.
  ''' </summary>
  Private acrop As String
  <Category("Style"), DescriptionAttribute("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property crop() As String
   Get
    ' Only auto is offered; a sub-rectangle has to reach the setter as typed text.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
    End With
    Return acrop
   End Get
   Set(ByVal Value As String)
    acrop = Value
   End Set
  End Property

#Region "Background"
  ''' <summary>
  ''' abackgroundColor is independent of acolor; setting one does not change the other.
  ''' </summary>
  Private abackgroundColor As String
  ''' <summary>
  ''' Although it sits in the Background region, this property's Category is Display, so the grid
  ''' lists it there.
  ''' </summary>
  <Category("Display"), DescriptionAttribute("The style:backgroundColor attribute is used to set or animate the color of the background of an element."), Editor(GetType(PropertyColorDialog), GetType(UITypeEditor))> Public Property backgroundColor() As String
   Get
    Return abackgroundColor
   End Get
   Set(ByVal Value As String)
    abackgroundColor = Value
   End Set
  End Property

  ''' <summary>
  ''' abackgroundFrame holds the frame text as set.
  ''' </summary>
  Private abackgroundFrame As String
  <Category("Display"), DescriptionAttribute("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property backgroundFrame() As String
   Get
    ' Only inherit is listed; a frame index is never among the choices.
    With Form.Dropper.Items
     .Clear()
     .Add("inherit")
    End With
    Return abackgroundFrame
   End Get
   Set(ByVal Value As String)
    abackgroundFrame = Value
   End Set
  End Property

  ''' <summary>
  ''' abackgroundImage keeps a path or reference as plain text.
  ''' </summary>
  Private abackgroundImage As String
  ''' <summary>
  ''' Like font, this uses PropertyBrowseDialog, and its getter leaves Form.Dropper unchanged.
  ''' </summary>
  <Category("Display"), DescriptionAttribute("The style:backgroundImage attribute sets the image to be rendered in the background of an element."), Editor(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> Public Property backgroundImage() As String
   Get
    Return abackgroundImage
   End Get
   Set(ByVal Value As String)
    ' No check is made that the stored path exists or resolves.
    abackgroundImage = Value
   End Set
  End Property

  ''' <summary>
  ''' abackgroundPositionHorizontal keeps a keyword or typed length.
  ''' </summary>
  Private abackgroundPositionHorizontal As String
  <Category("Style"), DescriptionAttribute("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property backgroundPositionHorizontal() As String
   Get
    ' Seven entries are added: left, right, center, inherit, then px, em, %.
    With Form.Dropper.Items
     .Clear()
     .Add("left")
     .Add("right")
     .Add("center")
     .Add("inherit")
     .Add("px")
     .Add("em")
     .Add("%")
    End With
    Return abackgroundPositionHorizontal
   End Get
   Set(ByVal Value As String)
    abackgroundPositionHorizontal = Value
   End Set
  End Property
  ''' <summary>
  ''' abackgroundPositionVertical is a separate field from the horizontal one.
  ''' </summary>
  Private abackgroundPositionVertical As String
  <Category("Style"), DescriptionAttribute("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property backgroundPositionVertical() As String
   Get
    ' The seven entries match the horizontal list except that top and bottom replace left and
    ' right.
    With Form.Dropper.Items
     .Clear()
     .Add("top")
     .Add("bottom")
     .Add("center")
     .Add("inherit")
     .Add("px")
     .Add("em")
     .Add("%")
    End With
    Return abackgroundPositionVertical
   End Get
   Set(ByVal Value As String)
    abackgroundPositionVertical = Value
   End Set
  End Property

  ''' <summary>
  ''' abackgroundRepeat holds the repeat keyword or other text.
  ''' </summary>
  Private abackgroundRepeat As String
  <Category("Style"), DescriptionAttribute("The style:backgroundRepeat attribute specifies whether a background image should be repeated or not."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property backgroundRepeat() As String
   Get
    ' Three entries are added: repeat, no-repeat, inherit.
    With Form.Dropper.Items
     .Clear()
     .Add("repeat")
     .Add("no-repeat")
     .Add("inherit")
    End With
    Return abackgroundRepeat
   End Get
   Set(ByVal Value As String)
    abackgroundRepeat = Value
   End Set
  End Property
#End Region

  ''' <summary>
  ''' alinefeedTreatment stores the linefeed keyword text.
  ''' </summary>
  Private alinefeedTreatment As String
  <Category("Style"), DescriptionAttribute("The style:linefeedTreatment attribute specifies how linefeeds are treated when text is formatted."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property linefeedTreatment() As String
   Get
    ' Five entries are added, with inherit last.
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

  ''' <summary>
  ''' alineHeight keeps a keyword or a typed length.
  ''' </summary>
  Private alineHeight As String
  <Category("Style"), DescriptionAttribute("The style:lineHeight attribute determines the height of child elements that are positioned in a line area."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property lineHeight() As String
   Get
    ' Five entries result: auto, %, px, em, inherit. textAltitude, textDepth, width,
    ' HorizontalPosition, VerticalPosition and height add the same five in this order.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("%")
     .Add("px")
     .Add("em")
     .Add("inherit")
    End With
    Return alineHeight
   End Get
   Set(ByVal Value As String)
    alineHeight = Value
   End Set
  End Property

#Region "Navigation"
  ''' <summary>
  ''' anavDown holds the chosen target or keyword as a single string.
  ''' </summary>
  Private anavDown As String
  <Category("Navigation"), DescriptionAttribute("The style:navDown attribute specifies which elements receive the focus when a down event is received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navDown() As String
   Get
    ' The fixed keywords none and inherit go in first. GetObjectsList then receives the same
    ' Form.Dropper, so anything it adds follows those two. Clear has to stay first, or the
    ' previous property's items remain in front. Every direction property except navIndex uses
    ' this sequence.
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inherit")
     ' Inside the With block only the dot-prefixed lines act on Items. This is an ordinary call
     ' that passes Form.Editor and Form.Dropper, not Form.Styles as style does.
     Form.GetObjectsList(Form.Editor, Form.Dropper)
    End With
    ' The returned value is not checked against the entries added above.
    Return anavDown
   End Get
   Set(ByVal Value As String)
    anavDown = Value
   End Set
  End Property

  ''' <summary>
  ''' anavIndex holds the index text; it is not converted to a number.
  ''' </summary>
  Private anavIndex As String
  ''' <summary>
  ''' navIndex does not call GetObjectsList and offers only auto and none, with no inherit.
  ''' </summary>
  <Category("Navigation"), DescriptionAttribute("The style:navIndex attribute defines the order which elements receive focus when up, down, left, or right events are received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navIndex() As String
   Get
    ' Two entries result, auto and none.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("none")
    End With
    Return anavIndex
   End Get
   Set(ByVal Value As String)
    anavIndex = Value
   End Set
  End Property

  ''' <summary>
  ''' anavLeft is independent of the other navigation fields.
  ''' </summary>
  Private anavLeft As String
  <Category("Navigation"), DescriptionAttribute("The style:navLeft attribute specifies which elements receive the focus when a left event is received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navLeft() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inherit")
     ' The list holds the two keywords plus whatever GetObjectsList adds. If that call adds three
     ' entries, Count is 5.
     Form.GetObjectsList(Form.Editor, Form.Dropper)
    End With
    Return anavLeft
   End Get
   Set(ByVal Value As String)
    anavLeft = Value
   End Set
  End Property

  ''' <summary>
  ''' anavLeftDown keeps its own value, separate from navLeft and navDown.
  ''' </summary>
  Private anavLeftDown As String
  <Category("Navigation"), DescriptionAttribute("The style:navLeftDown attribute specifies which elements receive the focus when a left-down event is received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navLeftDown() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inherit")
     ' This repeats navDown's sequence: clear, none, inherit, then GetObjectsList.
     Form.GetObjectsList(Form.Editor, Form.Dropper)
    End With
    Return anavLeftDown
   End Get
   Set(ByVal Value As String)
    anavLeftDown = Value
   End Set
  End Property

  ''' <summary>
  ''' anavLeftUp is written only by the navLeftUp setter.
  ''' </summary>
  Private anavLeftUp As String
  <Category("Navigation"), DescriptionAttribute("The style:navLeftUp attribute specifies which elements receive the focus when a left-up event is received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navLeftUp() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inherit")
     Form.GetObjectsList(Form.Editor, Form.Dropper)
    End With
    Return anavLeftUp
   End Get
   Set(ByVal Value As String)
    anavLeftUp = Value
   End Set
  End Property

  ''' <summary>
  ''' anavRight holds the right-navigation value as set.
  ''' </summary>
  Private anavRight As String
  <Category("Navigation"), DescriptionAttribute("The style:navRight attribute specifies which elements receive the focus when a right event is received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navRight() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inherit")
     Form.GetObjectsList(Form.Editor, Form.Dropper)
    End With
    Return anavRight
   End Get
   Set(ByVal Value As String)
    anavRight = Value
   End Set
  End Property

  ''' <summary>
  ''' anavRightDown is written only by the navRightDown setter.
  ''' </summary>
  Private anavRightDown As String
  <Category("Navigation"), DescriptionAttribute("The style:navRightDown attribute specifies which elements receive the focus when a right-down event is received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navRightDown() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inherit")
     Form.GetObjectsList(Form.Editor, Form.Dropper)
    End With
    Return anavRightDown
   End Get
   Set(ByVal Value As String)
    anavRightDown = Value
   End Set
  End Property

  ''' <summary>
  ''' anavRightUp is written only by the navRightUp setter.
  ''' </summary>
  Private anavRightUp As String
  <Category("Navigation"), DescriptionAttribute("The style:navRightUp attribute specifies which elements receive the focus when a right-up event is received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navRightUp() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inherit")
     Form.GetObjectsList(Form.Editor, Form.Dropper)
    End With
    Return anavRightUp
   End Get
   Set(ByVal Value As String)
    anavRightUp = Value
   End Set
  End Property

  ''' <summary>
  ''' anavUp holds the up-navigation value as set.
  ''' </summary>
  Private anavUp As String
  <Category("Navigation"), DescriptionAttribute("The style:navUp attribute specifies which elements receive the focus when an up event is received from the user."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property navUp() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("none")
     .Add("inherit")
    End With
    ' Here the call sits after End With rather than inside it. Form.Dropper is written out in
    ' full, so the list gets the same items in the same order as in the other direction
    ' properties.
    Form.GetObjectsList(Form.Editor, Form.Dropper)
    Return anavUp
   End Get
   Set(ByVal Value As String)
    ' As in the other navigation setters, the value is stored without checking it against the
    ' object list.
    anavUp = Value
   End Set
  End Property
#End Region

  ''' <summary>
  ''' aopacity stores the alpha as text; it is not converted to a number.
  ''' </summary>
  Private aopacity As String
  <Category("Display"), DescriptionAttribute("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property opacity() As String
   Get
    ' Only inherit is listed, so a numeric alpha has to reach the setter as typed text.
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

#Region "Padding"
  ''' <summary>
  ''' apadding holds the shorthand padding text as one string.
  ''' </summary>
  Private apadding As String
  ''' <summary>
  ''' padding and the four edge paddings are independent fields. Setting padding does not update
  ''' paddingAfter, paddingBefore, paddingEnd or paddingStart.
  ''' </summary>
  <Category("Style"), DescriptionAttribute("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property padding() As String
   Get
    ' Four entries result: inherit, %, px, em. The four edge paddings and startIndent build this
    ' same list.
    With Form.Dropper.Items
     .Clear()
     .Add("inherit")
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return apadding
   End Get
   Set(ByVal Value As String)
    apadding = Value
   End Set
  End Property

  ''' <summary>
  ''' apaddingAfter changes only through paddingAfter.
  ''' </summary>
  Private apaddingAfter As String
  <Category("Style"), DescriptionAttribute("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property paddingAfter() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("inherit")
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return apaddingAfter
   End Get
   Set(ByVal Value As String)
    apaddingAfter = Value
   End Set
  End Property

  ''' <summary>
  ''' apaddingBefore changes only through paddingBefore.
  ''' </summary>
  Private apaddingBefore As String
  <Category("Style"), DescriptionAttribute("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property paddingBefore() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("inherit")
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return apaddingBefore
   End Get
   Set(ByVal Value As String)
    apaddingBefore = Value
   End Set
  End Property

  ''' <summary>
  ''' apaddingEnd changes only through paddingEnd.
  ''' </summary>
  Private apaddingEnd As String
  <Category("Style"), DescriptionAttribute("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property paddingEnd() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("inherit")
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return apaddingEnd
   End Get
   Set(ByVal Value As String)
    apaddingEnd = Value
   End Set
  End Property
  ''' <summary>
  ''' apaddingStart changes only through paddingStart.
  ''' </summary>
  Private apaddingStart As String
  <Category("Style"), DescriptionAttribute("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property paddingStart() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("inherit")
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return apaddingStart
   End Get
   Set(ByVal Value As String)
    apaddingStart = Value
   End Set
  End Property
#End Region

  ''' <summary>
  ''' aposition holds the positioning keyword as set.
  ''' </summary>
  Private aposition As String
  ''' <summary>
  ''' The Category is Positioning, together with width, height, HorizontalPosition,
  ''' VerticalPosition and zIndex. Nothing here ties those values to the one chosen for position.
  ''' </summary>
  <Category("Positioning"), DescriptionAttribute("The style:position attribute determines whether the x- and y-coordinates of elements are positioned relative to the parent element, or to their computed position in normal document flow."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property position() As String
   Get
    ' Four entries are added: static, relative, absolute, inherit.
    With Form.Dropper.Items
     .Clear()
     .Add("static")
     .Add("relative")
     .Add("absolute")
     .Add("inherit")
    End With
    Return aposition
   End Get
   Set(ByVal Value As String)
    aposition = Value
   End Set
  End Property

  ''' <summary>
  ''' ascaling keeps the scaling text.
  ''' </summary>
  Private ascaling As String
  <Category("Style"), DescriptionAttribute("The style:scaling attribute specifies whether or not elements are resized to preserve the aspect ratio."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property scaling() As String
   Get
    ' Three entries are added: uniform, non-uniform, inherit.
    With Form.Dropper.Items
     .Clear()
     .Add("uniform")
     .Add("non-uniform")
     .Add("inherit")
    End With
    Return ascaling
   End Get
   Set(ByVal Value As String)
    ascaling = Value
   End Set
  End Property

  ''' <summary>
  ''' astartIndent is separate from aendIndent.
  ''' </summary>
  Private astartIndent As String
  <Category("Style"), DescriptionAttribute("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property startIndent() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("inherit")
     .Add("%")
     .Add("px")
     .Add("em")
    End With
    Return astartIndent
   End Get
   Set(ByVal Value As String)
    astartIndent = Value
   End Set
  End Property

  ''' <summary>
  ''' asuppressAtLineBreak holds the keyword text.
  ''' </summary>
  Private asuppressAtLineBreak As String
  <Category("Style"), DescriptionAttribute("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property suppressAtLineBreak() As String
   Get
    ' Four entries are added, from auto to inherit.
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

  ''' <summary>
  ''' atextAlign holds the alignment text.
  ''' </summary>
  Private atextAlign As String
  <Category("Style"), DescriptionAttribute("The style:textAlign attribute specifies the horizontal alignment of text."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property textAlign() As String
   Get
    ' The entry end here is a string in the list; it has no connection to the [End] property.
    With Form.Dropper.Items
     .Clear()
     .Add("start")
     .Add("center")
     .Add("end")
     .Add("inherit")
    End With
    Return atextAlign
   End Get
   Set(ByVal Value As String)
    atextAlign = Value
   End Set
  End Property

  ''' <summary>
  ''' atextAltitude keeps a keyword or a typed length.
  ''' </summary>
  Private atextAltitude As String
  <Category("Style"), DescriptionAttribute("The style:textAltitude attribute specifies the distance between the dominant baseline and the before edge of the content rectangle of an inline area."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property textAltitude() As String
   Get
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

  ''' <summary>
  ''' atextDepth is independent of atextAltitude.
  ''' </summary>
  Private atextDepth As String
  <Category("Style"), DescriptionAttribute("The style:textDepth attribute specifies the distance between the dominant baseline and the after edge of the content rectangle of an inline area."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property textDepth() As String
   Get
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

  ''' <summary>
  ''' atextIndent holds the first-line indent text.
  ''' </summary>
  Private atextIndent As String
  <Category("Style"), DescriptionAttribute("The style:textIndent attribute specifies the amount of indentation to apply to the first line area of an element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property textIndent() As String
   Get
    ' textIndent offers no auto; its four entries are %, px, em, inherit.
    With Form.Dropper.Items
     .Clear()
     .Add("%")
     .Add("px")
     .Add("em")
     .Add("inherit")
    End With
    Return atextIndent
   End Get
   Set(ByVal Value As String)
    atextIndent = Value
   End Set
  End Property

  ''' <summary>
  ''' avisibility holds the visibility keyword.
  ''' </summary>
  Private avisibility As String
  <Category("Display"), DescriptionAttribute("The style:visibility attribute determines whether an element is visible or not."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property visibility() As String
   Get
    ' Three entries are added: visible, hidden, inherit.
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

  ''' <summary>
  ''' awhiteSpaceCollapse is a String, so Nothing, "false", "true" and "inherit" are all distinct
  ''' values.
  ''' </summary>
  Private awhiteSpaceCollapse As String
  <Category("Style"), DescriptionAttribute("The style:whiteSpaceCollapse attribute specifies how consecutive white space is handled when text is rendered."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property whiteSpaceCollapse() As String
   Get
    With Form.Dropper.Items
     .Clear()
     ' whiteSpaceCollapse keeps "false" and "true" as strings rather than a Boolean, so it can
     ' also hold inherit, which enabled and pointer cannot.
     .Add("false")
     .Add("true")
     .Add("inherit")
    End With
    Return awhiteSpaceCollapse
   End Get
   Set(ByVal Value As String)
    awhiteSpaceCollapse = Value
   End Set
  End Property

  ''' <summary>
  ''' awhiteSpaceTreatment holds the treatment keyword.
  ''' </summary>
  Private awhiteSpaceTreatment As String
  <Category("Style"), DescriptionAttribute("The style:whiteSpaceTreatment attribute determines how white space is handled when formatting text."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property whiteSpaceTreatment() As String
   Get
    ' Six entries are added, ending with inherit.
    With Form.Dropper.Items
     .Clear()
     .Add("ignore")
     .Add("preserve")
     .Add("ignore-before")
     .Add("ignore-after")
     .Add("ignore-around")
     .Add("inherit")
    End With
    Return awhiteSpaceTreatment
   End Get
   Set(ByVal Value As String)
    awhiteSpaceTreatment = Value
   End Set
  End Property

  ''' <summary>
  ''' awidth holds the width text; it is not tied to position.
  ''' </summary>
  Private awidth As String
  <Category("Positioning"), DescriptionAttribute("The style:width attribute determines the width of the content of an element."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property width() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("%")
     .Add("px")
     .Add("em")
     .Add("inherit")
    End With
    Return awidth
   End Get
   Set(ByVal Value As String)
    awidth = Value
   End Set
  End Property

  ''' <summary>
  ''' awrapOption keeps the wrap keyword.
  ''' </summary>
  Private awrapOption As String
  <Category("Style"), DescriptionAttribute("The style:wrapOption attribute determines whether or not to perform automatic line breaking when rendering text."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property wrapOption() As String
   Get
    ' Three entries are added, with no-wrap listed before wrap.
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

  ''' <summary>
  ''' awritingMode holds the mode text.
  ''' </summary>
  Private awritingMode As String
  <Category("Style"), DescriptionAttribute("The style:writingMode attribute determines the progression directions of areas produced by elements."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property writingMode() As String
   Get
    ' Four entries are added: three direction codes, then inherit.
    With Form.Dropper.Items
     .Clear()
     .Add("lr-tb")
     .Add("rl-tb")
     .Add("tb-rl")
     .Add("inherit")
    End With
    Return awritingMode
   End Get
   Set(ByVal Value As String)
    awritingMode = Value
   End Set
  End Property
#End Region

#Region "Positioning"
  Private ax As String
  ''' <summary>
  ''' The property is named HorizontalPosition, but its description and its field ax refer to
  ''' style:x. VerticalPosition with ay matches style:y in the same way.
  ''' </summary>
  <Category("Positioning"), DescriptionAttribute("The style:x attribute determines the horizontal position of the element relative to its parent if it is positioned absolutely."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property HorizontalPosition() As String
   Get
    ' The same five entries as width are added, so the grid offers identical choices for both.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("%")
     .Add("px")
     .Add("em")
     .Add("inherit")
    End With
    Return ax
   End Get
   Set(ByVal Value As String)
    ax = Value
   End Set
  End Property

  ''' <summary>
  ''' ay backs VerticalPosition, just as ax backs HorizontalPosition.
  ''' </summary>
  Private ay As String
  <Category("Positioning"), DescriptionAttribute("The style:y attribute determines the vertical position of the element relative to its parent if it is positioned absolutely."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property VerticalPosition() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("%")
     .Add("px")
     .Add("em")
     .Add("inherit")
    End With
    Return ay
   End Get
   Set(ByVal Value As String)
    ay = Value
   End Set
  End Property

  ''' <summary>
  ''' azIndex stores the order as text; it is not parsed into an integer.
  ''' </summary>
  Private azIndex As String
  ''' <summary>
  ''' Only auto and inherit are offered; a numeric stacking order has to reach the setter as typed
  ''' text.
  ''' </summary>
  <Category("Positioning"), DescriptionAttribute("The style:zIndex attribute determines the composition order of overlapping elements, if and only if those elements are positioned absolutely."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property zIndex() As String
   Get
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("inherit")
    End With
    Return azIndex
   End Get
   Set(ByVal Value As String)
    azIndex = Value
   End Set
  End Property

  ''' <summary>
  ''' aheight holds the height text.
  ''' </summary>
  Private aheight As String
  ''' <summary>
  ''' The setter stores a height whatever position holds, although the description limits the
  ''' attribute to absolute positioning.
  ''' </summary>
  <Category("Positioning"), DescriptionAttribute("The style:height attribute specifies the content height of an element if the positioning is absolute."), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property height() As String
   Get
    ' The five entries match those of width and of the two position properties.
    With Form.Dropper.Items
     .Clear()
     .Add("auto")
     .Add("%")
     .Add("px")
     .Add("em")
     .Add("inherit")
    End With
    Return aheight
   End Get
   Set(ByVal Value As String)
    aheight = Value
   End Set
  End Property
#End Region

  ''' <summary>
  ''' abase holds the base URI text; it is not resolved or validated.
  ''' </summary>
  Private abase As String
  ''' <summary>
  ''' XmlBase and XmlLang have no Editor and fill no list, so reading them leaves Form.Dropper
  ''' unchanged.
  ''' </summary>
  <Category("xml"), DescriptionAttribute("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> Public Property XmlBase() As String
   Get
    Return abase
   End Get
   Set(ByVal Value As String)
    abase = Value
   End Set
  End Property

  ''' <summary>
  ''' alang holds the language tag text as set.
  ''' </summary>
  Private alang As String
  <Category("xml"), DescriptionAttribute("The xml:lang attribute specifies the language or locale of the content.")> Public Property XmlLang() As String
   Get
    Return alang
   End Get
   Set(ByVal Value As String)
    alang = Value
   End Set
  End Property

  ''' <summary>
  ''' aspace backs space.
  ''' </summary>
  Private aspace As String
  ''' <summary>
  ''' space has no Editor attribute, yet its getter still touches Form.Dropper, unlike XmlBase and
  ''' XmlLang.
  ''' </summary>
  <Category("xml"), DescriptionAttribute("The xml:space attribute specifies how whitespace is treated.")> Public Property space() As String
   Get
    ' The With block only clears the list. As with dur, reading space leaves Form.Dropper.Items
    ' with a Count of zero.
    With Form.Dropper.Items
     .Clear()
    End With
    Return aspace
   End Get
   Set(ByVal Value As String)
    ' The value is stored as given and returned unchanged by the next read.
    aspace = Value
   End Set
  End Property
 End Class
