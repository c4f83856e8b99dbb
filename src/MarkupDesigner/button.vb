' Holds the attribute values of one button element in private fields and exposes them as
' properties that a designer property grid can show, grouped by the Category attribute and
' explained by the Description attribute. Each setter just stores its value, with no validation
' and no link to any other property. Many getters also clear and refill the shared list
' Form.Dropper.Items with that attribute's choices before returning the stored value. The style
' getter and the directional navigation getters also pass that list to Form.GetObjectStyles or
' Form.GetObjectsList. Because each of these getters clears the list first, reading several
' properties in a row leaves only what the last one put there, so the order of reads matters.
Option Explicit On

''' <summary>
''' One instance describes one button. No constructor is declared, so every String field starts as
''' Nothing and every Boolean field as False until a setter runs.
''' </summary>
Public Class button
#Region " button Properties "
    ''' <summary>
    ''' Backing fields for the Identification properties. aclassA backs _class, aaccessKey backs
    ''' accessKey and aid backs id.
    ''' </summary>
    Private aaccessKey, aclassA, aid As String
    ''' <summary>
    ''' Backing fields for the five State properties. As Booleans they can never be Nothing, so a
    ''' new button reports False for all five until they are set.
    ''' </summary>
    Private aactioned, aenabled, afocused, apointer, avalue As Boolean
    ''' <summary>
    ''' One backing string per style property, named as the property with a leading a. All start as
    ''' Nothing, so a getter on a new button returns Nothing, not an empty string.
    ''' </summary>
    Private astyle, aanchor, abackgroundColor, abackgroundFrame, abackgroundImage, abackgroundPositionHorizontal, abackgroundPositionVertical, abackgroundRepeat, ablockProgressionDimension As String
    Private aborder, aborderAfter, aborderBefore, aborderEnd, aborderStart, abreakAfter, abreakBefore, acontentHeight, acontentWidth, acrop, adisplay, adisplayAlign As String
    Private aendIndent, aflip, aheight, ainlineProgressionDimension As String
    ''' <summary>
    ''' Backing fields for the nine navigation properties. Each is independent, so setting navLeft
    ''' does not affect navLeftDown or navLeftUp.
    ''' </summary>
    Private anavDown, anavIndex, anavLeft, anavLeftDown, anavLeftUp, anavRight, anavRightDown, anavRightUp, anavUp As String
    ''' <summary>
    ''' ax and ay back PositionX and PositionY, because there are no properties named x or y.
    ''' azIndex backs zIndex and avisibility backs visibility.
    ''' </summary>
    Private aopacity, apadding, apaddingAfter, apaddingBefore, apaddingEnd, apaddingStart, aposition, ascaling, astartIndent, asuppressAtLineBreak, avisibility, awidth, ax, ay, azIndex As String
    ''' <summary>
    ''' Backing fields for the xml attributes: abase backs BaseUri, alang backs XmlLang and aspace
    ''' backs space.
    ''' </summary>
    Private abase, alang, aspace As String
#Region " Identification "
    ''' <summary>
    ''' Placed in the Element category even though it sits in the Identification region, because the
    ''' grid groups by the Category attribute, not by #Region. The Editor attribute names
    ''' PropertyDropDownDialog. Each read of this property rebuilds Form.Dropper.Items with the key
    ''' names below, so the list holds this property's choices right after any read.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The accessKey attribute specifies the keys that activate either a object, a button, or a hyperlink."), _
    System.ComponentModel.Category("Element"), _
   System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property accessKey() As String
        Get
            ' Clear comes first so repeated reads replace the list instead of appending to it.
            ' Without it, two reads in a row would leave 122 entries instead of 61, and reading
            ' anchor then accessKey would mix nine anchor words into the key list.
            With Form.Dropper.Items
                .Clear()
                ' The 61 entries are appended in the order written: the ten digit keys first, then
                ' lettered buttons and named keys. Items.Add appends, so this insertion order is
                ' the order the list keeps.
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
            ' Returns the stored value, which the getter never compares with the list it just
            ' built. A value outside the 61 entries, or Nothing, comes back exactly as stored.
            Return aaccessKey
        End Get
        Set(ByVal Value As String)
            ' Stores the value without checking it against the list. Nothing, an empty string or a
            ' value that is not one of the entries is kept as given.
            aaccessKey = Value
        End Set
    End Property
    ''' <summary>
    ''' Class is a reserved word in Visual Basic, so the property cannot take that bare name. It is
    ''' exposed as _class, and its backing field is aclassA. It has no editor and does not touch the
    ''' shared list.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The class attribute is specifies list of style classes that may be referenced by XPath."), _
    System.ComponentModel.Category("Identification")> _
    Public Property _class() As String
        Get
            Return aclassA
        End Get
        Set(ByVal Value As String)
            ' Stored as given. The string may hold several class names, and nothing here splits or
            ' checks it.
            aclassA = Value
        End Set
    End Property
    ''' <summary>
    ''' A plain pass-through with no editor. This object holds one button and sees no other element,
    ''' so it stores the id as typed without comparing it with any other id.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The id attribute can be used with an element to associate a unique identity with that specific element."), _
    System.ComponentModel.Category("Identification")> _
    Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal Value As String)
            aid = Value
        End Set
    End Property
