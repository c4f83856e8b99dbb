''' <summary>
''' Holds the attribute values of one area element for the property grid. Many getters have a side
''' effect: they clear and refill the shared Form.Dropper list before returning the stored value.
''' </summary>
Public Class area
#Region "Element"
    ''' <summary>
    ''' The string attributes start as Nothing until set. Getters return that Nothing unchanged.
    ''' </summary>
    Private aaccessKey As String
    ''' <summary>
    ''' Every property in this class that names PropertyDropDownDialog as its editor fills
    ''' Form.Dropper in its getter. The properties with the color, browse or border editors leave
    ''' Form.Dropper alone. If a new drop-down property's getter adds nothing, Form.Dropper keeps
    ''' whatever the previous getter left there.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Element")> _
    <System.ComponentModel.Description("The accessKey attribute specifies the keys that activate either a object, a button, or a hyperlink.")> _
    Public Property accessKey() As String
        Get
            ' The list is rebuilt on every read, including reads the grid makes on its own to show
            ' values. Form.Dropper therefore always holds the list of whichever getter ran last.
            ' Clear comes first so entries from an earlier property do not pile up under these.
            With Form.Dropper.Items
                .Clear()
                ' Every entry in this list ends with a trailing space, unlike the lists of the
                ' other properties. Any code that compares against these strings sees that space.
                .Add("VK_0 ")
                ' The ten digit keys VK_0 through VK_9 are added first, one per line, so they head
                ' the list in numeric order.
                .Add("VK_1 ")
                .Add("VK_2 ")
                .Add("VK_3 ")
                .Add("VK_4 ")
                .Add("VK_5 ")
                .Add("VK_6 ")
                .Add("VK_7 ")
                .Add("VK_8 ")
                .Add("VK_9 ")
                ' The named keys follow from here, 51 of them, which gives 61 entries together
                ' with the ten digits. The list keeps the order of these Add calls, so a new key
                ' appears exactly where its line is placed.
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
                ' The five mouse entries run VK_MOUSE_1 to VK_MOUSE_5 in sequence, like the digit
                ' group above and the vector group at the end.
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
                ' The four vector entries close the list. After the last Add, a read of accessKey
                ' leaves exactly 61 items in Form.Dropper until another getter clears it.
                .Add("VK_VECTOR_1 ")
                .Add("VK_VECTOR_2 ")
                .Add("VK_VECTOR_3 ")
                .Add("VK_VECTOR_4 ")
            End With
            ' Only the list is touched here. The stored key is returned as it was set.
            Return aaccessKey
        End Get
        Set(ByVal Value As String)
            ' Any string is accepted, including Nothing or a key that is not in the list above. No
            ' check is made against the drop-down entries.
            aaccessKey = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for _class, Nothing until set. Class is a Visual Basic keyword, so the public
    ''' property carries a leading underscore. No display name attribute is given, so the grid lists
    ''' the property under that name.
    ''' </summary>
    Private aclassA As String
    ''' <summary>
    ''' With no Editor attribute the grid edits this as plain text, and the getter neither clears
    ''' nor fills Form.Dropper. Several class names are kept together as one string, exactly as
    ''' typed, without splitting.
    ''' </summary>
    <System.ComponentModel.Description("The class attribute is specifies list of style classes that may be referenced by XPath.")> _
    <System.ComponentModel.Category("Identification")> _
    Public Property _class() As String
        Get
            Return aclassA
        End Get
        Set(ByVal Value As String)
            aclassA = Value
        End Set
    End Property

    ''' <summary>
    ''' The list of numbers is kept as one string, exactly as typed. Nothing here parses it or
    ''' checks the count against shape.
    ''' </summary>
    Private acoords As String
    ''' <summary>
    ''' A rect entered as 0,0,100,50 is stored as exactly that text, four numbers in one string. The
    ''' same string would be kept if shape held circle or poly, because shape is a separate field
    ''' and nothing links the two.
    ''' </summary>
    <System.ComponentModel.Description("The coords attribute is a list of numbers that specifies the geometric parameters of an area element.")> _
    <System.ComponentModel.Category("Element")> _
    Public Property coords() As String
        Get
            ' Plain read. Returns Nothing if coords was never set.
            Return acoords
        End Get
        Set(ByVal Value As String)
            acoords = Value
        End Set
    End Property

    ''' <summary>
    ''' Any string is stored, including Nothing or an id that another area already uses. Nothing
    ''' here compares ids across elements.
    ''' </summary>
    Private aid As String
    <System.ComponentModel.Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> _
   <System.ComponentModel.Category("Identification")> _
   Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal Value As String)
            aid = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for shape, Nothing until set. An area whose shape was never set returns
    ''' Nothing, not default, even though default is one of the listed keywords.
    ''' </summary>
    Private ashape As String
    <System.ComponentModel.Description("The shape attribute determines the shape of an area element.")> _
    <System.ComponentModel.Category("Display")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property shape() As String
        Get
            ' Exactly four shapes are offered. The setter still accepts any other string.
            With Form.Dropper.Items
                ' Clearing first matters here as in accessKey. Without it, the four shapes would
                ' be appended after whatever an earlier getter left, such as the 61 key entries
                ' from accessKey.
                .Clear()
                ' The four shapes are added in alphabetical order: circle, default, poly, rect.
                .Add("circle")
                .Add("default")
                .Add("poly")
                .Add("rect")
            End With
            ' Returns the stored string. It may be Nothing or a shape outside the four, for
            ' example one typed by hand.
            Return ashape
        End Get
        Set(ByVal Value As String)
            ashape = Value
        End Set
    End Property
#End Region
#Region "State"
    ''' <summary>
    ''' The state attributes are Boolean, so they start as False and can never be Nothing. An unset
    ''' state cannot be told apart from one set to False.
    ''' </summary>
    Private aactioned As Boolean
    ''' <summary>
    ''' Actioned and pointer are described as queried, while enabled, focused and value are
    ''' described as modified. Even so, all five State properties have the same plain read and write
    ''' code.
    ''' </summary>
    <System.ComponentModel.Description("The state:actioned attribute is used to query the actioned property associated with an element.")> _
   <System.ComponentModel.Category("State")> _
   Public Property actioned() As Boolean
        Get
            ' Plain read of the field. No shared list is touched, so when the grid reads a State
            ' property, Form.Dropper stays as the last getter set it.
            Return aactioned
        End Get
        Set(ByVal Value As Boolean)
            aactioned = Value
        End Set
    End Property
    ''' <summary>
    ''' The value starts as False. The grid shows a Boolean as a true/false choice without a custom
    ''' editor.
    ''' </summary>
    Private aenabled As Boolean
    <System.ComponentModel.Category("State")> _
    <System.ComponentModel.Description("The state:enabled attribute is used to modify the enabled property associated with an element.")> _
       Public Property enabled() As Boolean
        Get
            Return aenabled
        End Get
        Set(ByVal Value As Boolean)
            aenabled = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for focused, False until set. Nothing ties it to the other State fields, so
    ''' any combination is accepted, such as focused True with enabled False.
    ''' </summary>
    Private afocused As Boolean
    <System.ComponentModel.Category("State")> _
    <System.ComponentModel.Description("The state:focused attribute is used to modify the focused property associated with an element.")> _
   Public Property focused() As Boolean
        Get
            Return afocused
        End Get
        Set(ByVal Value As Boolean)
            afocused = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for pointer, False until set. Like actioned, it is described as queried but
    ''' can be written through the setter like any other State property.
    ''' </summary>
    Private apointer As Boolean
    <System.ComponentModel.Description("The state:pointer attribute is used to query the pointer property associated with an element.")> _
   <System.ComponentModel.Category("State")> _
   Public Property pointer() As Boolean
        Get
            Return apointer
        End Get
        Set(ByVal Value As Boolean)
            apointer = Value
        End Set
    End Property

    Private avalue As Boolean
    <System.ComponentModel.Description("The state:value attribute is used to modify the value property associated with an element.")> _
   <System.ComponentModel.Category("State")> _
   Public Property value() As Boolean
        Get
            Return avalue
        End Get
        Set(ByVal Value As Boolean)
            ' Visual Basic names are not case sensitive. Value here is the setter parameter, which
            ' hides the property of the same name.
            avalue = Value
        End Set
    End Property
