' Holds the attribute values of one object element as properties and exposes them to a property
' grid through Category, Description and Editor attributes. Every setter stores its value in a
' private backing field without checking it, so text outside any offered list is kept as given.
' Many getters also clear the shared Form.Dropper list and refill it with candidate entries before
' returning the field. Reading a property therefore changes that list, and the list holds whatever
' the last getter that touched it left there. Fields start as Nothing, and enabled as False, until
' something assigns them.
Imports System.ComponentModel

''' <summary>
''' Properties are independent of one another: setting position to absolute, for example, changes
''' nothing about how PositionX, PositionY or zIndex are stored or which entries their getters
''' offer.
''' </summary>
Public Class _object
    ''' <summary>
    ''' Backs the _class property. Like every string field here it stays Nothing until the setter
    ''' runs, so a reader must treat Nothing as "attribute not set".
    ''' </summary>
    Private aclassA As String
    Private acontent, aid, asrc As String
    Private aenabled As Boolean
    ''' <summary>
    ''' One backing field per property, each named with an "a" prefix before the property name. No
    ''' field is shared between two properties.
    ''' </summary>
    Private astyle, aanchor, abackgroundColor, abackgroundFrame, abackgroundImage, abackgroundPositionHorizontal, abackgroundPositionVertical, abackgroundRepeat, ablockProgressionDimension, aborder, aborderAfter, aborderBefore, aborderEnd, aborderStart, abreakAfter, abreakBefore, acontentHeight, acontentWidth As String
    Private acrop, adisplay, adisplayAlign, aendIndent, aflip, aheight, ainlineProgressionDimension, aopacity, apadding, apaddingAfter As String
    ''' <summary>
    ''' ax and ay back PositionX and PositionY. Their field names keep the short x and y form used
    ''' in the descriptions, while the public property names do not.
    ''' </summary>
    Private apaddingBefore, apaddingEnd, apaddingStart, aposition, ascaling, astartIndent, asuppressAtLineBreak, avisibility, awidth, ax, ay, azIndex As String
    ''' <summary>
    ''' abase backs BaseUri, not a property named base. atype backs the bracketed [type] property.
    ''' </summary>
    Private atype, abase, alang, aspace As String
    ''' <summary>
    ''' Class is a reserved word in Visual Basic, so this property carries a leading underscore. The
    ''' getter does not touch Form.Dropper, so reading it leaves the shared list as it was.
    ''' </summary>
    <System.ComponentModel.Category("Identification"), ComponentModel.Description("The class attribute is specifies list of style classes that may be referenced by XPath.")> _
    Public Property _class() As System.String
        Get
            Return aclassA
        End Get
        Set(ByVal Value As System.String)
            aclassA = Value
        End Set
    End Property
    ''' <summary>
    ''' References another object by name. Unlike the fixed lists below, the candidates are built at
    ''' read time from the objects known to Form.Editor, so the list follows the current document
    ''' each time the value is read.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The content attribute indicates that an object element references another object. This allows objects to be reused."), _
    System.ComponentModel.Category("Element")> _
    Public Property content() As System.String
        Get
            ' Clearing first means entries left by an earlier getter, for example the nine anchor
            ' values, do not mix with the object names about to be added.
            Form.Dropper.Items.Clear()
            ' GetObjectsList receives both the editor and the list to fill. The returned field is
            ' independent of what it adds, so a content value naming an object that no longer
            ' exists is still returned unchanged.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return acontent
        End Get
        Set(ByVal Value As System.String)
            acontent = Value
        End Set
    End Property
    <ComponentModel.Description("The id attribute can be used with an element to associate a unique identity with that specific element."), _
    ComponentModel.Category("Identification")> _
    Public Property id() As System.String
        Get
            Return aid
        End Get
        Set(ByVal Value As System.String)
            aid = Value
        End Set
    End Property
    ''' <summary>
    ''' Edited with the browse editor rather than the drop-down one. The getter still clears
    ''' Form.Dropper but adds nothing, so after reading src the shared list is empty.
    ''' </summary>
    <ComponentModel.Category("Element"), _
    ComponentModel.Editor(GetType(PropertyBrowseDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The src attribute supplies a URI parameter to an object element.")> _
    Public Property src() As System.String
        Get
            Form.Dropper.Items.Clear()
            Return asrc
        End Get
        Set(ByVal Value As System.String)
            asrc = Value
        End Set
    End Property
    ''' <summary>
    ''' The only Boolean property, so an unset value reads as False rather than Nothing. False
    ''' cannot be told apart from "not set". No Editor attribute is given.
    ''' </summary>
    <ComponentModel.Category("State"), _
    ComponentModel.Description("The state:enabled attribute is used to modify the enabled property associated with an element.")> _
    Public Property enabled() As System.Boolean
        Get
            Return aenabled
        End Get
        Set(ByVal Value As System.Boolean)
            aenabled = Value
        End Set
    End Property
    ''' <summary>
    ''' Candidates come from Form.Styles through GetObjectStyles rather than from a fixed list. The
    ''' styles available are those present when the getter runs.
    ''' </summary>
    <ComponentModel.Category("Style"), _
    ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style attribute associates an element with one or more style elements.")> _
    Public Property style() As System.String
        Get
            Form.Dropper.Items.Clear()
            ' Depends on the Clear just before it for the same reason as in content: without it,
            ' style names would be appended to whatever list the last getter built.
            Form.GetObjectStyles(Form.Styles, Form.Dropper)
            Return astyle
        End Get
        Set(ByVal Value As System.String)
            astyle = Value
        End Set
    End Property
    ''' <summary>
    ''' Offers nine fixed entries, added in alphabetical order. The setter does not restrict the
    ''' value to them.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:anchor attribute is used to control how the style:x, style:y, style:width, and style:height attributes are converted into the XSL traits: top-position, left-position, right-position, and bottom-position.")> _
    Public Property anchor() As System.String
        Get
            ' Each list-filling getter starts with Clear, because every drop-down property shares
            ' this one Form.Dropper list. Dropping the Clear would pile this property's entries
            ' onto the previous ones each time it is read.
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("center")
            Form.Dropper.Items.Add("centerAfter")
            Form.Dropper.Items.Add("centerBefore")
            Form.Dropper.Items.Add("endAfter")
            Form.Dropper.Items.Add("endBefore")
            Form.Dropper.Items.Add("endCenter")
            Form.Dropper.Items.Add("startAfter")
            Form.Dropper.Items.Add("startBefore")
            Form.Dropper.Items.Add("startCenter")
            Return aanchor
        End Get
        Set(ByVal Value As System.String)
            aanchor = Value
        End Set
    End Property
    ''' <summary>
    ''' Edited with the color editor and never touches Form.Dropper. The color is kept as a string
    ''' in whatever form that editor or the caller assigns.
    ''' </summary>
    <Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:backgroundColor attribute is used to set or animate the color of the background of an element."), _
    ComponentModel.Category("Display")> _
    Public Property backgroundColor() As System.String
        Get
            Return abackgroundColor
        End Get
        Set(ByVal Value As System.String)
            abackgroundColor = Value
        End Set
    End Property
    ''' <summary>
    ''' Expects a frame index. The only fixed candidate is inherit, so any number has to be typed
    ''' rather than picked.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Display"), _
    ComponentModel.Description("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element.")> _
    Public Property backgroundFrame() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Return abackgroundFrame
        End Get
        Set(ByVal Value As System.String)
            abackgroundFrame = Value
        End Set
    End Property
    ''' <summary>
    ''' Uses the browse editor like src. Unlike src, its getter does not clear Form.Dropper, so
    ''' reading it leaves the previous property's entries in the list.
    ''' </summary>
    <Editor(GetType(PropertyBrowseDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:backgroundImage attribute sets the image to be rendered in the background of an element."), _
    ComponentModel.Category("Display")> _
    Public Property backgroundImage() As System.String
        Get
            Return abackgroundImage
        End Get
        Set(ByVal Value As System.String)
            abackgroundImage = Value
        End Set
    End Property
    ''' <summary>
    ''' Offers keywords first, then the bare unit tokens px, em and %. Those tokens are separate
    ''' entries, and nothing in this class joins them to a number, so picking "px" alone stores just
    ''' "px".
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element."), _
    ComponentModel.Category("Style")> _
    Public Property backgroundPositionHorizontal() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("left")
            Form.Dropper.Items.Add("right")
            Form.Dropper.Items.Add("center")
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Form.Dropper.Items.Add("%")
            Return abackgroundPositionHorizontal
        End Get
        Set(ByVal Value As System.String)
            abackgroundPositionHorizontal = Value
        End Set
    End Property
    ''' <summary>
    ''' Mirrors backgroundPositionHorizontal, with top and bottom in place of left and right. The
    ''' rest of the list is the same, in the same order.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element."), _
    ComponentModel.Category("Style")> _
    Public Property backgroundPositionVertical() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("top")
            Form.Dropper.Items.Add("bottom")
            Form.Dropper.Items.Add("center")
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Form.Dropper.Items.Add("%")
            Return abackgroundPositionVertical
        End Get
        Set(ByVal Value As System.String)
            abackgroundPositionVertical = Value
        End Set
    End Property
    ''' <summary>
    ''' Three fixed entries. A stored value is returned exactly as set, including case, because no
    ''' normalizing is done.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:backgroundRepeat attribute specifies whether a background image should be repeated or not."), _
    ComponentModel.Category("Style")> _
    Public Property backgroundRepeat() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("repeat")
            Form.Dropper.Items.Add("no-repeat")
            Form.Dropper.Items.Add("inherit")
            Return abackgroundRepeat
        End Get
        Set(ByVal Value As System.String)
            abackgroundRepeat = Value
        End Set
    End Property
    ''' <summary>
    ''' Offers auto and inherit, then the unit tokens, with % placed before px and em. The position
    ''' of entries in the list is simply the order of these Add calls.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:blockProgressionDimension attribute specifies distance between before-edges and after-edges.")> _
    Public Property blockProgressionDimension() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return ablockProgressionDimension
        End Get
        Set(ByVal Value As System.String)
            ablockProgressionDimension = Value
        End Set
    End Property
    ''' <summary>
    ''' The shorthand border and the four edge-specific properties all use PropertyBorderDialog.
    ''' None of their getters touch Form.Dropper. The shorthand and edge values are stored
    ''' separately, and setting one does not change another.
    ''' </summary>
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
     ComponentModel.Description("The style:border attribute sets the width, style, and color properties for the four borders simultaneously.")> _
    Public Property border() As System.String
        Get
            Return aborder
        End Get
        Set(ByVal Value As System.String)
            aborder = Value
        End Set
    End Property
    ''' <summary>
    ''' Same editor and plain getter as border. Only the backing field and the description differ
    ''' across the after, before, end and start edges.
    ''' </summary>
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area.")> _
    Public Property borderAfter() As System.String
        Get
            Return aborderAfter
        End Get
        Set(ByVal Value As System.String)
            aborderAfter = Value
        End Set
    End Property
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
     ComponentModel.Description("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area.")> _
    Public Property borderBefore() As System.String
        Get
            Return aborderBefore
        End Get
        Set(ByVal Value As System.String)
            aborderBefore = Value
        End Set
    End Property
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
     ComponentModel.Description("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area.")> _
    Public Property borderEnd() As System.String
        Get
            Return aborderEnd
        End Get
        Set(ByVal Value As System.String)
            aborderEnd = Value
        End Set
    End Property
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area."), _
    ComponentModel.Category("Style")> _
    Public Property borderStart() As System.String
        Get
            Return aborderStart
        End Get
        Set(ByVal Value As System.String)
            aborderStart = Value
        End Set
    End Property
    ''' <summary>
    ''' breakAfter and breakBefore offer the same three entries in the same order, so a change to
    ''' one list usually belongs in the other.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:breakAfter attribute forces a line break after an element if set to the value line."), _
    ComponentModel.Category("Style")> _
    Public Property breakAfter() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("line")
            Form.Dropper.Items.Add("inherit")
            Return abreakAfter
        End Get
        Set(ByVal Value As System.String)
            abreakAfter = Value
        End Set
    End Property
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:breakBefore attribute forces a line break before an element if set to the value line."), _
    ComponentModel.Category("Style")> _
    Public Property breakBefore() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("line")
            Form.Dropper.Items.Add("inherit")
            Return abreakBefore
        End Get
        Set(ByVal Value As System.String)
            abreakBefore = Value
        End Set
    End Property
    ''' <summary>
    ''' contentHeight adds px, em, % while contentWidth adds %, px, em. The drop-downs of these two
    ''' paired properties therefore show the units in different orders.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:contentHeight attribute alters the size of the background image."), _
    ComponentModel.Category("Style")> _
    Public Property contentHeight() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("scale-to-fit")
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Form.Dropper.Items.Add("%")
            Return acontentHeight
        End Get
        Set(ByVal Value As System.String)
            acontentHeight = Value
        End Set
    End Property
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:contentWidth attribute alters the size of the background image."), _
    ComponentModel.Category("Style")> _
    Public Property contentWidth() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("scale-to-fit")
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return acontentWidth
        End Get
        Set(ByVal Value As System.String)
            acontentWidth = Value
        End Set
    End Property
    ''' <summary>
    ''' The only fixed candidate is auto. Any sub-rectangle dimensions must be typed, and they are
    ''' stored as one unparsed string.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource."), _
    ComponentModel.Category("Style")> _
    Public Property crop() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Return acrop
        End Get
        Set(ByVal Value As System.String)
            acrop = Value
        End Set
    End Property
    ''' <summary>
    ''' Three fixed entries. Setting none here has no effect on visibility or any other property of
    ''' this class.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Display"), _
    ComponentModel.Description("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer.")> _
    Public Property display() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("none")
            Form.Dropper.Items.Add("inherit")
            Return adisplay
        End Get
        Set(ByVal Value As System.String)
            adisplay = Value
        End Set
    End Property
    ''' <summary>
    ''' Five entries, with auto first and inherit last.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element.")> _
    Public Property displayAlign() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("before")
            Form.Dropper.Items.Add("center")
            Form.Dropper.Items.Add("after")
            Form.Dropper.Items.Add("inherit")
            Return adisplayAlign
        End Get
        Set(ByVal Value As System.String)
            adisplayAlign = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike height and width, this list has no auto entry. It has inherit followed by the three
    ''' unit tokens.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle.")> _
    Public Property endIndent() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Form.Dropper.Items.Add("%")
            Return aendIndent
        End Get
        Set(ByVal Value As System.String)
            aendIndent = Value
        End Set
    End Property
    ''' <summary>
    ''' Four fixed entries. both is listed as its own value rather than as a combination of the
    ''' other two.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:flip attribute causes the pixels of the background image associated with an element to be flipped vertically or horizontally.")> _
    Public Property flip() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("none")
            Form.Dropper.Items.Add("inlineProgression")
            Form.Dropper.Items.Add("blockProgression")
            Form.Dropper.Items.Add("both")
            Return aflip
        End Get
        Set(ByVal Value As System.String)
            aflip = Value
        End Set
    End Property
    ''' <summary>
    ''' Grouped under Positioning with width, PositionX, PositionY, zIndex and position. Its list
    ''' puts auto first and inherit last.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Positioning"), _
    ComponentModel.Description("The style:height attribute specifies the content height of an element if the positioning is absolute.")> _
    Public Property height() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Form.Dropper.Items.Add("inherit")
            Return aheight
        End Get
        Set(ByVal Value As System.String)
            aheight = Value
        End Set
    End Property
    ''' <summary>
    ''' Same five entries as blockProgressionDimension, in the same order.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:inlineProgressionDimension attribute specifies the distance between the start edge and the end edge of the content rectangle produced by an element.")> _
    Public Property inlineProgressionDimension() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return ainlineProgressionDimension
        End Get
        Set(ByVal Value As System.String)
            ainlineProgressionDimension = Value
        End Set
    End Property
    ''' <summary>
    ''' The only fixed candidate is inherit, so an alpha value has to be typed. It is stored as a
    ''' string and never checked against any numeric range.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Display"), _
    ComponentModel.Description("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element.")> _
    Public Property opacity() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Return aopacity
        End Get
        Set(ByVal Value As System.String)
            aopacity = Value
        End Set
    End Property
    ''' <summary>
    ''' The shorthand holds all four edges in one string. It is not split into paddingBefore,
    ''' paddingEnd, paddingAfter or paddingStart, and those are not merged back into it.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively.")> _
    Public Property padding() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return apadding
        End Get
        Set(ByVal Value As System.String)
            apadding = Value
        End Set
    End Property
    ''' <summary>
    ''' The four edge padding properties and the shorthand all offer the identical list: inherit, %,
    ''' px, em.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area.")> _
    Public Property paddingAfter() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return apaddingAfter
        End Get
        Set(ByVal Value As System.String)
            apaddingAfter = Value
        End Set
    End Property
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area.")> _
    Public Property paddingBefore() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return apaddingBefore
        End Get
        Set(ByVal Value As System.String)
            apaddingBefore = Value
        End Set
    End Property
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area.")> _
    Public Property paddingEnd() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return apaddingEnd
        End Get
        Set(ByVal Value As System.String)
            apaddingEnd = Value
        End Set
    End Property
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area.")> _
    Public Property paddingStart() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return apaddingStart
        End Get
        Set(ByVal Value As System.String)
            apaddingStart = Value
        End Set
    End Property
    ''' <summary>
    ''' Four entries. Choosing absolute does not change the lists or stored values of PositionX,
    ''' PositionY, width, height or zIndex, although their descriptions refer to absolute
    ''' positioning.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Positioning"), _
    Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Description("The style:position attribute determines whether the x- and y-coordinates of elements are positioned relative to the parent element, or to their computed position in normal document flow.")> _
    Public Property position() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("static")
            Form.Dropper.Items.Add("relative")
            Form.Dropper.Items.Add("absolute")
            Form.Dropper.Items.Add("inherit")
            Return aposition
        End Get
        Set(ByVal Value As System.String)
            aposition = Value
        End Set
    End Property
    ''' <summary>
    ''' Three fixed entries.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:scaling attribute specifies whether or not elements are resized to preserve the aspect ratio.")> _
    Public Property scaling() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("uniform")
            Form.Dropper.Items.Add("non-uniform")
            Form.Dropper.Items.Add("inherit")
            Return ascaling
        End Get
        Set(ByVal Value As System.String)
            ascaling = Value
        End Set
    End Property
    ''' <summary>
    ''' Same list as the padding properties and endIndent: inherit followed by the unit tokens, with
    ''' no auto.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element.")> _
    Public Property startIndent() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("inherit")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Return astartIndent
        End Get
        Set(ByVal Value As System.String)
            astartIndent = Value
        End Set
    End Property
    ''' <summary>
    ''' Four fixed entries, with auto first and inherit last.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Style"), _
    ComponentModel.Description("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area.")> _
    Public Property suppressAtLineBreak() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("suppress")
            Form.Dropper.Items.Add("retain")
            Form.Dropper.Items.Add("inherit")
            Return asuppressAtLineBreak
        End Get
        Set(ByVal Value As System.String)
            asuppressAtLineBreak = Value
        End Set
    End Property
    ''' <summary>
    ''' Three fixed entries. The property is independent of display, so both can be set at once.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Display"), _
    ComponentModel.Description("The style:visibility attribute determines whether an element is visible or not.")> _
    Public Property visibility() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("visible")
            Form.Dropper.Items.Add("hidden")
            Form.Dropper.Items.Add("inherit")
            Return avisibility
        End Get
        Set(ByVal Value As System.String)
            avisibility = Value
        End Set
    End Property
    ''' <summary>
    ''' Same five entries, in the same order, as height, PositionX and PositionY.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Positioning"), _
    ComponentModel.Description("The style:width attribute determines the width of the content of an element.")> _
    Public Property width() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Form.Dropper.Items.Add("inherit")
            Return awidth
        End Get
        Set(ByVal Value As System.String)
            awidth = Value
        End Set
    End Property
    ''' <summary>
    ''' Exposed as PositionX although its description names style:x. The getter offers the same list
    ''' as width.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Positioning"), _
    ComponentModel.Description("The style:x attribute determines the horizontal position of the element relative to its parent if it is positioned absolutely.")> _
    Public Property PositionX() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Form.Dropper.Items.Add("inherit")
            Return ax
        End Get
        Set(ByVal Value As System.String)
            ax = Value
        End Set
    End Property
    ''' <summary>
    ''' Counterpart of PositionX for the y coordinate, backed by ay, with an identical candidate
    ''' list.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Positioning"), _
    ComponentModel.Description("The style:y attribute determines the vertical position of the element relative to its parent if it is positioned absolutely.")> _
    Public Property PositionY() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("%")
            Form.Dropper.Items.Add("px")
            Form.Dropper.Items.Add("em")
            Form.Dropper.Items.Add("inherit")
            Return ay
        End Get
        Set(ByVal Value As System.String)
            ay = Value
        End Set
    End Property
    ''' <summary>
    ''' Only auto and inherit are offered. A numeric stacking order must be typed, and it is kept as
    ''' text.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Positioning"), _
    ComponentModel.Description("The style:zIndex attribute determines the composition order of overlapping elements, if and only if those elements are positioned absolutely.")> _
    Public Property zIndex() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("auto")
            Form.Dropper.Items.Add("inherit")
            Return azIndex
        End Get
        Set(ByVal Value As System.String)
            azIndex = Value
        End Set
    End Property
    ''' <summary>
    ''' Eight fixed media types, added in alphabetical order. A type not in the list can still be
    ''' typed and is stored unchanged.
    ''' </summary>
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
    ComponentModel.Category("Element"), _
    ComponentModel.Description("The type attribute specifies the media type of a resource.")> _
    Public Property [type]() As System.String
        Get
            Form.Dropper.Items.Clear()
            Form.Dropper.Items.Add("application/x-clearrect")
            Form.Dropper.Items.Add("application/x-graphic")
            Form.Dropper.Items.Add("audio/x-wav")
            Form.Dropper.Items.Add("image/cdw")
            Form.Dropper.Items.Add("image/cvi")
            Form.Dropper.Items.Add("image/jpeg")
            Form.Dropper.Items.Add("image/mng")
            Form.Dropper.Items.Add("image/png")
            Return atype
        End Get
        Set(ByVal Value As System.String)
            atype = Value
        End Set
    End Property
    ''' <summary>
    ''' Exposed as BaseUri, backed by abase, for the xml:base attribute. It has no Editor attribute
    ''' and does not touch Form.Dropper.
    ''' </summary>
    <ComponentModel.Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs."), _
    ComponentModel.Category("xml")> _
    Public Property BaseUri() As System.String
        Get
            Return abase
        End Get
        Set(ByVal Value As System.String)
            abase = Value
        End Set
    End Property
    ''' <summary>
    ''' Plain text field with no editor and no list. Any language tag is stored as given.
    ''' </summary>
    <ComponentModel.Category("xml"), _
    ComponentModel.Description("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property lang() As System.String
        Get
            Return alang
        End Get
        Set(ByVal Value As System.String)
            alang = Value
        End Set
    End Property
    ''' <summary>
    ''' Has no Editor attribute, yet its getter still clears Form.Dropper without adding entries.
    ''' Reading it therefore empties the shared list, as src does.
    ''' </summary>
    <ComponentModel.Description("The xml:space attribute specifies how whitespace is treated."), _
    ComponentModel.Category("xml")> _
    Public Property space() As System.String
        Get
            Form.Dropper.Items.Clear()
            Return aspace
        End Get
        Set(ByVal Value As System.String)
            aspace = Value
        End Set
    End Property
End Class