#End Region
#Region " State "
    ''' <summary>
    ''' The five State properties are plain Boolean pass-throughs with no Editor attribute. Reading
    ''' them never changes Form.Dropper, so they can be read between other properties without
    ''' disturbing the shared list.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The state:actioned attribute is used to query the actioned property associated with an element."), _
    System.ComponentModel.Category("State")> _
   Public Property actioned() As Boolean
        Get
            Return aactioned
        End Get
        Set(ByVal Value As Boolean)
            aactioned = Value
        End Set
    End Property
    ''' <summary>
    ''' Starts as False, like the other State values. The grid edits it as a Boolean, not through
    ''' the shared list.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The state:enabled attribute is used to modify the enabled property associated with an element."), _
    System.ComponentModel.Category("State")> _
   Public Property enabled() As Boolean
        Get
            Return aenabled
        End Get
        Set(ByVal Value As Boolean)
            aenabled = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as enabled: the field is written only by this setter and read only by this
    ''' getter.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The state:focused attribute is used to modify the focused property associated with an element."), _
    System.ComponentModel.Category("State")> _
   Public Property focused() As Boolean
        Get
            Return afocused
        End Get
        Set(ByVal Value As Boolean)
            afocused = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as actioned: a stored Boolean with no side effects on read or write.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The state:pointer attribute is used to query the pointer property associated with an element."), _
    System.ComponentModel.Category("State")> _
   Public Property pointer() As Boolean
        Get
            Return apointer
        End Get
        Set(ByVal Value As Boolean)
            apointer = Value
        End Set
    End Property
    ''' <summary>
    ''' The property is named value and the setter parameter is named Value. Visual Basic is not
    ''' case-sensitive, so inside the setter the name refers to the parameter, which is closer in
    ''' scope.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The state:value attribute is used to modify the value property associated with an element."), _
    System.ComponentModel.Category("State")> _
   Public Property value() As Boolean
        Get
            Return avalue
        End Get
        Set(ByVal Value As Boolean)
            ' Because Value here is the parameter, this assigns the incoming Boolean to the field
            ' rather than calling the property again. Renaming the field to match the property
            ' would change which name this line reads.
            avalue = Value
        End Set
    End Property
