' Holds the attribute values of an animate markup element so a designer property grid can edit
' them. Each public property wraps one private field, and its setter stores whatever it is given
' without checking it. The Category, Description and EditorAttribute attributes tell the grid how
' to group, explain and edit each property. Until set, Boolean properties read False and String
' properties read Nothing. Getters of properties edited through PropertyDropDownDialog have a side
' effect: they clear the shared Form.Dropper.Items and refill it with that property's suggested
' values, so the list holds whatever the most recent list-filling getter put there. The
' directional navigation getters also call Form.GetObjectsList after adding their keywords, so
' their lists reach beyond the fixed entries.
Imports System.ComponentModel
Imports System.Drawing.Design

''' <summary>
''' Declares no constructor and no methods besides the property accessors. A new instance starts
''' with every field at its default, and no member reads another member's field, so related
''' attributes such as x and anchor are stored independently.
''' </summary>
Public Class animate
    ''' <summary>
    ''' The private field behind additive. Within this class it is written only by the setter below
    ''' and read only by the getter.
    ''' </summary>
    Private aadditive As String
    <Category("Animation")> _
    <Description("The additive attributes specifies whether to use additive animation or not.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property additive() As String
        Get
            ' Form.Dropper is shared by every list-filling getter, so Clear has to come first.
            ' Without it, the entries of whichever property was read before would stay in the
            ' list, and sum and replace would be appended after them.
            With Form.Dropper.Items
                .Clear()
                .Add("sum")
                .Add("replace")
            End With
            ' Returns the stored value unchanged. It need not be sum or replace, because the
            ' setter accepts any string.
            Return aadditive
        End Get
        Set(ByVal Value As String)
            ' Nothing is compared against the suggested entries, so an empty string, Nothing or an
            ' unlisted word is stored exactly as given.
            aadditive = Value
        End Set
    End Property

    ''' <summary>
    ''' Like additive, calcMode keeps its value in a plain String field and offers a fixed two-item
    ''' list.
    ''' </summary>
    Private acalcMode As String
    <Category("Animation")> _
    <Description("The calcMode attribute specifies the interpolation mode of the animation.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property calcMode() As String
        Get
            ' Adds discrete and then linear, and the list shows them in that order.
            With Form.Dropper.Items
                .Clear()
                .Add("discrete")
                .Add("linear")
            End With
            Return acalcMode
        End Get
        Set(ByVal Value As String)
            acalcMode = Value
        End Set
    End Property

    ''' <summary>
    ''' id has no EditorAttribute, so its getter never touches Form.Dropper and the grid edits it as
    ''' ordinary text. No uniqueness is checked here, so two instances may hold the same id.
    ''' </summary>
    Private aid As String
    <Category("Identification")> _
    <Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> _
    Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal Value As String)
            aid = Value
        End Set
    End Property

    ''' <summary>
    ''' The State properties are plain Booleans with no editor attribute. Each starts at False, so
    ''' from the value alone an attribute that was never set cannot be told apart from one
    ''' explicitly set to False.
    ''' </summary>
    Private aactioned As Boolean
    <Category("State")> _
    <Description("The state:actioned attribute is used to query the actioned property associated with an element.")> _
    Public Property actioned() As Boolean
        Get
            Return aactioned
        End Get
        Set(ByVal Value As Boolean)
            aactioned = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored the same way as actioned. Whether the description says modify or query makes no
    ''' difference to how the class treats the flag.
    ''' </summary>
    Private aenabled As Boolean
    <Category("State")> _
    <Description("The state:enabled attribute is used to modify the enabled property associated with an element.")> _
    Public Property enabled() As Boolean
        Get
            Return aenabled
        End Get
        Set(ByVal Value As Boolean)
            aenabled = Value
        End Set
    End Property

    Private aforeground As Boolean
    <Category("State")> _
    <Description("The state:foreground attribute is used to modify the foreground property associated with an element.")> _
    Public Property foreground() As Boolean
        Get
            Return aforeground
        End Get
        Set(ByVal Value As Boolean)
            aforeground = Value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean with no side effects in either accessor. Reading it leaves the shared dropdown
    ''' list as it was.
    ''' </summary>
    Private afocused As Boolean
    <Category("State")> _
    <Description("The state:focused attribute is used to modify the focused property associated with an element.")> _
    Public Property focused() As Boolean
        Get
            Return afocused
        End Get
        Set(ByVal Value As Boolean)
            afocused = Value
        End Set
    End Property

    ''' <summary>
    ''' Completes the group of five State flags before the style attributes; value, further down, is
    ''' a sixth Boolean in the same category.
    ''' </summary>
    Private apointer As Boolean
    <Category("State")> _
    <Description("The state:pointer attribute is used to query the pointer property associated with an element.")> _
    Public Property pointer() As Boolean
        Get
            Return apointer
        End Get
        Set(ByVal Value As Boolean)
            apointer = Value
        End Set
    End Property

    ''' <summary>
    ''' Field behind anchor. It starts as Nothing, and the dropdown getter returns Nothing until a
    ''' value is assigned.
    ''' </summary>
    Private aanchor As String
    <Category("Style")> _
    <Description("The style:anchor attribute is used to control how the style:x, style:y, style:width, and style:height attributes are converted into the XSL traits: top-position, left-position, right-position, and bottom-position.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property anchor() As String
        Get
            ' Fills the list with nine fixed positions in this order. For example, reading anchor
            ' and then backgroundColor leaves these nine entries in Form.Dropper, because the
            ' color getter never touches the list.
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
            Return aanchor
        End Get
        Set(ByVal Value As String)
            aanchor = Value
        End Set
    End Property

    ''' <summary>
    ''' backgroundColor is edited through PropertyColorDialog, but its value is still kept as a
    ''' String, so the class stores whatever text that dialog assigns, word for word.
    ''' </summary>
    Private abackgroundColor As String
    <Category("Display")> _
    <Description("The style:backgroundColor attribute is used to set or animate the color of the background of an element.")> _
    <EditorAttribute(GetType(PropertyColorDialog), GetType(UITypeEditor))> _
    Public Property backgroundColor() As String
        Get
            Return abackgroundColor
        End Get
        Set(ByVal Value As String)
            abackgroundColor = Value
        End Set
    End Property

    Private abackgroundFrame As String
    <Category("Display")> _
    <Description("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property backgroundFrame() As String
        Get
            ' Offers only inherit. A frame index has to be typed as text, and the setter stores it
            ' as a String without parsing it as a number.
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
    ''' Edited through PropertyBrowseDialog. The getter does no list work, so it returns exactly
    ''' what was last assigned.
    ''' </summary>
    Private abackgroundImage As String
    <Category("Display")> _
    <Description("The style:backgroundImage attribute sets the image to be rendered in the background of an element.")> _
    <EditorAttribute(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> _
    Public Property backgroundImage() As String
        Get
            Return abackgroundImage
        End Get
        Set(ByVal Value As String)
            abackgroundImage = Value
        End Set
    End Property

    Private abackgroundPositionHorizontal As String
    <Category("Style")> _
    <Description("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property backgroundPositionHorizontal() As String
        Get
            ' Mixes position keywords with the bare unit names px, em and %. These entries are
            ' only unit text, and no numeric part is supplied here.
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

    Private abackgroundPositionVertical As String
    <Category("Style")> _
    <Description("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property backgroundPositionVertical() As String
        Get
            ' The vertical counterpart of the horizontal list: top and bottom replace left and
            ' right, and the other five entries are the same and in the same order.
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

    Private ablockProgressionDimension As String
    <Category("Style")> _
    <Description("The style:blockProgressionDimension attribute specifies distance between before-edges and after-edges.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property blockProgressionDimension() As String
        Get
            ' Puts the keywords auto and inherit before the units. Here % comes before px and em,
            ' unlike the background position lists.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("inherit")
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

    ''' <summary>
    ''' The border properties are edited through PropertyBorderDialog and each holds one combined
    ''' string. The class does not split it into width, style and color, and setting border does not
    ''' change the four edge fields.
    ''' </summary>
    Private aborder As String
    <Category("Style")> _
    <Description("The style:border attribute sets the width, style, and color properties for the four borders simultaneously.")> _
    <EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    Public Property border() As String
        Get
            Return aborder
        End Get
        Set(ByVal Value As String)
            aborder = Value
        End Set
    End Property

    ''' <summary>
    ''' The attributes are listed in a different order here than on border, but the grid looks each
    ''' one up by type, so the order does not change the grouping, the description or the editor.
    ''' </summary>
    Private aborderAfter As String
    <EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area.")> _
    Public Property borderAfter() As String
        Get
            Return aborderAfter
        End Get
        Set(ByVal Value As String)
            aborderAfter = Value
        End Set
    End Property

    Private aborderBefore As String
    <EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    <Description("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area.")> _
    <Category("Style")> _
    Public Property borderBefore() As String
        Get
            Return aborderBefore
        End Get
        Set(ByVal Value As String)
            aborderBefore = Value
        End Set
    End Property

    ''' <summary>
    ''' Same storage and editor as borderAfter. None of the four edge borders is derived from border
    ''' or from one another.
    ''' </summary>
    Private aborderEnd As String
    <Category("Style")> _
    <Description("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area.")> _
    <EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    Public Property borderEnd() As String
        Get
            Return aborderEnd
        End Get
        Set(ByVal Value As String)
            aborderEnd = Value
        End Set
    End Property

    Private aborderStart As String
    <EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    <Description("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area.")> _
    <Category("Style")> _
    Public Property borderStart() As String
        Get
            Return aborderStart
        End Get
        Set(ByVal Value As String)
            aborderStart = Value
        End Set
    End Property

    ''' <summary>
    ''' Edited through the color dialog like backgroundColor, and likewise kept as text with no list
    ''' side effect.
    ''' </summary>
    Private acolor As String
    <EditorAttribute(GetType(PropertyColorDialog), GetType(UITypeEditor))> _
    <Description("The style:color attribute sets the foreground color of an element.")> _
    <Category("Style")> _
    Public Property color() As String
        Get
            Return acolor
        End Get
        Set(ByVal Value As String)
            acolor = Value
        End Set
    End Property

    ''' <summary>
    ''' Shares its six entries with contentWidth, but here they end px, em, % while contentWidth
    ''' ends %, px, em. That order is the only difference between the two lists.
    ''' </summary>
    Private acontentHeight As String
    <Description("The style:contentHeight attribute alters the size of the background image.")> _
    <Category("Style")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property contentHeight() As String
        Get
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

    Private acontentWidth As String
    <Category("Style")> _
    <Description("The style:contentWidth attribute alters the size of the background image.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property contentWidth() As String
        Get
            ' Refilled on every read of contentWidth, so repeated reads give the same six entries
            ' rather than piling up duplicates, because Clear runs first each time.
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

    Private acrop As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource.")> _
    Public Property crop() As String
        Get
            ' Offers only auto. The dimensions of a sub-rectangle have to be typed as free text,
            ' which the setter stores without parsing.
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

    Private adisplay As String
    <Category("Display")> _
    <Description("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property display() As String
        Get
            ' Three keywords: auto, none and inherit. No unit names, since this attribute is not a
            ' length.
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

    Private adisplayAlign As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element.")> _
    <Category("Style")> _
    Public Property displayAlign() As String
        Get
            ' Adds five alignment keywords. before and after are listed around center in reading
            ' order, and inherit comes last.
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

    Private aendIndent As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle.")> _
    <Category("Style")> _
    Public Property endIndent() As String
        Get
            ' Has no auto: the list starts with inherit and then offers the three unit names.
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

    Private aflip As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:flip attribute causes the pixels of the background image associated with an element to be flipped vertically or horizontally.")> _
    <Category("Style")> _
    Public Property flip() As String
        Get
            ' Four fixed keywords with no inherit entry, unlike most lists in this class.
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
    ''' font uses the browse editor rather than a dropdown. The getter returns the stored name, and
    ''' nothing here checks whether that font exists.
    ''' </summary>
    Private afont As String
    <Category("Style")> _
    <Description("The style:font attribute specifies the name of a font to use when rendering the text associated with an element. If the font is unavailable, the XML document is considered invalid.")> _
    <EditorAttribute(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> _
    Public Property font() As String
        Get
            Return afont
        End Get
        Set(ByVal Value As String)
            afont = Value
        End Set
    End Property

    Private afontSize As String
    <Category("Style")> _
    <Description("The style:fontSize attribute specifies the size of the font.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property fontSize() As String
        Get
            ' Thirteen entries: three unit names, then seven absolute size keywords from xx-small
            ' to xx-large, two relative keywords, and inherit last.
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

    Private afontStyle As String
    <Category("Style")> _
    <Description("The style:fontStyle attribute specifies the style of the font used for rendering text.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property fontStyle() As String
        Get
            ' Six entries, with inherit last as in most of the other keyword lists.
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

    Private aheight As String
    <Category("Positioning")> _
    <Description("The style:height attribute specifies the content height of an element if the positioning is absolute.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property height() As String
        Get
            ' height is grouped under Positioning with width, x, y and zIndex, and offers the same
            ' five entries as width, in the same order.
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

    Private ainlineProgressionDimension As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:inlineProgressionDimension attribute specifies the distance between the start edge and the end edge of the content rectangle produced by an element.")> _
    <Category("Style")> _
    Public Property inlineProgressionDimension() As String
        Get
            ' Same five entries, in the same order, as blockProgressionDimension.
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

    Private alineHeight As String
    <Category("Style")> _
    <Description("The style:lineHeight attribute determines the height of child elements that are positioned in a line area.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property lineHeight() As String
        Get
            ' Same entries as height. Because every list-filling getter rebuilds the whole list,
            ' changing one list here does not affect any other property.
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

    ''' <summary>
    ''' Field behind navDown. Like every other string field it is Nothing until assigned, whatever
    ''' the dropdown shows.
    ''' </summary>
    Private anavDown As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:navDown attribute specifies which elements receive the focus when a down event is received from the user.")> _
    <Category("Navigation")> _
    Public Property navDown() As String
        Get
            ' The fixed keywords are added before the object list. Reversing the two steps would
            ' let this Clear erase whatever GetObjectsList puts into Dropper.
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' Takes Form.Editor and the shared Dropper, so the rest of the list depends on the
            ' editor's state at the moment this getter runs, not on anything stored in this class.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavDown
        End Get
        Set(ByVal Value As String)
            anavDown = Value
        End Set
    End Property

    Private anavIndex As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:navIndex attribute defines the order which elements receive focus when up, down, left, or right events are received from the user.")> _
    <Category("Navigation")> _
    Public Property navIndex() As String
        Get
            ' Unlike the directional navigation properties, navIndex does not call GetObjectsList,
            ' so only auto and none are offered.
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
    ''' Eight directional properties (navDown, navLeft, navLeftDown, navLeftUp, navRight,
    ''' navRightDown, navRightUp, navUp) share this exact getter body. A change to one of their
    ''' lists usually has to be repeated in the other seven.
    ''' </summary>
    Private anavLeft As String
    <Category("Navigation")> _
    <Description("The style:navLeft attribute specifies which elements receive the focus when a left event is received from the user.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navLeft() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' Runs again on every read of navLeft. Reading the property several times repeats the
            ' call, and each time the list is rebuilt from the editor as it is then.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavLeft
        End Get
        Set(ByVal Value As String)
            anavLeft = Value
        End Set
    End Property

    Private anavLeftDown As String
    <Description("The style:navLeftDown attribute specifies which elements receive the focus when a left-down event is received from the user.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Category("Navigation")> _
    Public Property navLeftDown() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' As with navLeft, the Clear block runs before this call, so the object list follows
            ' none and inherit.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavLeftDown
        End Get
        Set(ByVal Value As String)
            anavLeftDown = Value
        End Set
    End Property

    Private anavLeftUp As String
    <Description("The style:navLeftUp attribute specifies which elements receive the focus when a left-up event is received from the user.")> _
    <Category("Navigation")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navLeftUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavLeftUp
        End Get
        Set(ByVal Value As String)
            anavLeftUp = Value
        End Set
    End Property

    Private anavRight As String
    <Description("The style:navRight attribute specifies which elements receive the focus when a right event is received from the user.")> _
    <Category("Navigation")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navRight() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' The call passes the same shared Dropper as every other getter, so only one
            ' property's list can be held at a time.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavRight
        End Get
        Set(ByVal Value As String)
            anavRight = Value
        End Set
    End Property

    Private anavRightDown As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:navRightDown attribute specifies which elements receive the focus when a right-down event is received from the user.")> _
    <Category("Navigation")> _
    Public Property navRightDown() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavRightDown
        End Get
        Set(ByVal Value As String)
            anavRightDown = Value
        End Set
    End Property

    Private anavRightUp As String
    <Description("The style:navRightUp attribute specifies which elements receive the focus when a right-up event is received from the user.")> _
    <Category("Navigation")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navRightUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' The getter's return value is the stored field alone. Nothing from GetObjectsList is
            ' written back into anavRightUp.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavRightUp
        End Get
        Set(ByVal Value As String)
            anavRightUp = Value
        End Set
    End Property

    Private anavUp As String
    <Category("Navigation")> _
    <Description("The style:navUp attribute specifies which elements receive the focus when an up event is received from the user.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' navUp is the last of the eight directional getters that rebuild the list from the
            ' editor.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavUp
        End Get
        Set(ByVal Value As String)
            anavUp = Value
        End Set
    End Property

    Private aopacity As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element.")> _
    <Category("Display")> _
    Public Property opacity() As String
        Get
            ' Offers only inherit. An alpha value is typed and stored as a string, with no range
            ' check.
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

    Private apadding As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively.")> _
    <Category("Style")> _
    Public Property padding() As String
        Get
            ' padding and its four edge variants offer the same four entries in the same order. A
            ' combined padding value is not split into the edge fields, which stay independent.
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

    Private apaddingAfter As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area.")> _
    <Category("Style")> _
    Public Property paddingAfter() As String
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

    Private apaddingBefore As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area.")> _
    <Category("Style")> _
    Public Property paddingBefore() As String
        Get
            ' Identical list to paddingAfter. The before and after fields are set and read
            ' separately.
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

    Private apaddingEnd As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area.")> _
    <Category("Style")> _
    Public Property paddingEnd() As String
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

    Private apaddingStart As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area.")> _
    <Category("Style")> _
    Public Property paddingStart() As String
        Get
            ' paddingStart closes the padding group. All five padding getters list inherit first
            ' and then the units.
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

    Private astartIndent As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element.")> _
    <Category("Style")> _
    Public Property startIndent() As String
        Get
            ' Same four entries as endIndent, so the start and end indents offer the same choices.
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

    Private atextAlign As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:textAlign attribute specifies the horizontal alignment of text.")> _
    <Category("Style")> _
    Public Property textAlign() As String
        Get
            ' Three alignment keywords and inherit. Plain left and right are not offered.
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

    Private atextAltitude As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:textAltitude attribute specifies the distance between the dominant baseline and the before edge of the content rectangle of an inline area.")> _
    <Category("Style")> _
    Public Property textAltitude() As String
        Get
            ' textAltitude and textDepth fill identical lists, starting with auto and ending with
            ' inherit.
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

    Private atextDepth As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:textDepth attribute specifies the distance between the dominant baseline and the after edge of the content rectangle of an inline area.")> _
    Public Property textDepth() As String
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

    Private atextIndent As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:textIndent attribute specifies the amount of indentation to apply to the first line area of an element.")> _
    <Category("Style")> _
    Public Property textIndent() As String
        Get
            ' No auto entry here: the list has the three unit names followed by inherit.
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

    Private avisibility As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Category("Display")> _
    <Description("The style:visibility attribute determines whether an element is visible or not.")> _
    Public Property visibility() As String
        Get
            ' Three entries: visible, hidden and inherit.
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

    Private awidth As String
    <Category("Positioning")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:width attribute determines the width of the content of an element.")> _
    Public Property width() As String
        Get
            ' Same five entries as height, so width and height offer matching choices.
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

    Private awrapOption As String
    <Description("The style:wrapOption attribute determines whether or not to perform automatic line breaking when rendering text.")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Category("Style")> _
    Public Property wrapOption() As String
        Get
            ' Lists no-wrap before wrap, followed by inherit.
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

    Private ax As String
    <Category("Positioning")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:x attribute determines the horizontal position of the element relative to its parent if it is positioned absolutely.")> _
    Public Property x() As String
        Get
            ' x and y share the width and height list. A chosen unit entry still stores only the
            ' unit text.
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

    Private ay As String
    <Description("The style:y attribute determines the vertical position of the element relative to its parent if it is positioned absolutely.")> _
    <Category("Positioning")> _
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property y() As String
        Get
            ' Same list as x. The two positions are stored in separate fields and never read
            ' together here.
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

    Private azIndex As String
    <EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    <Description("The style:zIndex attribute determines the composition order of overlapping elements, if and only if those elements are positioned absolutely.")> _
    <Category("Positioning")> _
    Public Property zIndex() As String
        Get
            ' Offers only auto and inherit. A numeric stacking order is stored as text and is not
            ' compared with any other element's value.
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
    ''' Another State flag, declared after the style attributes but in the same State category as
    ''' actioned and the others above.
    ''' </summary>
    Private avalue As Boolean
    <Category("State")> _
    <Description("The state:value attribute is used to modify the value property associated with an element.")> _
    Public Property value() As Boolean
        Get
            Return avalue
        End Get
        Set(ByVal Value As Boolean)
            ' Visual Basic names are case-insensitive, so inside this setter the parameter Value
            ' hides the property value. The assignment therefore copies the incoming argument, not
            ' the property's current value.
            avalue = Value
        End Set
    End Property

    ''' <summary>
    ''' base is free text with no editor. Nothing here resolves or checks it as a URI.
    ''' </summary>
    Private abase As String
    <Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
    <Category("xml")> _
    Public Property base() As String
        Get
            Return abase
        End Get
        Set(ByVal Value As String)
            abase = Value
        End Set
    End Property

    Private alang As String
    ''' <summary>
    ''' lang is stored as given, and no language or locale code is checked.
    ''' </summary>
    <Category("xml")> _
    <Description("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property lang() As String
        Get
            Return alang
        End Get
        Set(ByVal Value As String)
            alang = Value
        End Set
    End Property

    ''' <summary>
    ''' space has no EditorAttribute, yet its getter still clears the shared list.
    ''' </summary>
    Private aspace As String
    <Description("The xml:space attribute specifies how whitespace is treated.")> _
    <Category("xml")> _
    Public Property space() As String
        Get
            ' Clears without adding anything, so after space is read Form.Dropper.Items stays
            ' empty until another list-filling getter runs.
            With Form.Dropper.Items
                .Clear()
            End With
            Return aspace
        End Get
        Set(ByVal Value As String)
            aspace = Value
        End Set
    End Property

End Class
