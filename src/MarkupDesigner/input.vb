' Holds the editable attributes of an input element as String and Boolean properties that a
' property grid can display, grouped by CategoryAttribute and labelled by DescriptionAttribute.
' Each property wraps its own private backing field, and every setter stores what it receives
' without any check. Many getters also rebuild the shared Form.Dropper item list with the choices
' for their attribute before returning the stored value, so after a read the list holds the
' choices of whichever list-filling getter ran last. Properties edited through color, border or
' browse editors, the Boolean state flags and most plain text properties leave that list
' untouched.
Imports System.ComponentModel
Imports System.Drawing.Design

''' <summary>
''' Each instance keeps its own values in its backing fields, but the choice list it fills belongs
''' to Form rather than to the instance, so reading a property on one input object overwrites the
''' list another object's getter left behind.
''' </summary>
Public Class input
#Region "Attributes"

    ''' <summary>
    ''' EditorAttribute pairs this property with PropertyDropDownDialog as its UITypeEditor, while
    ''' the getter below loads Form.Dropper with the key names; the list matches this property only
    ''' if this getter was the last list-filling getter read.
    ''' </summary>
    <DescriptionAttribute("The accessKey attribute specifies the keys that activate either a object, a button, or a hyperlink."), _
       CategoryAttribute("Element"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property accessKey() As String
        Get

            ' The list is rebuilt on every read rather than cached, so reading accessKey twice
            ' still leaves exactly 61 entries, not 122.
            With Form.Dropper.Items
                ' Clearing first keeps entries from a previously read property out of this list;
                ' without it the key names would be appended after, for example, the four mode
                ' choices.
                .Clear()
                ' Every key name in this list ends in a single space, so a value taken from the
                ' list text unchanged is stored as, for example, "VK_ENTER " with that trailing
                ' space included.
                .Add("VK_0 ")
                .Add("VK_1 ")
                .Add("VK_2 ")
                .Add("VK_3 ")
                .Add("VK_4 ")
                .Add("VK_5 ")
                .Add("VK_6 ")
                .Add("VK_7 ")
                .Add("VK_8 ")
                .Add("VK_9 ")
                .Add("VK_A_BUTTON ")
                .Add("VK_ANGLE ")
                .Add("VK_AUDIO ")
                .Add("VK_B_BUTTON ")
                .Add("VK_BACK ")
                .Add("VK_C_BUTTON ")
                .Add("VK_CC ")
                .Add("VK_D_BUTTON ")
                .Add("VK_DOWN ")
                .Add("VK_E_BUTTON ")
                .Add("VK_ENTER ")
                .Add("VK_ESC ")
                .Add("VK_F_BUTTON ")
                .Add("VK_FF ")
                .Add("VK_FR ")
                .Add("VK_G_BUTTON ")
                .Add("VK_H_BUTTON ")
                .Add("VK_I_BUTTON ")
                .Add("VK_J_BUTTON ")
                .Add("VK_K_BUTTON ")
                .Add("VK_L_BUTTON ")
                .Add("VK_LEFT ")
                .Add("VK_LEFTDOWN ")
                .Add("VK_LEFTUP ")
                .Add("VK_MENU ")
                .Add("VK_MOUSE_1 ")
                .Add("VK_MOUSE_2 ")
                .Add("VK_MOUSE_3 ")
                .Add("VK_MOUSE_4 ")
                .Add("VK_MOUSE_5 ")
                .Add("VK_PAUSE ")
                .Add("VK_PLAY ")
                .Add("VK_RESUME ")
                .Add("VK_RIGHT ")
                .Add("VK_RIGHTDOWN ")
                .Add("VK_RIGHTUP ")
                .Add("VK_SF ")
                .Add("VK_SKIP_NEXT ")
                .Add("VK_SKIP_PREV ")
                .Add("VK_SR ")
                .Add("VK_STEP_NEXT ")
                .Add("VK_STEP_PREV ")
                .Add("VK_SUBTITLE ")
                .Add("VK_SUBTITLE_SWITCH ")
                .Add("VK_TAB ")
                .Add("VK_TOP_MENU ")
                .Add("VK_UP ")
                .Add("VK_VECTOR_1 ")
                .Add("VK_VECTOR_2 ")
                .Add("VK_VECTOR_3 ")
                .Add("VK_VECTOR_4 ")
            End With
            ' The stored value is returned whatever the list holds; a value that is not one of the
            ' key names, or Nothing before any assignment, comes back unchanged.
            Return accessKeyX
        End Get


        Set(ByVal Value As String)
            ' No comparison against the list happens here, so any string, including an empty one
            ' or a key name without its trailing space, is kept as given.
            accessKeyX = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts as Nothing, so a new object reports no access key until one is assigned.
    ''' </summary>
    Private accessKeyX As String

    ''' <summary>
    ''' The leading underscore is part of the property name, so a property grid lists it as _class;
    ''' with no editor attribute and no list, the value is typed in freely.
    ''' </summary>
    <DescriptionAttribute("The class attribute is specifies list of style classes that may be referenced by XPath."), _
       CategoryAttribute("Identification")> _
    Public Property _class() As String
        Get
            Return classX
        End Get
        Set(ByVal Value As String)
            classX = Value
        End Set
    End Property

 ''' <summary>
 ''' Holds the class list as one string; nothing splits it into separate class names.
 ''' </summary>
 Private classX As String

    ''' <summary>
    ''' Plain text with no editor; nothing here enforces the uniqueness the description mentions, so
    ''' two input objects can hold the same id.
    ''' </summary>
    <DescriptionAttribute("The id attribute can be used with an element to associate a unique identity with that specific element."), _
       CategoryAttribute("Identification")> _
    Public Property id() As String
        Get
            Return idX
        End Get
        Set(ByVal Value As String)
            idX = Value
        End Set
    End Property

''' <summary>
''' Starts as Nothing until an id is assigned.
''' </summary>
Private idX As String

    ''' <summary>
    ''' Offers four fixed choices, yet the setter still accepts any other string unchanged.
    ''' </summary>
    <DescriptionAttribute("The mode attribute defines the behavior of an input element."), _
       CategoryAttribute("Display"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property mode() As String
        Get

            ' Unlike most lists in this class, the mode list has no "inherit" entry.
            With Form.Dropper.Items
                .Clear()
                .Add("display")
                .Add("multiline")
                .Add("password")
                .Add("singleline")
            End With
            Return modeX
        End Get


        Set(ByVal Value As String)

            ' Stores the raw text; choosing "password" here changes only this field and nothing
            ' else in the object.
            modeX = Value

        End Set
    End Property

Private modeX As String

#End Region

#Region "State Attributes"

    ''' <summary>
    ''' The Boolean state properties have no EditorAttribute and never touch Form.Dropper; a
    ''' property grid offers True and False for them through the standard Boolean conversion.
    ''' </summary>
    <DescriptionAttribute("The state:actioned attribute is used to query the actioned property associated with an element."), _
       CategoryAttribute("State")> _
    Public Property actioned() As Boolean
        Get
            Return actionedX
        End Get
        Set(ByVal Value As Boolean)
            actionedX = Value
        End Set
    End Property

''' <summary>
''' Boolean backing fields start as False, so all five state flags read False on a new object.
''' </summary>
Private actionedX As Boolean


    ''' <summary>
    ''' Independent of the other state flags: setting enabled to False leaves focused and actioned
    ''' as they were.
    ''' </summary>
    <DescriptionAttribute("The state:enabled attribute is used to modify the enabled property associated with an element."), _
       CategoryAttribute("State")> _
    Public Property enabled() As Boolean
        Get
            Return enabledX
        End Get
        Set(ByVal Value As Boolean)
            enabledX = Value
        End Set
    End Property

Private enabledX As Boolean


    ''' <summary>
    ''' No link to enabled is kept here, so focused can be True while enabled is False.
    ''' </summary>
    <DescriptionAttribute("The state:focused attribute is used to modify the focused property associated with an element."), _
       CategoryAttribute("State")> _
    Public Property focused() As Boolean
        Get
            Return focusedX
        End Get
        Set(ByVal Value As Boolean)
            focusedX = Value
        End Set
    End Property

 Private focusedX As Boolean

    ''' <summary>
    ''' Same pattern as the other flags: a stored Boolean with no side effects on get or set.
    ''' </summary>
    <DescriptionAttribute("The state:pointer attribute is used to query the pointer property associated with an element."), _
       CategoryAttribute("State")> _
    Public Property pointer() As Boolean
        Get
            Return pointerX
        End Get
        Set(ByVal Value As Boolean)
            pointerX = Value
        End Set
    End Property

Private pointerX As Boolean

    ''' <summary>
    ''' The setter's parameter has the same name as this property; inside Set that name refers to
    ''' the parameter, so the assignment stores the incoming flag.
    ''' </summary>
    <DescriptionAttribute("The state:value attribute is used to modify the value property associated with an element."), _
       CategoryAttribute("State")> _
    Public Property value() As Boolean
        Get
            Return valueX
        End Get
        Set(ByVal Value As Boolean)
            valueX = Value
        End Set
    End Property

Private valueX As Boolean

#End Region

#Region "Style Attributes"

    ''' <summary>
    ''' Rather than fixed entries, the choices for style come from Form.GetObjectStyles, which
    ''' receives Form.Styles and the list owner.
    ''' </summary>
    <DescriptionAttribute("The style attribute associates an element with one or more style elements."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property style() As String
        Get
            With Form.Dropper.Items
                ' Clearing before the call means the list holds only what GetObjectStyles adds; if
                ' that call adds nothing the list is left empty.
                .Clear()
            End With
            ' Runs after the clear on purpose; placed before it, whatever the call added would be
            ' wiped at once.
            Form.GetObjectStyles(Form.Styles, Form.Dropper)
            Return styleX
            End Get

        Set(ByVal Value As String)
            styleX = Value
        End Set
    End Property

 ''' <summary>
 ''' Holds the chosen style reference as text, defaulting to Nothing.
 ''' </summary>
 Private styleX As String

    ''' <summary>
    ''' Edited through PropertyColorDialog and grouped under Display rather than Style; the getter
    ''' does not touch Form.Dropper, so the list keeps whatever the previous list-filling getter
    ''' left there.
    ''' </summary>
    <DescriptionAttribute("The style:backgroundColor attribute is used to set or animate the color of the background of an element."), _
       CategoryAttribute("Display"), _
       EditorAttribute(GetType(PropertyColorDialog), GetType(UITypeEditor))> _
    Public Property backgroundColor() As String
        Get
            Return backgroundColorX
        End Get
        Set(ByVal Value As String)
            backgroundColorX = Value
        End Set
    End Property

''' <summary>
''' Stores the color as text in whatever form the editor or user supplies; no format is checked.
''' </summary>
Private backgroundColorX As String


    ''' <summary>
    ''' Only "inherit" is offered, so a frame index such as "3" has to be typed, and the setter
    ''' keeps it as the text "3" rather than a number.
    ''' </summary>
    <DescriptionAttribute("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element."), _
       CategoryAttribute("Display"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property backgroundFrame() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
            End With
            Return backgroundFrameX
        End Get
        Set(ByVal Value As String)
            backgroundFrameX = Value
        End Set
    End Property

Private backgroundFrameX As String


    ''' <summary>
    ''' Uses PropertyBrowseDialog and leaves the shared list alone; the stored string is whatever
    ''' the editor or user supplies, with no check that the image exists.
    ''' </summary>
    <DescriptionAttribute("The style:backgroundImage attribute sets the image to be rendered in the background of an element."), _
       CategoryAttribute("Display"), _
       EditorAttribute(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> _
    Public Property backgroundImage() As String
        Get
            Return backgroundImageX
        End Get
        Set(ByVal Value As String)
            backgroundImageX = Value
        End Set
    End Property

Private backgroundImageX As String

    ''' <summary>
    ''' The list mixes keywords with bare unit suffixes; "px", "em" and "%" carry no number, so
    ''' picking one stores just the unit and a value such as "20px" has to be typed.
    ''' </summary>
    <DescriptionAttribute("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property backgroundPositionHorizontal() As String
        Get

            ' After this block the list holds exactly seven entries in this order: left, right,
            ' center, inherit, px, em, %.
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
            Return backgroundPositionHorizontalX
            End Get


        Set(ByVal Value As String)

            backgroundPositionHorizontalX = Value

        End Set
    End Property

 Private backgroundPositionHorizontalX As String

    ''' <summary>
    ''' Mirrors the horizontal position property with top and bottom in place of left and right;
    ''' both lists end with the same five entries.
    ''' </summary>
    <DescriptionAttribute("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property backgroundPositionVertical() As String
        Get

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
            Return backgroundPositionVerticalX
            End Get


        Set(ByVal Value As String)

            backgroundPositionVerticalX = Value

        End Set
    End Property

    Private backgroundPositionVerticalX As String


    ''' <summary>
    ''' Three fixed choices; the getter does not try to pick the current value within the list, it
    ''' only returns the field.
    ''' </summary>
    <DescriptionAttribute("The style:backgroundRepeat attribute specifies whether a background image should be repeated or not."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property backgroundRepeat() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("repeat")
                .Add("no-repeat")
                .Add("inherit")
            End With
            Return backgroundRepeatX
        End Get
        Set(ByVal Value As String)
            backgroundRepeatX = Value
        End Set
    End Property

Private backgroundRepeatX As String


    ''' <summary>
    ''' Offers the same five entries as inlineProgressionDimension in the same order: auto, inherit,
    ''' %, px, em.
    ''' </summary>
    <DescriptionAttribute("The style:blockProgressionDimension attribute specifies distance between before-edges and after-edges."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property blockProgressionDimension() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return blockProgressionDimensionX
        End Get
        Set(ByVal Value As String)
            blockProgressionDimensionX = Value
        End Set
    End Property

Private blockProgressionDimensionX As String

    ''' <summary>
    ''' Uses PropertyBorderDialog and does not touch Form.Dropper; width, style and color are kept
    ''' together in one string, never split into separate fields.
    ''' </summary>
    <DescriptionAttribute("The style:border attribute sets the width, style, and color properties for the four borders simultaneously."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    Public Property border() As String
        Get
            Return borderX
        End Get
        Set(ByVal Value As String)
            borderX = Value
        End Set
    End Property

Private borderX As String


    ''' <summary>
    ''' The four edge borders have their own fields, so setting border does not change borderAfter,
    ''' borderBefore, borderEnd or borderStart, and the reverse holds too.
    ''' </summary>
    <DescriptionAttribute("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    Public Property borderAfter() As String
        Get
            Return borderAfterX
        End Get
        Set(ByVal Value As String)
            borderAfterX = Value
        End Set
    End Property

Private borderAfterX As String

    ''' <summary>
    ''' Same border editor and the same single-string storage as the other border properties.
    ''' </summary>
    <DescriptionAttribute("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    Public Property borderBefore() As String
        Get
            Return borderBeforeX
        End Get
        Set(ByVal Value As String)
            borderBeforeX = Value
        End Set
    End Property

Private borderBeforeX As String


    ''' <summary>
    ''' No list is built here; the stored text is returned as given to the setter.
    ''' </summary>
    <DescriptionAttribute("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    Public Property borderEnd() As String
        Get
            Return borderEndX
        End Get
        Set(ByVal Value As String)
            borderEndX = Value
        End Set
    End Property

Private borderEndX As String

    ''' <summary>
    ''' Last of the edge borders; like the others it starts as Nothing.
    ''' </summary>
    <DescriptionAttribute("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
    Public Property borderStart() As String
        Get
            Return borderStartX
        End Get
        Set(ByVal Value As String)
            borderStartX = Value
        End Set
    End Property

Private borderStartX As String

    ''' <summary>
    ''' breakAfter and breakBefore build identical three-entry lists but keep separate fields, so
    ''' setting one never changes the other.
    ''' </summary>
    <DescriptionAttribute("The style:breakAfter attribute forces a line break after an element if set to the value line."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property breakAfter() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("line")
                .Add("inherit")
            End With
            Return breakAfterX
        End Get
        Set(ByVal Value As String)
            breakAfterX = Value
        End Set
    End Property

Private breakAfterX As String

    ''' <summary>
    ''' Same auto, line, inherit choices as breakAfter.
    ''' </summary>
    <DescriptionAttribute("The style:breakBefore attribute forces a line break before an element if set to the value line."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property breakBefore() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("line")
                .Add("inherit")
            End With
            Return breakBeforeX
        End Get
        Set(ByVal Value As String)
            breakBeforeX = Value
        End Set
    End Property

Private breakBeforeX As String

    ''' <summary>
    ''' Color editor property like backgroundColor, but grouped under Style; it leaves Form.Dropper
    ''' as it was.
    ''' </summary>
    <DescriptionAttribute("The style:color attribute sets the foreground color of an element."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyColorDialog), GetType(UITypeEditor))> _
    Public Property color() As String
        Get
            Return colorX
        End Get
        Set(ByVal Value As String)
            colorX = Value
        End Set
    End Property

Private colorX As String


    ''' <summary>
    ''' Holds the same six entries as contentWidth, but with the units ordered px, em, %, whereas
    ''' contentWidth orders them %, px, em, so the same list position does not hold the same text
    ''' for the two properties.
    ''' </summary>
    <DescriptionAttribute("The style:contentHeight attribute alters the size of the background image."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property contentHeight() As String
        Get

            ' Example: after this block the fourth entry is "px"; after the contentWidth getter
            ' the fourth entry is "%".
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("scale-to-fit")
                .Add("inherit")
                .Add("px")
                .Add("em")
                .Add("%")
            End With
            Return contentHeightX
        End Get
        Set(ByVal Value As String)
            contentHeightX = Value
        End Set
    End Property

Private contentHeightX As String


    ''' <summary>
    ''' Units come before keywords' end here: auto, scale-to-fit, inherit, %, px, em.
    ''' </summary>
    <DescriptionAttribute("The style:contentWidth attribute alters the size of the background image."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property contentWidth() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("scale-to-fit")
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return contentWidthX
        End Get
        Set(ByVal Value As String)
            contentWidthX = Value
        End Set
    End Property

Private contentWidthX As String

    ''' <summary>
    ''' Only "auto" is offered; any sub-rectangle dimensions have to be typed and are stored as one
    ''' string.
    ''' </summary>
    <DescriptionAttribute("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property crop() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
            End With
            Return cropX
        End Get
        Set(ByVal Value As String)
            cropX = Value
        End Set
    End Property

Private cropX As String

    ''' <summary>
    ''' Three fixed choices; values outside them are still stored unchanged.
    ''' </summary>
    <DescriptionAttribute("The style:direction attribute specifies the direction in which text is rendered."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property direction() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("ltr")
                .Add("rtl")
                .Add("inherit")
            End With
            Return directionX
        End Get
        Set(ByVal Value As String)
            directionX = Value
        End Set
    End Property

Private directionX As String

    ''' <summary>
    ''' Grouped under Display; the list holds auto, none and inherit.
    ''' </summary>
    <DescriptionAttribute("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer."), _
       CategoryAttribute("Display"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property display() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("none")
                .Add("inherit")
            End With
            Return displayX
        End Get
        Set(ByVal Value As String)
            displayX = Value
        End Set
    End Property

Private displayX As String


    ''' <summary>
    ''' Five choices, ending with inherit like most lists in this class.
    ''' </summary>
    <DescriptionAttribute("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property displayAlign() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("before")
                .Add("center")
                .Add("after")
                .Add("inherit")
            End With
            Return displayAlignX
        End Get

        Set(ByVal Value As String)
            displayAlignX = Value
        End Set
    End Property

Private displayAlignX As String


    ''' <summary>
    ''' Has no "auto" entry, unlike the dimension properties; only inherit and the three bare units
    ''' are offered.
    ''' </summary>
    <DescriptionAttribute("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property endIndent() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
                .Add("px")
                .Add("em")
                .Add("%")
            End With
            Return endIndentX
        End Get

        Set(ByVal Value As String)
            endIndentX = Value
        End Set
    End Property

Private endIndentX As String

    ''' <summary>
    ''' Uses PropertyBrowseDialog and builds no list; nothing here checks that the named font is
    ''' available, whatever the description says about validity.
    ''' </summary>
    <DescriptionAttribute("The style:font attribute specifies the name of a font to use when rendering the text associated with an element. If the font is unavailable, the XML document is considered invalid."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> _
   Public Property font() As String
        Get
            Return fontX
        End Get
        Set(ByVal Value As String)
            fontX = Value
        End Set
    End Property

Private fontX As String

    ''' <summary>
    ''' Thirteen entries: the three bare units first, then the seven sizes from xx-small to
    ''' xx-large, then smaller, larger and inherit.
    ''' </summary>
    <DescriptionAttribute("The style:fontSize attribute specifies the size of the font."), _
   CategoryAttribute("Style"), _
   EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property fontSize() As String
        Get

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
            ' Returns the stored size text, which may be a keyword from the list or a typed value
            ' such as "12px".
            Return fontSizeX
            End Get


        Set(ByVal Value As String)
            fontSizeX = Value
        End Set
    End Property

Private fontSizeX As String


    ''' <summary>
    ''' Six fixed choices; the getter returns the stored field regardless of them.
    ''' </summary>
    <DescriptionAttribute("The style:fontStyle attribute specifies the style of the font used for rendering text."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property fontStyle() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("normal")
                .Add("italic")
                .Add("oblique")
                .Add("backslant")
                .Add("reverse-oblique")
                .Add("inherit")
            End With
            Return fontStyleX
        End Get
        Set(ByVal Value As String)
            fontStyleX = Value
        End Set
    End Property

Private fontStyleX As String


    ''' <summary>
    ''' Grouped under Positioning; the list has auto first and inherit last, with the units between.
    ''' </summary>
    <DescriptionAttribute("The style:height attribute specifies the content height of an element if the positioning is absolute."), _
       CategoryAttribute("Positioning"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property height() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            Return heightX
        End Get
        Set(ByVal Value As String)
            heightX = Value
        End Set
    End Property

Private heightX As String


    ''' <summary>
    ''' Identical list and order to blockProgressionDimension; the two still keep separate fields.
    ''' </summary>
    <DescriptionAttribute("The style:inlineProgressionDimension attribute specifies the distance between the start edge and the end edge of the content rectangle produced by an element."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property inlineProgressionDimension() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return inlineProgressionDimensionX
        End Get
        Set(ByVal Value As String)
            inlineProgressionDimensionX = Value
        End Set
    End Property

Private inlineProgressionDimensionX As String

    ''' <summary>
    ''' Five choices, the last four words of which are compound values stored exactly as listed.
    ''' </summary>
    <DescriptionAttribute("The style:linefeedTreatment attribute specifies how linefeeds are treated when text is formatted."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property linefeedTreatment() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("ignore")
                .Add("preserve")
                .Add("treat-as-space")
                .Add("treat-as-zero-width-space")
                .Add("inherit")
            End With
            Return linefeedTreatmentX
        End Get
        Set(ByVal Value As String)
            linefeedTreatmentX = Value
        End Set
    End Property

Private linefeedTreatmentX As String

    ''' <summary>
    ''' Same five entries in the same order as height, textAltitude, textDepth, width, x and y.
    ''' </summary>
    <DescriptionAttribute("The style:lineHeight attribute determines the height of child elements that are positioned in a line area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property lineHeight() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            Return lineHeightX
        End Get
        Set(ByVal Value As String)
            lineHeightX = Value
        End Set
    End Property

Private lineHeightX As String

#End Region

#Region "Navigation Attributes"

    ''' <summary>
    ''' Fills the list with two fixed entries, none and inherit, and then hands Form.Editor and the
    ''' list owner to Form.GetObjectsList, so whatever that call adds follows the fixed pair.
    ''' </summary>
    <DescriptionAttribute("The style:navDown attribute specifies which elements receive the focus when a down event is received from the user."), _
       CategoryAttribute("Navigation"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navDown() As String
        Get

            ' The With block targets the Items collection, but the call inside it passes
            ' Form.Dropper itself, not the collection.
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")

                ' Runs after Clear and the two adds; moved above Clear, whatever it placed in the
                ' list would be wiped, and the fixed entries would then stand alone.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return navDownX
        End Get
        Set(ByVal Value As String)
            navDownX = Value
        End Set
    End Property

Private navDownX As String

    ''' <summary>
    ''' Unlike the directional navigation properties, navIndex does not call GetObjectsList; only
    ''' auto and none are offered, and neither inherit nor any unit.
    ''' </summary>
    <DescriptionAttribute("The style:navIndex attribute defines the order which elements receive focus when up, down, left, or right events are received from the user."), _
       CategoryAttribute("Navigation"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navIndex() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("none")
            End With
            Return navIndexX
        End Get
        Set(ByVal Value As String)
            navIndexX = Value
        End Set
    End Property

Private navIndexX As String


    ''' <summary>
    ''' Builds the same list shape as navDown: none, inherit, then what GetObjectsList adds.
    ''' </summary>
    <DescriptionAttribute("The style:navLeft attribute specifies which elements receive the focus when a left event is received from the user."), _
       CategoryAttribute("Navigation"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navLeft() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")


                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return navLeftX
        End Get
        Set(ByVal Value As String)
            navLeftX = Value
        End Set
    End Property

Private navLeftX As String

    ''' <summary>
    ''' Same list-building order as the other directional navigation properties; its value is kept
    ''' in its own field.
    ''' </summary>
    <DescriptionAttribute("The style:navLeftDown attribute specifies which elements receive the focus when a left-down event is received from the user."), _
    CategoryAttribute("Navigation"), _
    EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navLeftDown() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")


                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return navLeftDownX
        End Get
        Set(ByVal Value As String)
            navLeftDownX = Value
        End Set
    End Property

Private navLeftDownX As String


    ''' <summary>
    ''' Left-up navigation follows the same clear, fixed pair, then GetObjectsList sequence.
    ''' </summary>
    <DescriptionAttribute("The style:navLeftUp attribute specifies which elements receive the focus when a left-up event is received from the user."), _
       CategoryAttribute("Navigation"), _
      EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navLeftUp() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")


                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return navLeftUpX
        End Get
        Set(ByVal Value As String)
            navLeftUpX = Value
        End Set
    End Property

Private navLeftUpX As String

    ''' <summary>
    ''' Same sequence as navLeft; the stored target text is independent of every other navigation
    ''' field.
    ''' </summary>
    <DescriptionAttribute("The style:navRight attribute specifies which elements receive the focus when a right event is received from the user."), _
      CategoryAttribute("Navigation"), _
    EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navRight() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")


                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return navRightX
        End Get
        Set(ByVal Value As String)
            navRightX = Value
        End Set
    End Property

Private navRightX As String

    ''' <summary>
    ''' Right-down navigation uses the same list sequence as the other diagonal directions.
    ''' </summary>
    <DescriptionAttribute("The style:navRightDown attribute specifies which elements receive the focus when a right-down event is received from the user."), _
      CategoryAttribute("Navigation"), _
    EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navRightDown() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")


                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return navRightDownX
        End Get
        Set(ByVal Value As String)
            navRightDownX = Value
        End Set
    End Property

 Private navRightDownX As String

    ''' <summary>
    ''' Last of the diagonal directions; the getter returns navRightUpX after the list is rebuilt.
    ''' </summary>
    <DescriptionAttribute("The style:navRightUp attribute specifies which elements receive the focus when a right-up event is received from the user."), _
    CategoryAttribute("Navigation"), _
    EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navRightUp() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")


                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return navRightUpX
        End Get
        Set(ByVal Value As String)
            navRightUpX = Value
        End Set
    End Property

 Private navRightUpX As String

    ''' <summary>
    ''' Here the GetObjectsList call sits after End With instead of inside it; its order relative to
    ''' Clear and the fixed adds is unchanged, so the list ends up built the same way.
    ''' </summary>
    <DescriptionAttribute("The style:navUp attribute specifies which elements receive the focus when an up event is received from the user."), _
       CategoryAttribute("Navigation"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property navUp() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' Still runs after the two fixed entries are added, so those two stay first in the
            ' list.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return navUpX
        End Get
        Set(ByVal Value As String)
            navUpX = Value
        End Set
    End Property

Private navUpX As String

#End Region

#Region "Display Attributes"

    ''' <summary>
    ''' Only "inherit" is offered; an alpha value such as "0.5" has to be typed and is stored as
    ''' text.
    ''' </summary>
    <DescriptionAttribute("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element."), _
       CategoryAttribute("Display"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property opacity() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
            End With
            Return opacityX
        End Get
        Set(ByVal Value As String)
            opacityX = Value
        End Set
    End Property

Private opacityX As String

#End Region

    ''' <summary>
    ''' Although the description names four edges, the whole value is stored as one string and never
    ''' split into the paddingBefore, paddingEnd, paddingAfter and paddingStart fields.
    ''' </summary>
    <DescriptionAttribute("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property padding() As String
        Get

            ' Four entries: inherit followed by the bare units %, px, em.
            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return paddingX
        End Get
        Set(ByVal Value As String)
            paddingX = Value
        End Set
    End Property

Private paddingX As String

    ''' <summary>
    ''' Same four-entry list as padding, kept in a separate field.
    ''' </summary>
    <DescriptionAttribute("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property paddingAfter() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return paddingAfterX
        End Get
        Set(ByVal Value As String)
            paddingAfterX = Value
        End Set
    End Property

Private paddingAfterX As String


    ''' <summary>
    ''' Same list as the other padding properties; setting it does not alter padding.
    ''' </summary>
    <DescriptionAttribute("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property paddingBefore() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return paddingBeforeX
        End Get
        Set(ByVal Value As String)
            paddingBeforeX = Value
        End Set
    End Property

Private paddingBeforeX As String


    ''' <summary>
    ''' Identical list to paddingAfter and paddingBefore.
    ''' </summary>
    <DescriptionAttribute("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property paddingEnd() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return paddingEndX
        End Get
        Set(ByVal Value As String)
            paddingEndX = Value
        End Set
    End Property

Private paddingEndX As String


    ''' <summary>
    ''' Last of the padding edges, with the same four choices.
    ''' </summary>
    <DescriptionAttribute("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property paddingStart() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return paddingStartX
        End Get
        Set(ByVal Value As String)
            paddingStartX = Value
        End Set
    End Property

 Private paddingStartX As String


    ''' <summary>
    ''' Three fixed choices; nothing here resizes anything, the getter only returns the stored text.
    ''' </summary>
    <DescriptionAttribute("The style:scaling attribute specifies whether or not elements are resized to preserve the aspect ratio."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property scaling() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("uniform")
                .Add("non-uniform")
                .Add("inherit")
            End With
            Return scalingX
        End Get
        Set(ByVal Value As String)
            scalingX = Value
        End Set
    End Property

 Private scalingX As String

    ''' <summary>
    ''' Like endIndent, it offers no "auto" entry.
    ''' </summary>
    <DescriptionAttribute("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property startIndent() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return startIndentX
        End Get
        Set(ByVal Value As String)
            startIndentX = Value
        End Set
    End Property

Private startIndentX As String

    ''' <summary>
    ''' Four choices with auto first and inherit last.
    ''' </summary>
    <DescriptionAttribute("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area."), _
        CategoryAttribute("Style"), _
        EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property suppressAtLineBreak() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("suppress")
                .Add("retain")
                .Add("inherit")
            End With
            Return suppressAtLineBreakX
        End Get
        Set(ByVal Value As String)
            suppressAtLineBreakX = Value
        End Set
    End Property

 Private suppressAtLineBreakX As String


    ''' <summary>
    ''' Uses start and end rather than left and right; a typed "left" is still stored unchanged.
    ''' </summary>
    <DescriptionAttribute("The style:textAlign attribute specifies the horizontal alignment of text."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property textAlign() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("start")
                .Add("center")
                .Add("end")
                .Add("inherit")
            End With
            Return textAlignX
        End Get
        Set(ByVal Value As String)
            textAlignX = Value
        End Set
    End Property

Private textAlignX As String


    ''' <summary>
    ''' textAltitude and textDepth build the identical five-entry list in the same order.
    ''' </summary>
    <DescriptionAttribute("The style:textAltitude attribute specifies the distance between the dominant baseline and the before edge of the content rectangle of an inline area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property textAltitude() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            Return textAltitudeX
        End Get
        Set(ByVal Value As String)
            textAltitudeX = Value
        End Set
    End Property

 Private textAltitudeX As String

    ''' <summary>
    ''' Same list as textAltitude; the two fields are independent.
    ''' </summary>
    <DescriptionAttribute("The style:textDepth attribute specifies the distance between the dominant baseline and the after edge of the content rectangle of an inline area."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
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
            Return textDepthX
        End Get
        Set(ByVal Value As String)
            textDepthX = Value
        End Set
    End Property

 Private textDepthX As String

    ''' <summary>
    ''' Units come first here, ahead of inherit, and there is no "auto".
    ''' </summary>
    <DescriptionAttribute("The style:textIndent attribute specifies the amount of indentation to apply to the first line area of an element."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property textIndent() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            Return textIndentX
        End Get
        Set(ByVal Value As String)
            textIndentX = Value
        End Set
    End Property

Private textIndentX As String

#Region "Display Attributes"

    ''' <summary>
    ''' Grouped under Display; offers visible, hidden and inherit.
    ''' </summary>
    <DescriptionAttribute("The style:visibility attribute determines whether an element is visible or not."), _
      CategoryAttribute("Display"), _
      EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property visibility() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("visible")
                .Add("hidden")
                .Add("inherit")
            End With
            Return visibilityX
        End Get
        Set(ByVal Value As String)
            visibilityX = Value
        End Set
    End Property

Private visibilityX As String

#End Region

    ''' <summary>
    ''' The entries "true" and "false" are strings, not Booleans, so the field stores the text
    ''' "true" rather than a Boolean, and the grid treats this as text, unlike the state flags.
    ''' </summary>
    <DescriptionAttribute("The style:whiteSpaceCollapse attribute specifies how consecutive white space is handled when text is rendered."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property whiteSpaceCollapse() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("false")
                .Add("true")
                .Add("inherit")
            End With
            Return whiteSpaceCollapseX
        End Get
        Set(ByVal Value As String)
            whiteSpaceCollapseX = Value
        End Set
    End Property

 Private whiteSpaceCollapseX As String

    ''' <summary>
    ''' Six choices, three of which are ignore variants that are stored exactly as listed.
    ''' </summary>
    <DescriptionAttribute("The style:whiteSpaceTreatment attribute determines how white space is handled when formatting text."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property whiteSpaceTreatment() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("ignore")
                .Add("preserve")
                .Add("ignore-before")
                .Add("ignore-after")
                .Add("ignore-around")
                .Add("inherit")
            End With
            Return whiteSpaceTreatmentX
        End Get
        Set(ByVal Value As String)
            whiteSpaceTreatmentX = Value
        End Set
    End Property

 Private whiteSpaceTreatmentX As String

    ''' <summary>
    ''' Grouped under Positioning with the same five entries as height.
    ''' </summary>
    <DescriptionAttribute("The style:width attribute determines the width of the content of an element."), _
       CategoryAttribute("Positioning"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property width() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            Return widthX
        End Get
        Set(ByVal Value As String)
            widthX = Value
        End Set
    End Property

Private widthX As String


    ''' <summary>
    ''' Three fixed choices; any other string is still accepted by the setter.
    ''' </summary>
    <DescriptionAttribute("The style:wrapOption attribute determines whether or not to perform automatic line breaking when rendering text."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property wrapOption() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("no-wrap")
                .Add("wrap")
                .Add("inherit")
            End With
            Return wrapOptionX
        End Get
        Set(ByVal Value As String)
            wrapOptionX = Value
        End Set
    End Property

Private wrapOptionX As String


    ''' <summary>
    ''' Three direction codes plus inherit, stored as the literal code text such as "lr-tb".
    ''' </summary>
    <DescriptionAttribute("The style:writingMode attribute determines the progression directions of areas produced by elements."), _
       CategoryAttribute("Style"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property writingMode() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("lr-tb")
                .Add("rl-tb")
                .Add("tb-rl")
                .Add("inherit")
            End With
            Return writingModeX
        End Get
        Set(ByVal Value As String)
            writingModeX = Value
        End Set
    End Property

 Private writingModeX As String

#Region "XML Attributes"

    ''' <summary>
    ''' Grouped under xml, with no editor and no list; the URI text is stored without any check.
    ''' </summary>
    <DescriptionAttribute("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs."), _
       CategoryAttribute("xml")> _
    Public Property base() As String
        Get
            Return baseX
        End Get
        Set(ByVal Value As String)
            baseX = Value
        End Set
    End Property

 Private baseX As String


    ''' <summary>
    ''' Free text with no editor; any language tag, valid or not, is stored as given.
    ''' </summary>
    <DescriptionAttribute("The xml:lang attribute specifies the language or locale of the content."), _
       CategoryAttribute("xml")> _
    Public Property lang() As String
        Get
            Return langX
        End Get
        Set(ByVal Value As String)
            langX = Value
        End Set
    End Property

Private langX As String


    ''' <summary>
    ''' Has no EditorAttribute, yet the getter still clears Form.Dropper and adds nothing, so right
    ''' after reading this property the shared list is empty.
    ''' </summary>
    <DescriptionAttribute("The xml:space attribute specifies how whitespace is treated."), _
       CategoryAttribute("xml")> _
    Public Property space() As String
        Get
            With Form.Dropper.Items
                .Clear()
            End With
            ' Returns the stored text, which starts as Nothing.
            Return spaceX
        End Get
        Set(ByVal Value As String)
            spaceX = Value
        End Set
    End Property

 Private spaceX As String

#End Region

#Region "Positioning Style Attributes"

    ''' <summary>
    ''' Grouped under Positioning; x and y build the same five-entry list as height and width.
    ''' </summary>
    <DescriptionAttribute("The style:x attribute determines the horizontal position of the element relative to its parent if it is positioned absolutely."), _
       CategoryAttribute("Positioning"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property x() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            ' The field name xX is simply the property name x followed by the X suffix used for
            ' every backing field here.
            Return xX
        End Get
        Set(ByVal Value As String)
            xX = Value
        End Set
    End Property

Private xX As String

    ''' <summary>
    ''' Same list as x, kept in a separate field, so setting one coordinate never changes the other.
    ''' </summary>
    <DescriptionAttribute("The style:y attribute determines the vertical position of the element relative to its parent if it is positioned absolutely."), _
       CategoryAttribute("Positioning"), _
       EditorAttribute(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
    Public Property y() As String
        Get

            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            Return yX
        End Get
        Set(ByVal Value As String)
            yX = Value
        End Set
    End Property

 ''' <summary>
 ''' Starts as Nothing like every other String backing field in the class.
 ''' </summary>
 Private yX As String

#End Region


End Class