#End Region
#Region " Style "
    ''' <summary>
    ''' Unlike the fixed lists, the choices for style come from Form.GetObjectStyles, which is given
    ''' Form.Styles and the shared list. The list is cleared first, so that call always starts from
    ''' an empty list.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style attribute associates an element with one or more style elements."), _
  System.ComponentModel.Category("Style"), _
  System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property style() As String
        Get
            Form.Dropper.Items.Clear()
            ' Runs on every read of style, not only when its editor opens, so its cost is paid
            ' each time anything reads this property. It must stay after the Clear on the line
            ' above, or the Clear would erase whatever it adds.
            Form.GetObjectStyles(Form.Styles, Form.Dropper)
            ' The returned value does not depend on what GetObjectStyles put in the list. A style
            ' name that is no longer offered still comes back unchanged.
            Return astyle
        End Get
        Set(ByVal Value As String)
            astyle = Value
        End Set
    End Property
    ''' <summary>
    ''' Nine fixed choices. center stands alone, and the other eight pair start, center or end with
    ''' After, Before or Center. The setter stores any string, so a value outside these nine is kept
    ''' as given.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:anchor attribute is used to control how the style:x, style:y, style:width, and style:height attributes are converted into the XSL traits: top-position, left-position, right-position, and bottom-position."), _
    System.ComponentModel.Category("Style"), _
   System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property anchor() As String
        Get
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
    ''' Filed under Display, not Style. It uses PropertyColorDialog instead of the drop-down, so its
    ''' getter leaves Form.Dropper untouched and the list keeps whatever the previous getter put
    ''' there.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:backgroundColor attribute is used to set or animate the color of the background of an element."), _
    System.ComponentModel.Category("Display"), _
         System.ComponentModel.Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property backgroundColor() As String
        Get
            Return abackgroundColor
        End Get
        Set(ByVal Value As String)
            abackgroundColor = Value
        End Set
    End Property
    ''' <summary>
    ''' The only fixed choice is inherit. A frame index has to be typed, and the setter stores it as
    ''' the same string, for example "3" stays "3".
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element."), _
System.ComponentModel.Category("Display"), _
System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property backgroundFrame() As String
        Get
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
    ''' Edited through PropertyBrowseDialog, and like backgroundColor it does not touch the shared
    ''' list. The chosen image is kept as a plain string.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:backgroundImage attribute sets the image to be rendered in the background of an element."), _
    System.ComponentModel.Category("Display"), _
         System.ComponentModel.Editor(GetType(PropertyBrowseDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property backgroundImage() As String
        Get
            Return abackgroundImage
        End Get
        Set(ByVal Value As String)
            abackgroundImage = Value
        End Set
    End Property
    ''' <summary>
    ''' Seven entries: three position keywords, inherit, and the bare unit names px, em and %. A
    ''' typed value such as 10px is not in the list, yet the setter stores it unchanged.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property backgroundPositionHorizontal() As String
        Get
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
    ''' Mirrors backgroundPositionHorizontal, with top and bottom in place of left and right. The
    ''' two values sit in separate fields and never affect each other.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
            Return abackgroundPositionVertical
        End Get
        Set(ByVal Value As String)
            abackgroundPositionVertical = Value
        End Set
    End Property
    ''' <summary>
    ''' Three choices. As with the other drop-down properties, reading this replaces whatever list
    ''' was built before it.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:backgroundRepeat attribute specifies whether a background image should be repeated or not."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property backgroundRepeat() As String
        Get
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
    ''' <summary>
    ''' Offers the same five entries, in the same order, as inlineProgressionDimension. Each keeps
    ''' its own field.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:blockProgressionDimension attribute specifies distance between before-edges and after-edges."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
            Return ablockProgressionDimension
        End Get
        Set(ByVal Value As String)
            ablockProgressionDimension = Value
        End Set
    End Property
    ''' <summary>
    ''' Edited with PropertyBorderDialog rather than the shared list. The four per-edge border
    ''' properties that follow are stored separately, so setting border leaves borderAfter,
    ''' borderBefore, borderEnd and borderStart as they were.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:border attribute sets the width, style, and color properties for the four borders simultaneously."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property border() As String
        Get
            Return aborder
        End Get
        Set(ByVal Value As String)
            aborder = Value
        End Set
    End Property
    ''' <summary>
    ''' Uses the same border editor as border. Its value lives only in aborderAfter and is not
    ''' derived from border.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property borderAfter() As String
        Get
            Return aborderAfter
        End Get
        Set(ByVal Value As String)
            aborderAfter = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as borderAfter, for the before edge. Nothing here combines it with the
    ''' shorthand border value.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property borderBefore() As String
        Get
            Return aborderBefore
        End Get
        Set(ByVal Value As String)
            aborderBefore = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as borderAfter, for the end edge.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property borderEnd() As String
        Get
            Return aborderEnd
        End Get
        Set(ByVal Value As String)
            aborderEnd = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as borderAfter, for the start edge. None of the five border getters clears or
    ''' fills Form.Dropper.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property borderStart() As String
        Get
            Return aborderStart
        End Get
        Set(ByVal Value As String)
            aborderStart = Value
        End Set
    End Property
    ''' <summary>
    ''' Offers the same three choices as breakBefore. The two are stored in separate fields, so a
    ''' break after does not imply a break before.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:breakAfter attribute forces a line break after an element if set to the value line."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property breakAfter() As String
        Get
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
    ''' Mirror of breakAfter. Reading either one rebuilds the same three-entry list.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:breakBefore attribute forces a line break before an element if set to the value line."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property breakBefore() As String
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
    ''' Offers the same six entries as contentWidth, but the unit names come in the order px, em, %
    ''' here and %, px, em there. Code that picks an entry by index would get a different unit for
    ''' the two properties.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:contentHeight attribute alters the size of the background image."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    ''' <summary>
    ''' Pairs with contentHeight. The two values are stored independently, so setting one to
    ''' scale-to-fit leaves the other unchanged.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:contentWidth attribute alters the size of the background image."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
            Return acontentWidth
        End Get
        Set(ByVal Value As String)
            acontentWidth = Value
        End Set
    End Property
    ''' <summary>
    ''' The only fixed choice is auto. Any typed rectangle string is stored as given.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property crop() As String
        Get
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
    ''' <summary>
    ''' Filed under Display. Three choices, with none as the only keyword besides auto and inherit.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer."), _
    System.ComponentModel.Category("Display"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property display() As String
        Get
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
    ''' Five choices. Reading it clears the list first, like every other getter that uses the
    ''' drop-down.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
            Return adisplayAlign
        End Get
        Set(ByVal Value As String)
            adisplayAlign = Value
        End Set
    End Property
    ''' <summary>
    ''' Four entries and no auto: inherit plus the three bare unit names. startIndent and the
    ''' padding properties offer the same four entries.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property endIndent() As String
        Get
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
    ''' Four choices and no inherit, unlike most of the list-backed properties here.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:flip attribute causes the pixels of the background image associated with an element to be flipped vertically or horizontally."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property flip() As String
        Get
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
    ''' Filed under Positioning although it sits in the Style region. It offers the same five
    ''' entries, in the same order, as width, PositionX and PositionY.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:height attribute specifies the content height of an element if the positioning is absolute."), _
    System.ComponentModel.Category("Positioning"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
            Return aheight
        End Get
        Set(ByVal Value As String)
            aheight = Value
        End Set
    End Property
    ''' <summary>
    ''' Offers the same five entries, in the same order, as blockProgressionDimension, and keeps its
    ''' own field.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:inlineProgressionDimension attribute specifies the distance between the start edge and the end edge of the content rectangle produced by an element."), _
     System.ComponentModel.Category("Style"), _
          System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
            Return ainlineProgressionDimension
        End Get
        Set(ByVal Value As String)
            ainlineProgressionDimension = Value
        End Set
    End Property
    ''' <summary>
    ''' The only fixed choice is inherit. A numeric alpha value must be typed and is stored as a
    ''' string, for example "0.5".
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element."), _
        System.ComponentModel.Category("Display"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property opacity() As String
        Get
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
    ''' <summary>
    ''' padding, paddingAfter, paddingBefore, paddingEnd and paddingStart each offer the same four
    ''' entries and keep separate fields. Setting padding leaves the four edge values unchanged.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property padding() As String
        Get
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
    ''' Same list as padding. Only apaddingAfter is written here.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    ''' <summary>
    ''' Same list as padding. Only apaddingBefore is written here.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    ''' <summary>
    ''' Same list as padding. Only apaddingEnd is written here.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    ''' <summary>
    ''' Same list as padding. Only apaddingStart is written here.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    ''' <summary>
    ''' Filed under Positioning. Four choices. Nothing here links this value to PositionX, PositionY
    ''' or zIndex, which are stored on their own whatever position holds.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:position attribute determines whether the x- and y-coordinates of elements are positioned relative to the parent element, or to their computed position in normal document flow."), _
    System.ComponentModel.Category("Positioning"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property position() As String
        Get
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
    ''' Three choices: uniform, non-uniform and inherit.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:scaling attribute specifies whether or not elements are resized to preserve the aspect ratio."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property scaling() As String
        Get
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
    ''' Same four entries as endIndent, with no auto.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element."), _
    System.ComponentModel.Category("Style"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property startIndent() As String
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
    ''' Four choices, including auto and inherit.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area."), _
        System.ComponentModel.Category("Style"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property suppressAtLineBreak() As String
        Get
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
    ''' Filed under Display. Three choices. It is stored apart from display, so setting one never
    ''' changes the other.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:visibility attribute determines whether an element is visible or not."), _
    System.ComponentModel.Category("Display"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property visibility() As String
        Get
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
    ''' Filed under Positioning although it sits in the Style region. Same five entries as height.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:width attribute determines the width of the content of an element."), _
    System.ComponentModel.Category("Positioning"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
            Return awidth
        End Get
        Set(ByVal Value As String)
            awidth = Value
        End Set
    End Property
#End Region
#Region " Positioning "
    ''' <summary>
    ''' Exposed as PositionX and backed by ax. It offers the same five entries as PositionY, width
    ''' and height.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:x attribute determines the horizontal position of the element relative to its parent if it is positioned absolutely."), _
     System.ComponentModel.Category("Positioning"), _
          System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
Public Property PositionX() As String
        Get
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
    ''' Exposed as PositionY and backed by ay. It mirrors PositionX.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:y attribute determines the vertical position of the element relative to its parent if it is positioned absolutely."), _
    System.ComponentModel.Category("Positioning"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
Public Property PositionY() As String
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
    ''' Only auto and inherit are offered. An integer stacking order must be typed and is stored as
    ''' a string, for example "2".
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:zIndex attribute determines the composition order of overlapping elements, if and only if those elements are positioned absolutely."), _
     System.ComponentModel.Category("Positioning"), _
          System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property zIndex() As String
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
#End Region
#Region " Navigation "
    ''' <summary>
    ''' Each directional nav getter (navDown, navLeft, navLeftDown, navLeftUp, navRight,
    ''' navRightDown, navRightUp and navUp) clears the list, adds none and inherit, then calls
    ''' Form.GetObjectsList with Form.Editor and the shared list.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navDown attribute specifies which elements receive the focus when a down event is received from the user."), _
    System.ComponentModel.Category("Navigation"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property navDown() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' Runs after the two fixed entries, and this getter does not clear the list again.
            ' Moving this call above the With block would let the Clear erase whatever it
            ' contributes.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            ' Returned as stored. Whether the value still names an element offered by
            ' GetObjectsList is not checked.
            Return anavDown
        End Get
        Set(ByVal Value As String)
            anavDown = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the directional nav properties, it offers auto and none, with no inherit, and it does
    ''' not call GetObjectsList. Its list therefore holds exactly two entries after a read.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navIndex attribute defines the order which elements receive focus when up, down, left, or right events are received from the user."), _
    System.ComponentModel.Category("Navigation"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property navIndex() As String
        Get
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
    ''' Same pattern as navDown: the fixed entries first, then GetObjectsList.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navLeft attribute specifies which elements receive the focus when a left event is received from the user."), _
        System.ComponentModel.Category("Navigation"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property navLeft() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' Must stay after the With block for the same reason as in navDown.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavLeft
        End Get
        Set(ByVal Value As String)
            anavLeft = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as navDown.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navLeftDown attribute specifies which elements receive the focus when a left-down event is received from the user."), _
    System.ComponentModel.Category("Navigation"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property navLeftDown() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavLeftDown
        End Get
        Set(ByVal Value As String)
            anavLeftDown = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as navDown.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navLeftUp attribute specifies which elements receive the focus when a left-up event is received from the user."), _
        System.ComponentModel.Category("Navigation"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    ''' <summary>
    ''' Same pattern as navDown.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navRight attribute specifies which elements receive the focus when a right event is received from the user."), _
    System.ComponentModel.Category("Navigation"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    ''' <summary>
    ''' Same pattern as navDown.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navRightDown attribute specifies which elements receive the focus when a right-down event is received from the user."), _
        System.ComponentModel.Category("Navigation"), _
             System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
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
    ''' <summary>
    ''' Same pattern as navDown.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navRightUp attribute specifies which elements receive the focus when a right-up event is received from the user."), _
    System.ComponentModel.Category("Navigation"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property navRightUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavRightUp
        End Get
        Set(ByVal Value As String)
            anavRightUp = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as navDown. It is the last of the getters that call GetObjectsList.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The style:navUp attribute specifies which elements receive the focus when an up event is received from the user."), _
    System.ComponentModel.Category("Navigation"), _
         System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property navUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            Return anavUp
        End Get
        Set(ByVal Value As String)
            anavUp = Value
        End Set
    End Property
#End Region
#End Region
#Region " Standard xml Attributes "
    ''' <summary>
    ''' A plain string pass-through with no editor. Reading it does not touch the shared list, and
    ''' relative references are not resolved here.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs."), _
    System.ComponentModel.Category("xml")> _
    Public Property BaseUri() As String
        Get
            Return abase
        End Get
        Set(ByVal Value As String)
            abase = Value
        End Set
    End Property
    ''' <summary>
    ''' A plain string pass-through with no editor. The language tag is stored exactly as given.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The xml:lang attribute specifies the language or locale of the content."), _
    System.ComponentModel.Category("xml")> _
    Public Property XmlLang() As String
        Get
            Return alang
        End Get
        Set(ByVal Value As String)
            alang = Value
        End Set
    End Property
    ''' <summary>
    ''' Has no Editor attribute, yet its getter still uses the shared list.
    ''' </summary>
    <System.ComponentModel.DescriptionAttribute("The xml:space attribute specifies how whitespace is treated."), _
    System.ComponentModel.Category("xml")> _
    Public Property space() As String
        Get
            ' This clears Form.Dropper.Items and adds nothing. A read of space therefore empties
            ' whatever list another getter left there, for example the 61 accessKey entries.
            With Form.Dropper.Items
                .Clear()
            End With
            ' Returned as stored, whatever the list now holds.
            Return aspace
        End Get
        Set(ByVal Value As String)
            aspace = Value
        End Set
    End Property
#End Region
End Class