#End Region
#Region "Style"
    ''' <summary>
    ''' Backing field for style. The drop-down offers names taken from Form.Styles, but the setter
    ''' stores any string. A style that later disappears from Form.Styles stays in this field
    ''' unchanged.
    ''' </summary>
    Private astyle As String
    <System.ComponentModel.Description("The style attribute associates an element with one or more style elements.")> _
    <System.ComponentModel.Category("Style")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property style() As String
        Get
            ' The list is emptied so it starts from nothing before it is handed to GetObjectStyles
            ' together with Form.Styles.
            With Form.Dropper.Items
                ' Clearing here means GetObjectStyles always starts from an empty list, whether or
                ' not it clears the list itself.
                .Clear()
            End With
            ' Unlike the fixed keyword lists, the entries here depend on Form.Styles at the moment
            ' of the read. Two reads can therefore give different lists.
            Form.GetObjectStyles(Form.Styles, Form.Dropper)
            ' The stored string comes back unchanged. The list built above has no effect on it.
            Return astyle
        End Get
        Set(ByVal Value As String)
            astyle = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for anchor, Nothing until set.
    ''' </summary>
    Private aanchor As String
    <System.ComponentModel.Description("The style:anchor attribute is used to control how the style:x, style:y, style:width, and style:height attributes are converted into the XSL traits: top-position, left-position, right-position, and bottom-position.")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Style")> _
    Public Property anchor() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' Nine anchors are listed. They pair the positions center, end and start with
                ' After, Before and Center, giving 3 × 3 = 9, with the center-and-Center pair
                ' written simply as center.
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
            ' Returns the stored anchor. A value typed with different letter case, such as
            ' CenterAfter, is stored as typed, because the setter never matches it against the
            ' list.
            Return aanchor
        End Get
        Set(ByVal Value As String)
            aanchor = Value
        End Set
    End Property

    Private abackgroundColor As String
    ''' <summary>
    ''' This property uses the color dialog rather than the shared list. Reading it leaves
    ''' Form.Dropper holding the list of the previous getter.
    ''' </summary>
    <System.ComponentModel.Description("The style:backgroundColor attribute is used to set or animate the color of the background of an element.")> _
    <System.ComponentModel.Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Display")> _
    Public Property backgroundColor() As String
        Get
            ' Plain read. backgroundColor is in the Display category while color uses the same
            ' color editor under Style, so the two show up in different groups of the grid.
            Return abackgroundColor
        End Get
        Set(ByVal Value As String)
            abackgroundColor = Value
        End Set
    End Property

    Private abackgroundFrame As String
    <System.ComponentModel.Description("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element.")> _
   <System.ComponentModel.Category("Display")> _
   <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
   Public Property backgroundFrame() As String
        Get
            ' Only the keyword is listed. A frame index has to be typed.
            With Form.Dropper.Items
                .Clear()
                ' Inherit is the only entry, so after this getter runs Form.Dropper holds exactly
                ' one item.
                .Add("inherit")
            End With
            Return abackgroundFrame
        End Get
        Set(ByVal Value As String)
            abackgroundFrame = Value
        End Set
    End Property

    Private abackgroundImage As String
    ''' <summary>
    ''' The browse dialog fills in a string, and it is stored as given. Nothing here checks that the
    ''' path or name exists.
    ''' </summary>
    <System.ComponentModel.Description("The style:backgroundImage attribute sets the image to be rendered in the background of an element.")> _
      <System.ComponentModel.Category("Display")> _
      <System.ComponentModel.Editor(GetType(PropertyBrowseDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      Public Property backgroundImage() As String
        Get
            ' Plain read of the stored path or name. It stays Nothing until the browse dialog or
            ' typed text sets it.
            Return abackgroundImage
        End Get
        Set(ByVal Value As String)
            abackgroundImage = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for backgroundPositionHorizontal, Nothing until set.
    ''' </summary>
    Private abackgroundPositionHorizontal As String
    <System.ComponentModel.Description("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element.")> _
   <System.ComponentModel.Category("Style")> _
   <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
   Public Property backgroundPositionHorizontal() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' The horizontal keywords are left, right and center. The vertical getter below
                ' uses top, bottom and center instead and is otherwise the same, with seven
                ' entries each.
                .Add("left")
                .Add("right")
                .Add("center")
                .Add("inherit")
                ' The unit entries carry no number. Picking one alone gives a bare unit such as
                ' px, so a value like 10px has to be typed.
                .Add("px")
                .Add("em")
                .Add("%")
            End With
            Return abackgroundPositionHorizontal
        End Get
        Set(ByVal Value As String)
            ' Stores the string as given. A typed value such as 10px is kept whole and is not
            ' split into a number and a unit.
            abackgroundPositionHorizontal = Value
        End Set
    End Property

    Private abackgroundPositionVertical As String
    <System.ComponentModel.Description("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element.")> _
   <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
   <System.ComponentModel.Category("Style")> _
   Public Property backgroundPositionVertical() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' Same seven-entry layout as the horizontal list, with top and bottom in place of
                ' left and right: keywords first, then inherit, then the three bare units.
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

    Private abackgroundRepeat As String
    <System.ComponentModel.Description("The style:backgroundRepeat attribute specifies whether a background image should be repeated or not.")> _
    <System.ComponentModel.Category("Style")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property backgroundRepeat() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' Three entries: repeat comes first so it heads the drop-down, followed by
                ' no-repeat and inherit.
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

    Private aborder As String
    ''' <summary>
    ''' The border editor does not refill Form.Dropper. Reading this property leaves the shared list
    ''' as the previous getter left it.
    ''' </summary>
    <System.ComponentModel.Description("The style:border attribute sets the width, style, and color properties for the four borders simultaneously.")> _
   <System.ComponentModel.Category("Style")> _
   <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
   Public Property border() As String
        Get
            ' Plain read. The border dialog is the editor, and the stored text is whatever it or
            ' the user produced, kept unparsed.
            Return aborder
        End Get
        Set(ByVal Value As String)
            aborder = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for borderAfter. Border and the four edge properties each keep their own
    ''' field, so setting border leaves borderAfter, borderBefore, borderEnd and borderStart
    ''' unchanged.
    ''' </summary>
    Private aborderAfter As String
    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Description("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area.")> _
    <System.ComponentModel.Category("Style")> _
    Public Property borderAfter() As String
        Get
            Return aborderAfter
        End Get
        Set(ByVal Value As String)
            aborderAfter = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for borderBefore, Nothing until set. It is edited with the same border dialog
    ''' as border.
    ''' </summary>
    Private aborderBefore As String
    <System.ComponentModel.Description("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area.")> _
    <System.ComponentModel.Category("Style")> _
    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property borderBefore() As String
        Get
            Return aborderBefore
        End Get
        Set(ByVal Value As String)
            aborderBefore = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for borderEnd, Nothing until set.
    ''' </summary>
    Private aborderEnd As String
    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Style")> _
    <System.ComponentModel.Description("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area.")> _
    Public Property borderEnd() As String
        Get
            Return aborderEnd
        End Get
        Set(ByVal Value As String)
            aborderEnd = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for borderStart, Nothing until set.
    ''' </summary>
    Private aborderStart As String
    <System.ComponentModel.Description("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area.")> _
    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Style")> _
    Public Property borderStart() As String
        Get
            Return aborderStart
        End Get
        Set(ByVal Value As String)
            aborderStart = Value
        End Set
    End Property

    Private abreakAfter As String
    <System.ComponentModel.Description("The style:breakAfter attribute forces a line break after an element if set to the value line.")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Style")> _
    Public Property breakAfter() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' BreakAfter and breakBefore build the same three entries in the same order: auto,
                ' line, inherit. According to the description, only line forces a break.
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

    Private abreakBefore As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Description("The style:breakBefore attribute forces a line break before an element if set to the value line.")> _
    <System.ComponentModel.Category("Style")> _
    Public Property breakBefore() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' This list matches breakAfter's, but each getter adds its own entries. A change
                ' to one list is therefore not carried over to the other.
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
    ''' Backing field for color. Like backgroundColor, it uses the color editor, and its getter
    ''' leaves Form.Dropper untouched.
    ''' </summary>
    Private acolor As String
    <System.ComponentModel.Description("The style:color attribute sets the foreground color of an element.")> _
    <System.ComponentModel.Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      <System.ComponentModel.Category("Style")> _
    Public Property color() As String
        Get
            Return acolor
        End Get
        Set(ByVal Value As String)
            acolor = Value
        End Set
    End Property

    Private acontentHeight As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Description("The style:contentHeight attribute alters the size of the background image.")> _
    <System.ComponentModel.Category("Style")> _
    Public Property contentHeight() As String
        Get
            ' The list is cleared before the keywords and units are added, so only these six
            ' entries remain.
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
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Description("The style:contentWidth attribute alters the size of the background image.")> _
    <System.ComponentModel.Category("Style")> _
    Public Property contentWidth() As String
        Get
            ' The same six entries as contentHeight are offered, but % comes before px and em
            ' here.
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
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Description("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource.")> _
    <System.ComponentModel.Category("Style")> _
    Public Property crop() As String
        Get
            ' Only auto is listed. Explicit crop dimensions have to be typed.
            With Form.Dropper.Items
                ' Clearing before the single Add leaves auto as the only entry.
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
    <System.ComponentModel.Description("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer.")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
   <System.ComponentModel.Category("Display")> _
   Public Property display() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("none")
                ' none is offered next to auto and inherit. Which one is stored decides how the
                ' element's contents are treated, as the description above states.
                .Add("inherit")
            End With
            Return adisplay
        End Get
        Set(ByVal Value As String)
            adisplay = Value
        End Set
    End Property

    Private adisplayAlign As String
    <System.ComponentModel.Description("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element.")> _
   <System.ComponentModel.Category("Style")> _
   <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
   Public Property displayAlign() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' The three stacking positions before, center and after sit between auto and
                ' inherit, five entries in all.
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
    <System.ComponentModel.Description("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle.")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Style")> _
    Public Property endIndent() As String
        Get
            With Form.Dropper.Items
                ' This list has no auto entry, unlike displayAlign or contentHeight. Only inherit
                ' and the bare units are offered.
                .Clear()
                ' EndIndent lists inherit, px, em, % while startIndent lists inherit, %, px, em.
                ' The same units therefore appear in a different order for the two indents.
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
    ''' Backing field for navDown, which stores the chosen target as text. The getter offers none,
    ''' inherit and whatever GetObjectsList adds, but the setter accepts any string.
    ''' </summary>
    Private anavDown As String
    <System.ComponentModel.Category("Navigation")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      <System.ComponentModel.Description("The style:navDown attribute specifies which elements receive the focus when a down event is received from the user.")> _
    Public Property navDown() As String
        Get
            ' The two keywords are added first, so they sit at the top. GetObjectsList runs after
            ' them with the same list.
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' The candidates depend on Form.Editor at the time of the read. Focus targets chosen
            ' earlier are not checked again against a later state of it.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavDown
        End Get
        Set(ByVal Value As String)
            anavDown = Value
        End Set
    End Property

    Private anavIndex As String
    <System.ComponentModel.Description("The style:navIndex attribute defines the order which elements receive focus when up, down, left, or right events are received from the user.")> _
    <System.ComponentModel.Category("Navigation")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property navIndex() As String
        Get
            ' Only auto and none are offered here. No element list is loaded, so an index has to
            ' be typed.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("none")
            End With
            ' Returns the stored text. A typed index is neither checked nor converted to a number.
            Return anavIndex
        End Get
        Set(ByVal Value As String)
            anavIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for navLeft. Eight direction properties (navDown, navLeft, navLeftDown,
    ''' navLeftUp, navRight, navRightDown, navRightUp and navUp) have getters that differ only in
    ''' the field they return. Each adds none and inherit, then calls GetObjectsList with
    ''' Form.Editor. A change to that list has to be repeated in all eight.
    ''' </summary>
    Private anavLeft As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Description("The style:navLeft attribute specifies which elements receive the focus when a left event is received from the user.")> _
    <System.ComponentModel.Category("Navigation")> _
    Public Property navLeft() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' The call comes after the two Adds, so none and inherit stay at the top of the list
            ' unless GetObjectsList clears it itself.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavLeft
        End Get
        Set(ByVal Value As String)
            anavLeft = Value
        End Set
    End Property

    Private anavLeftDown As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Navigation")> _
    <System.ComponentModel.Description("The style:navLeftDown attribute specifies which elements receive the focus when a left-down event is received from the user.")> _
    Public Property navLeftDown() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' Same candidate source as navLeft. A read here replaces whatever candidates an
            ' earlier navigation getter put into Form.Dropper with a fresh set.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavLeftDown
        End Get
        Set(ByVal Value As String)
            anavLeftDown = Value
        End Set
    End Property

    Private anavLeftUp As String
    <System.ComponentModel.Description("The style:navLeftUp attribute specifies which elements receive the focus when a left-up event is received from the user.")> _
    <System.ComponentModel.Category("Navigation")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Description("The style:navRight attribute specifies which elements receive the focus when a right event is received from the user.")> _
    <System.ComponentModel.Category("Navigation")> _
    Public Property navRight() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavRight
        End Get
        Set(ByVal Value As String)
            anavRight = Value
        End Set
    End Property

    Private anavRightDown As String
    <System.ComponentModel.Category("Navigation")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      <System.ComponentModel.Description("The style:navRightDown attribute specifies which elements receive the focus when a right-down event is received from the user.")> _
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
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      <System.ComponentModel.Category("Navigation")> _
      <System.ComponentModel.Description("The style:navRightUp attribute specifies which elements receive the focus when a right-up event is received from the user.")> _
    Public Property navRightUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' The navRightUp list is also rebuilt from Form.Editor on each read, so changes made
            ' in Form.Editor since an earlier read show up here.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavRightUp
        End Get
        Set(ByVal Value As String)
            anavRightUp = Value
        End Set
    End Property

    Private anavUp As String
    <System.ComponentModel.Category("Navigation")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Description("The style:navUp attribute specifies which elements receive the focus when an up event is received from the user.")> _
      Public Property navUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' The last of the eight direction getters. Like the others, it returns the stored
            ' target even when that target is not in the list just built.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavUp
        End Get
        Set(ByVal Value As String)
            anavUp = Value
        End Set
    End Property

    Private aopacity As String
    <System.ComponentModel.Category("Display")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      <System.ComponentModel.Description("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element.")> _
    Public Property opacity() As String
        Get
            ' Only inherit is listed. An alpha value has to be typed.
            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
            End With
            ' Returns the stored alpha text unparsed. A typed value is kept exactly as entered.
            Return aopacity
        End Get
        Set(ByVal Value As String)
            aopacity = Value
        End Set
    End Property

    Private apadding As String
    <System.ComponentModel.Category("Style")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      <System.ComponentModel.Description("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively.")> _
    Public Property padding() As String
        Get
            ' Padding and its four edge properties (paddingAfter, paddingBefore, paddingEnd and
            ' paddingStart) all build the same four entries in the same order: inherit, %, px, em.
            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            ' Padding holds one string for all four edges and is stored separately from the four
            ' edge fields. Setting padding therefore leaves paddingAfter and the others unchanged.
            Return apadding
        End Get
        Set(ByVal Value As String)
            apadding = Value
        End Set
    End Property

    Private apaddingAfter As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      <System.ComponentModel.Description("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area.")> _
      <System.ComponentModel.Category("Style")> _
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
    <System.ComponentModel.Description("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area.")> _
      <System.ComponentModel.Category("Style")> _
      <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property paddingBefore() As String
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

    Private apaddingEnd As String
    <System.ComponentModel.Description("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area.")> _
    <System.ComponentModel.Category("Style")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    <System.ComponentModel.Description("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area.")> _
      <System.ComponentModel.Category("Style")> _
      <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
      Public Property paddingStart() As String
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

    Private ascaling As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Style")> _
       <System.ComponentModel.Description("The style:scaling attribute specifies whether or not elements are resized to preserve the aspect ratio.")> _
       Public Property scaling() As String
        Get
            ' Clear runs before the single combined line below, so the list ends with exactly
            ' three entries.
            With Form.Dropper.Items
                .Clear()
                ' The colons join three statements on one line. They add in the order written, the
                ' same as three separate lines.
                .Add("uniform") : .Add("non-uniform") : .Add("inherit")
            End With
            Return ascaling
        End Get
        Set(ByVal Value As String)
            ascaling = Value
        End Set
    End Property

    Private astartIndent As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
       <System.ComponentModel.Category("Style")> _
       <System.ComponentModel.Description("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element.")> _
       Public Property startIndent() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' StartIndent follows the padding order inherit, %, px, em rather than endIndent's
                ' inherit, px, em, %.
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

    Private asuppressAtLineBreak As String
    <System.ComponentModel.Description("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area.")> _
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <System.ComponentModel.Category("Style")> _
    Public Property suppressAtLineBreak() As String
        Get
            ' All four keywords are fixed. Nothing element-specific is loaded.
            With Form.Dropper.Items
                .Clear()
                ' Auto comes first, then suppress and retain, then inherit: four entries in all.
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

    Private avisibility As String
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
     <System.ComponentModel.Description("The style:visibility attribute determines whether an element is visible or not.")> _
     <System.ComponentModel.Category("Display")> _
     Public Property visibility() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' Entries are added in the order written, so hidden always sits between visible
                ' and inherit.
                .Add("visible") : .Add("hidden") : .Add("inherit")
            End With
            ' Returns the stored visibility. A value outside the three listed keywords is kept as
            ' typed.
            Return avisibility
        End Get
        Set(ByVal Value As String)
            avisibility = Value
        End Set
    End Property
#End Region
#Region "XML"
    ''' <summary>
    ''' Backing field for XmlBase. Any string is stored, relative or absolute, with no check that it
    ''' forms a valid URI and no resolving of relative URIs here.
    ''' </summary>
    Private abase As String
    <System.ComponentModel.Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
    <System.ComponentModel.Category("xml")> _
    Public Property XmlBase() As String
        Get
            Return abase
        End Get
        Set(ByVal Value As String)
            abase = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for lang. A tag such as en-US is stored as typed, with no check against known
    ''' languages or locales.
    ''' </summary>
    Private alang As String
    <System.ComponentModel.Description("The xml:lang attribute specifies the language or locale of the content.")> _
    <System.ComponentModel.Category("xml")> _
    Public Property lang() As String
        Get
            Return alang
        End Get
        Set(ByVal Value As String)
            alang = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for space, Nothing until set.
    ''' </summary>
    Private aspace As String
    <System.ComponentModel.Description("The xml:space attribute specifies how whitespace is treated.")> _
    <System.ComponentModel.Category("xml")> _
    Public Property space() As String
        Get
            ' Reading this property leaves the shared list empty. A later drop-down opened without
            ' another getter running in between sees no entries.
            With Form.Dropper.Items
                .Clear()
            End With
            ' With no Editor attribute the grid edits space as plain text, so the cleared list is
            ' never offered as its choices. The stored string is returned unchanged.
            Return aspace
        End Get
        Set(ByVal Value As String)
            aspace = Value
        End Set
    End Property
#End Region

End Class
