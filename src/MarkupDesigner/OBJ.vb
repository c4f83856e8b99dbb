Imports System.ComponentModel
Imports System.Drawing.Design

''' <summary>
''' Property-grid object for one markup element. Every getter of a drop-down property has a side
''' effect: it clears the shared Form.Dropper list and refills it. The list therefore always holds
''' the allowed values of whichever such property was read last. Any code that reads these
''' properties, not only the grid, replaces the list. The getters touch a Windows Forms control, so
''' read them only on the thread that created it.
''' </summary>
Public Class OBJ
  ''' <summary>
  ''' Each field backs the property of the same name without the leading "a". A field stays Nothing
  ''' until its setter runs. Setters store whatever they are given without checking, so a value not
  ''' offered in the list, an empty string or Nothing is kept as it is.
  ''' </summary>
  Private astyle As String
  ''' <summary>
  ''' ax backs x. Its setter keeps any string, so if a bare suffix such as px reaches it without a
  ''' number in front, ax holds just "px". Nothing here joins a number to a unit.
  ''' </summary>
  Private ax As String
  ''' <summary>
  ''' ay backs y. It works exactly like ax. Reading y rebuilds the same five entries as x, and the
  ''' getter returns ay unchanged.
  ''' </summary>
  Private ay As String
  Private awidth As String
  Private aheight As String
  ''' <summary>
  ''' azindex backs zIndex. The two names differ only in letter case, which Visual Basic ignores
  ''' when matching identifiers.
  ''' </summary>
  Private azindex As String
  Private aposition As String
  Private adisplay As String
  Private anavUp As String
  Private anavDown As String
  Private anavLeft As String
  Private anavRight As String
  ''' <summary>
  ''' anavIndex backs navIndex. Its getter differs from those of the other nav fields: it offers
  ''' only auto and none and never calls GetObjectsList.
  ''' </summary>
  Private anavIndex As String
  Private anavLeftDown As String
  Private anavLeftUp As String
  Private anavRightDown As String
  Private anavRightUp As String
  ''' <summary>
  ''' abackgroundFrame backs backgroundFrame. A frame index stored here, such as "3", is returned as
  ''' typed, even though the list offers only inherit.
  ''' </summary>
  Private abackgroundFrame As String
  Private aopacity As String
  Private avisibility As String
  Private aaccessKey As String
  Private aadditive As String
  Private acalcMode As String
  Private aclock As String
  Private acontent As String
  Private adur As String
  Private afill As String
  Private ahref As String
  Private amode As String
  Private ashape As String
  Private asrc As String
  Private aanchor As String
  Private abackgroundPositionHorizontal As String
  Private abackgroundPositionVertical As String
  Private abackgroundRepeat As String
  Private ablockProgressionDimension As String
  Private abreakAfter As String
  Private abreakBefore As String
  Private acontentHeight As String
  Private acontentWidth As String
  Private acrop As String
  Private adirection As String
  ''' <summary>
  ''' adisplayalign backs displayAlign. As with azindex, only the letter case differs from the
  ''' property name, and Visual Basic treats them as the same name.
  ''' </summary>
  Private adisplayalign As String
  Private aendIndent As String
  Private aflip As String
  Private afontSize As String
  Private afontStyle As String
  Private ainlineProgressionDimension As String
  Private alinefeedTreatment As String
  Private alineHeight As String
  Private apadding As String
  Private apaddingAfter As String
  Private apaddingBefore As String
  Private apaddingEnd As String
  Private apaddingStart As String
  Private ascaling As String
  Private astartIndent As String
  Private asuppressAtLineBreak As String
  Private atextAlign As String
  Private atextAltitude As String
  Private atextDepth As String
  Private atextIndent As String
  Private awhiteSpaceCollapse As String
  Private awhiteSpaceTreatment As String
  Private awrapOption As String
  Private awritingMode As String
  Private atimeContainer As String
  ''' <summary>
  ''' atype backs the bracketed [type] property. Its getter offers a fixed set of eight media-type
  ''' strings.
  ''' </summary>
  Private atype As String
  ''' <summary>
  ''' ause backs use. It is the only field whose getter fills the list through GetObjectsUse.
  ''' </summary>
  Private ause As String
  Private aspace As String

  ''' <summary>
  ''' Auto-implemented properties like this one have no getter side effect. Reading them leaves the
  ''' drop-down list as the last drop-down getter left it.
  ''' </summary>
  <Description("The id attribute can be used with an element to associate a unique identity with that specific element."), _
  Category("Identification")> Public Property id As String

  ''' <summary>
  ''' The leading underscore is needed because Class is a reserved word in Visual Basic. The
  ''' attribute it stands for is class.
  ''' </summary>
  <Description("The class attribute is specifies list of style classes that may be referenced by XPath."), _
  Category("Identification")> Public Property _class As String

  ''' <summary>
  ''' backgroundColor is auto-implemented and edited through the color editor. The stored text is
  ''' never parsed as a color here, so whatever string the editor or caller supplies is what this
  ''' property returns.
  ''' </summary>
  <Description("The style:backgroundColor attribute is used to set or animate the color of the background of an element."), _
  Category("Display"), Editor(GetType(PropertyColorDialog), GetType(UITypeEditor))> Public Property backgroundColor As String

  ''' <summary>
  ''' backgroundImage uses the browse editor and is auto-implemented. A path or name set here is
  ''' kept verbatim, and no check in this class confirms the target exists.
  ''' </summary>
  <Description("The style:backgroundImage attribute sets the image to be rendered in the background of an element."), _
  Category("Display"), Editor(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> Public Property backgroundImage As String

  ''' <summary>
  ''' Only "inherit" is offered. A frame index is not in the list.
  ''' </summary>
  <Description("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element."), _
  Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property backgroundFrame As String
    Get
      ' Clear comes first because one list serves every property. Without it, each read would add
      ' its values after those of the property read before. Reading the same property twice would
      ' also show every value twice.
      With Form.Dropper.Items
        ' After Clear the list has zero entries. The single Add then leaves exactly one entry,
        ' inherit, whatever the previous property had put there.
        .Clear()
        .Add("inherit")
      End With
      ' The list is built before the field is returned. A stored value such as "3" therefore comes
      ' back as "3" while the list beside it holds only inherit.
      Return abackgroundFrame
    End Get
    Set(ByVal value As String)
      abackgroundFrame = value
    End Set
  End Property

  ''' <summary>
  ''' Only "inherit" is offered. A numeric alpha value is not in the list.
  ''' </summary>
  <Description("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element."), _
  Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property opacity As String
    Get
      ' opacity follows the same one-entry pattern as backgroundFrame. After this read, the shared
      ' list holds inherit and nothing else.
      With Form.Dropper.Items
        .Clear()
        .Add("inherit")
      End With
      ' A stored alpha such as "0.5" is returned unchanged. Nothing compares it against the
      ' one-entry list.
      Return aopacity
    End Get
    Set(ByVal value As String)
      aopacity = value
    End Set
  End Property

  ''' <summary>
  ''' display offers three entries: auto, none and inherit. A value outside those three that is set
  ''' directly is still stored and returned.
  ''' </summary>
  <Description("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer."), _
   Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
   Public Property display As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("auto")
        .Add("none")
        .Add("inherit")
      End With
      Return adisplay
    End Get
    Set(ByVal value As String)
      adisplay = value
    End Set
  End Property

  ''' <summary>
  ''' visibility also has three entries, but hidden takes the place that none holds in display. The
  ''' two lists share only inherit, so switching between them replaces two of the three items.
  ''' </summary>
  <Description("The style:visibility attribute determines whether an element is visible or not."), _
  Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property visibility As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("visible")
        .Add("hidden")
        .Add("inherit")
      End With
      Return avisibility
    End Get
    Set(ByVal value As String)
      avisibility = value
    End Set
  End Property

  ''' <summary>
  ''' navDown, navLeft, navLeftDown, navLeftUp, navRight, navRightDown, navRightUp and navUp each
  ''' repeat the same list-building steps in their own getter. No shared helper builds them, so a
  ''' change to the fixed entries must be made in all eight.
  ''' </summary>
  <Description("The style:navDown attribute specifies which elements receive the focus when a down event is received from the user."), _
  Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property navDown As String
    Get
      ' After this block the list starts with none and inherit. Any entries GetObjectsList adds
      ' come after those two.
      With Form.Dropper.Items
        .Clear()
        .Add("none")
        .Add("inherit")
        ' GetObjectsList runs after the two fixed entries are added, so it receives the list with
        ' "none" and "inherit" already in it. Moving the call above the Add calls changes what it
        ' receives and the order of the entries.
        Form.GetObjectsList(Form.Editor, Form.Dropper)
      End With
      Return anavDown
    End Get
    Set(ByVal value As String)
      anavDown = value
    End Set
  End Property

  ''' <summary>
  ''' navIndex offers auto and none, with no inherit and no GetObjectsList call. An order number is
  ''' not in the list, and the list never holds entries from the document.
  ''' </summary>
  <Description("The style:navIndex attribute defines the order which elements receive focus when up, down, left, or right events are received from the user."), _
  Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property navIndex As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("auto")
        .Add("none")
      End With
      ' The returned anavIndex may be a number such as "2" set directly. The setter accepts it
      ' even though neither list entry is numeric.
      Return anavIndex
    End Get
    Set(ByVal value As String)
      anavIndex = value
    End Set
  End Property

  ''' <summary>
  ''' The attributes here are written as three separate blocks instead of one comma-separated block.
  ''' Visual Basic treats both forms the same, so navLeft carries the same Description, Category and
  ''' Editor kinds as its siblings.
  ''' </summary>
  <Description("The style:navLeft attribute specifies which elements receive the focus when a left event is received from the user.")> _
  <Category("Navigation")> <Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property navLeft As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("none")
        .Add("inherit")
        ' This call runs inside the With block after the two fixed Adds. It gets Form.Editor and
        ' Form.Dropper exactly as in navDown.
        Form.GetObjectsList(Form.Editor, Form.Dropper)
      End With
      Return anavLeft
    End Get
    Set(ByVal value As String)
      anavLeft = value
    End Set
  End Property

  <Description("The style:navLeftDown attribute specifies which elements receive the focus when a left-down event is received from the user."), _
  Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property navLeftDown As String
    Get
      ' navLeftDown rebuilds the list identically to navLeft. Reading one right after the other
      ' leaves the same contents, provided GetObjectsList returns the same entries both times.
      With Form.Dropper.Items
        .Clear()
        .Add("none")
        .Add("inherit")
        Form.GetObjectsList(Form.Editor, Form.Dropper)
      End With
      Return anavLeftDown
    End Get
    Set(ByVal value As String)
      anavLeftDown = value
    End Set
  End Property

  <Description("The style:navLeftUp attribute specifies which elements receive the focus when a left-up event is received from the user."), _
  Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property navLeftUp As String
    Get
      ' navLeftUp repeats the pattern: clear, add none and inherit, then call GetObjectsList.
      With Form.Dropper.Items
        .Clear()
        .Add("none")
        .Add("inherit")
        Form.GetObjectsList(Form.Editor, Form.Dropper)
      End With
      Return anavLeftUp
    End Get
    Set(ByVal value As String)
      anavLeftUp = value
    End Set
  End Property

  <Description("The style:navRight attribute specifies which elements receive the focus when a right event is received from the user."), _
  Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property navRight As String
    Get
      ' In navRight the fixed entries come before the call here too. Moving the call would change
      ' the order of entries in every list built this way only if the change were made in all
      ' eight getters.
      With Form.Dropper.Items
        .Clear()
        .Add("none")
        .Add("inherit")
        Form.GetObjectsList(Form.Editor, Form.Dropper)
      End With
      Return anavRight
    End Get
    Set(ByVal value As String)
      anavRight = value
    End Set
  End Property

  <Description("The style:navRightDown attribute specifies which elements receive the focus when a right-down event is received from the user."), _
  Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property navRightDown As String
    Get
      ' navRightDown follows the same clear, two fixed entries and GetObjectsList sequence as the
      ' other direction getters.
      With Form.Dropper.Items
        .Clear()
        .Add("none")
        .Add("inherit")
        Form.GetObjectsList(Form.Editor, Form.Dropper)
      End With
      Return anavRightDown
    End Get
    Set(ByVal value As String)
      anavRightDown = value
    End Set
  End Property

  <Description("The style:navRightUp attribute specifies which elements receive the focus when a right-up event is received from the user."), _
  Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property navRightUp As String
    Get
      ' navRightUp is the last of the direction getters that call GetObjectsList from inside the
      ' With block. navUp makes the call after the block instead.
      With Form.Dropper.Items
        .Clear()
        .Add("none")
        .Add("inherit")
        Form.GetObjectsList(Form.Editor, Form.Dropper)
      End With
      Return anavRightUp
    End Get
    Set(ByVal value As String)
      anavRightUp = value
    End Set
  End Property

  ''' <summary>
  ''' x, y, width and height build identical five-entry lists in the same order: auto, %, px, em,
  ''' inherit. lineHeight, textAltitude and textDepth build that same list as well.
  ''' </summary>
  <Description("The style:x attribute determines the horizontal position of the element relative to its parent if it is positioned absolutely."), _
  Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property x As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("auto")
        ' "%", "px" and "em" are unit suffixes, not complete values. A length puts a number in
        ' front of the unit: 50 with px gives 50px.
        .Add("%")
        .Add("px")
        .Add("em")
        .Add("inherit")
      End With
      ' Reading x and then y clears the list and adds the same five strings again. Moving between
      ' these two properties therefore leaves the list contents unchanged.
      Return ax
    End Get
    Set(ByVal value As String)
      ax = value
    End Set
  End Property

  <Description("The style:y attribute determines the vertical position of the element relative to its parent if it is positioned absolutely."), _
  Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property y As String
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
    Set(ByVal value As String)
      ay = value
    End Set
  End Property

  ''' <summary>
  ''' width offers the same five entries as x. A value such as "120px" is stored and returned as one
  ''' string, with no split into number and unit.
  ''' </summary>
  <Description("The style:width attribute determines the width of the content of an element."), _
  Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property width As String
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
    Set(ByVal value As String)
      awidth = value
    End Set
  End Property

  ''' <summary>
  ''' height repeats the width list exactly. Any edit to one of these four positioning lists has to
  ''' be copied into the others to keep them matching.
  ''' </summary>
  <Description("The style:height attribute specifies the content height of an element if the positioning is absolute."), _
  Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property height As String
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
    Set(ByVal value As String)
      aheight = value
    End Set
  End Property

  ''' <summary>
  ''' zIndex offers just auto and inherit. A stacking number such as "5" is not in the list, but the
  ''' setter stores it.
  ''' </summary>
  <Description("The style:zIndex attribute determines the composition order of overlapping elements, if and only if those elements are positioned absolutely."), _
  Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property zIndex As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("auto")
        .Add("inherit")
      End With
      Return azindex
    End Get
    Set(ByVal value As String)
      azindex = value
    End Set
  End Property

  ''' <summary>
  ''' The state properties are Boolean, so they start as False and the grid offers only True or
  ''' False. They cannot be left unset the way the String properties can.
  ''' </summary>
  <Description("The state:focused attribute is used to modify the focused property associated with an element."), _
    Category("State")> Public Property focused As Boolean

  ''' <summary>
  ''' actioned is read-write like focused, because it is an auto-implemented Boolean with both a
  ''' getter and a setter. This holds although its Description speaks of querying.
  ''' </summary>
  <Description("The state:actioned attribute is used to query the actioned property associated with an element."), _
  Category("State")> Public Property actioned As Boolean

  <Description("The state:enabled attribute is used to modify the enabled property associated with an element."), _
  Category("State")> Public Property enabled As Boolean

  <Description("The state:foreground attribute is used to modify the foreground property associated with an element."), _
 Category("State")> Public Property foreground As Boolean

  ''' <summary>
  ''' This is the state:value flag. The param element's value attribute is held in paramvalue
  ''' instead, because one class cannot have two properties named value.
  ''' </summary>
  <Description("The state:value attribute is used to modify the value property associated with an element."), _
 Category("State")> Public Property value As Boolean

  ''' <summary>
  ''' pointer is likewise a plain read-write Boolean with no getter side effect. Its value stays
  ''' False until something sets it.
  ''' </summary>
  <Description("The state:pointer attribute is used to query the pointer property associated with an element."), _
 Category("State")> Public Property pointer As Boolean

  ''' <summary>
  ''' position offers four entries: static, relative, absolute and inherit. The value comes back as
  ''' text, and nothing in this class reacts to it by changing x or y.
  ''' </summary>
  <Description("The style:position attribute determines whether the x- and y-coordinates of elements are positioned relative to the parent element, or to their computed position in normal document flow."), _
  Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor)), _
  Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property position As String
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
    Set(ByVal value As String)
      aposition = value
    End Set
  End Property

  <Description("The accessKey attribute specifies the keys that activate either a object, a button, or a hyperlink."), _
  Category("Element"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property accessKey As String
    Get
      ' Every read clears the list and then makes 61 Add calls, one per key name, so this getter
      ' does the most list work in the class.
      With Form.Dropper.Items
        .Clear()
        ' Every entry ends with a space, and that space is part of the item text.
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
      ' Because each listed key name ends with a space, a stored value taken from the list is, for
      ' example, "VK_UP " rather than "VK_UP". A comparison with the bare name does not match.
      Return aaccessKey
    End Get
    Set(ByVal value As String)
      aaccessKey = value
    End Set
  End Property

  ''' <summary>
  ''' Only "sum" and "replace" are offered, with no "inherit".
  ''' </summary>
  <Description("The additive attributes specifies whether to use additive animation or not."), Category("Animation"), _
  Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property additive As String
    Get
      ' additive has exactly two entries. After this read the list holds sum and replace.
      With Form.Dropper.Items
        .Clear()
        .Add("sum")
        .Add("replace")
      End With
      Return aadditive
    End Get
    Set(ByVal value As String)
      aadditive = value
    End Set
  End Property

  ''' <summary>
  ''' begin and EndTime use the same time editor as dur, but they are auto-implemented. Of the
  ''' three, only reading dur clears the shared list.
  ''' </summary>
  <Description("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval."), Category("Times"), _
  Editor(GetType(PropertyTimeDialog), GetType(UITypeEditor))> Public Property begin As String

  ''' <summary>
  ''' calcMode offers discrete and linear, with no inherit. A mode set directly that is not one of
  ''' these is still stored.
  ''' </summary>
  <Description("The calcMode attribute specifies the interpolation mode of the animation."), _
 Category("Animation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property calcMode As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("discrete")
        .Add("linear")
      End With
      Return acalcMode
    End Get
    Set(ByVal value As String)
      acalcMode = value
    End Set
  End Property

  ''' <summary>
  ''' The three clock values are the only entries, with no "inherit".
  ''' </summary>
  <Description("The clock attribute specifies how to compute time attributes."), Category("Times"), _
  Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property clock As String
    Get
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
  ''' clockDivisor has no Editor attribute and is auto-implemented. A divisor such as "2" is kept as
  ''' the text "2" and never parsed as a number here.
  ''' </summary>
  <Description("The clockDivisor attribute lowers the effective frame rate of the timing element. This lowers the burden on the CPU for animations that do not require high refresh rates."), _
  Category("Animation")> Public Property clockDivisor As String

  ''' <summary>
  ''' The brackets around condition only escape the identifier. Callers can write either
  ''' obj.condition or obj.[condition], and the stored expression text is not checked.
  ''' </summary>
  <Description("The condition attribute contains an expression which must evaluate to true for an include element to be processed."), _
  Category("Element"), Editor(GetType(PropertyPathExpressionDialog), GetType(UITypeEditor))> _
  Public Property [condition] As String

  <Description("The content attribute indicates that an object element references another object. This allows objects to be reused."), _
  Category("Element"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property content As String
    Get
      With Form.Dropper.Items
        .Clear()
        ' This list has no fixed entries. It holds only what GetObjectsList puts in after the list
        ' is emptied.
        Form.GetObjectsList(Form.Editor, Form.Dropper)
      End With
      ' If GetObjectsList adds nothing, the list is empty after this read. navDown in the same
      ' case would still hold none and inherit.
      Return acontent
    End Get
    Set(ByVal value As String)
      acontent = value
    End Set
  End Property

  ''' <summary>
  ''' coords is auto-implemented. A list of numbers such as "0,0,10,10" is stored as that exact
  ''' single string, without splitting or counting.
  ''' </summary>
  <Description("The coords attribute is a list of numbers that specifies the geometric parameters of an area element."), _
  Category("Element")> Public Property coords As String

  <Description("The dur attribute specifies the duration of the active interval."), _
  Category("Times"), Editor(GetType(PropertyTimeDialog), GetType(UITypeEditor))> _
Public Property dur As String
    Get
      ' This getter only empties the list, so no values left over from another property remain
      ' while this one is read. The href, src and space getters do the same.
      With Form.Dropper.Items
        .Clear()
      End With
      ' After this return the list has zero entries. A drop-down built from it at this point would
      ' have nothing to offer.
      Return adur
    End Get
    Set(ByVal value As String)
      adur = value
    End Set
  End Property

  ''' <summary>
  ''' Named EndTime because End is a reserved word in Visual Basic. The attribute it stands for is
  ''' end.
  ''' </summary>
  <Description("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval."), _
  Category("Times"), Editor(GetType(PropertyTimeDialog), GetType(UITypeEditor))> _
Public Property EndTime As String

  ''' <summary>
  ''' fill offers hold and remove, with no inherit. These are the only two strings placed in the
  ''' list.
  ''' </summary>
  <Description("The fill attribute specifies how an animation behaves when it completes before the nearest parent interval with a specified dur or end attribute is completed."), Category("Animation"), _
  Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> Public Property fill As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("hold")
        .Add("remove")
      End With
      Return afill
    End Get
    Set(ByVal value As String)
      afill = value
    End Set
  End Property

  <Description("The href attribute specifies a URI to be linked to, or document to be included."), _
  Category("Element"), Editor(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> _
Public Property href As String
    Get
      With Form.Dropper.Items
        .Clear()
      End With
      ' href clears the list just as dur does. The field is returned untouched, so a relative or
      ' absolute location stays as it was set.
      Return ahref
    End Get
    Set(ByVal value As String)
      ahref = value
    End Set
  End Property

  ''' <summary>
  ''' The four mode entries are added in alphabetical order: display, multiline, password,
  ''' singleline.
  ''' </summary>
  <Description("The mode attribute defines the behavior of an input element."), _
  Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
  Public Property mode As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("display")
        .Add("multiline")
        .Add("password")
        .Add("singleline")
      End With
      Return amode
    End Get
    Set(ByVal value As String)
      amode = value
    End Set
  End Property

  <Description("The name attribute associates a name with event and param elements."), _
  Category("Identification")> Public Property name As String

  ''' <summary>
  ''' shape also lists its four entries alphabetically: circle, default, poly, rect. There is no
  ''' inherit.
  ''' </summary>
  <Description("The shape attribute determines the shape of an area element."), _
  Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property shape As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("circle")
        .Add("default")
        .Add("poly")
        .Add("rect")
      End With
      Return ashape
    End Get
    Set(ByVal value As String)
      ashape = value
    End Set
  End Property

  <Description("The src attribute supplies a URI parameter to an object element."), _
  Category("Element"), Editor(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> _
Public Property src As String
    Get
      With Form.Dropper.Items
        .Clear()
      End With
      ' src leaves the list empty in the same way as href. The URI string is returned exactly as
      ' stored.
      Return asrc
    End Get
    Set(ByVal value As String)
      asrc = value
    End Set
  End Property

  ''' <summary>
  ''' anchor lists nine entries in alphabetical order. They are center plus each pairing of center,
  ''' end or start with After, Before or Center, where the center-with-Center pairing is the plain
  ''' center. There is no inherit.
  ''' </summary>
  <Description("The style:anchor attribute is used to control how the style:x, style:y, style:width, and style:height attributes are converted into the XSL traits: top-position, left-position, right-position, and bottom-position."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property anchor As String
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
    Set(ByVal value As String)
      aanchor = value
    End Set
  End Property

  ''' <summary>
  ''' backgroundPositionHorizontal lists left, right and center, then inherit, then the units px, em
  ''' and %. backgroundPositionVertical uses the same layout with top and bottom in place of left
  ''' and right.
  ''' </summary>
  <Description("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property backgroundPositionHorizontal As String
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
    Set(ByVal value As String)
      abackgroundPositionHorizontal = value
    End Set
  End Property

  <Description("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property backgroundPositionVertical As String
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
      ' Both background-position lists hold seven entries and share center, inherit and the three
      ' units. Only the first two entries differ.
      Return abackgroundPositionVertical
    End Get
    Set(ByVal value As String)
      abackgroundPositionVertical = value
    End Set
  End Property

  ''' <summary>
  ''' backgroundRepeat offers repeat, no-repeat and inherit.
  ''' </summary>
  <Description("The style:backgroundRepeat attribute specifies whether a background image should be repeated or not."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property backgroundRepeat As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("repeat")
        .Add("no-repeat")
        .Add("inherit")
      End With
      Return abackgroundRepeat
    End Get
    Set(ByVal value As String)
      abackgroundRepeat = value
    End Set
  End Property

  ''' <summary>
  ''' blockProgressionDimension and inlineProgressionDimension build the same list: auto, inherit,
  ''' %, px, em. Here inherit comes second, whereas in the x and width lists it comes last.
  ''' </summary>
  <Description("The style:blockProgressionDimension attribute specifies distance between before-edges and after-edges."), _
 Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
 Public Property blockProgressionDimension As String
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
    Set(ByVal value As String)
      ablockProgressionDimension = value
    End Set
  End Property

  ''' <summary>
  ''' border, borderAfter, borderBefore, borderEnd and borderStart are all auto-implemented and use
  ''' the border editor. None of these five touches the shared list when read.
  ''' </summary>
  <Description("The style:border attribute sets the width, style, and color properties for the four borders simultaneously."), _
  Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
Public Property border As String

  <Description("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area."), _
  Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
Public Property borderAfter As String

  <Description("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area."), _
  Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
Public Property borderBefore As String

  <Description("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area."), _
  Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
Public Property borderEnd As String

  <Description("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area."), _
  Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(UITypeEditor))> _
Public Property borderStart As String

  ''' <summary>
  ''' breakAfter and breakBefore build identical three-entry lists: auto, line and inherit.
  ''' </summary>
  <Description("The style:breakAfter attribute forces a line break after an element if set to the value line."), _
   Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
   Public Property breakAfter As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("auto")
        .Add("line")
        .Add("inherit")
      End With
      Return abreakAfter
    End Get
    Set(ByVal value As String)
      abreakAfter = value
    End Set
  End Property

  <Description("The style:breakBefore attribute forces a line break before an element if set to the value line."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property breakBefore As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("auto")
        .Add("line")
        .Add("inherit")
      End With
      Return abreakBefore
    End Get
    Set(ByVal value As String)
      abreakBefore = value
    End Set
  End Property

  ''' <summary>
  ''' contentHeight lists auto, scale-to-fit, inherit and then px, em and %. That makes six entries,
  ''' one more than width because of scale-to-fit.
  ''' </summary>
  <Description("The style:contentHeight attribute alters the size of the background image."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property contentHeight As String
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
    Set(ByVal value As String)
      acontentHeight = value
    End Set
  End Property

  <Description("The style:contentWidth attribute alters the size of the background image."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property contentWidth As String
    Get
      ' This list offers the same values as contentHeight, but the units come in a different
      ' order.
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
    Set(ByVal value As String)
      acontentWidth = value
    End Set
  End Property

  <Description("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource."), _
   Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
   Public Property crop As String
    Get
      ' Only "auto" is offered. Crop dimensions are not in the list.
      With Form.Dropper.Items
        .Clear()
        .Add("auto")
      End With
      Return acrop
    End Get
    Set(ByVal value As String)
      acrop = value
    End Set
  End Property

  ''' <summary>
  ''' direction offers ltr, rtl and inherit.
  ''' </summary>
  <Description("The style:direction attribute specifies the direction in which text is rendered."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property direction As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("ltr")
        .Add("rtl")
        .Add("inherit")
      End With
      Return adirection
    End Get
    Set(ByVal value As String)
      adirection = value
    End Set
  End Property

  ''' <summary>
  ''' displayAlign offers five entries: auto, before, center, after and inherit.
  ''' </summary>
  <Description("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property displayAlign As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("auto")
        .Add("before")
        .Add("center")
        .Add("after")
        .Add("inherit")
      End With
      Return adisplayalign
    End Get
    Set(ByVal value As String)
      adisplayalign = value
    End Set
  End Property

  ''' <summary>
  ''' endIndent has no auto and lists its units as px, em, %. startIndent and the padding properties
  ''' list inherit, %, px, em instead, so the two indents do not show their units in the same order.
  ''' </summary>
  <Description("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property endIndent As String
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
    Set(ByVal value As String)
      aendIndent = value
    End Set
  End Property

  ''' <summary>
  ''' flip offers four entries: none, inlineProgression, blockProgression and both. There is no
  ''' inherit.
  ''' </summary>
  <Description("The style:flip attribute causes the pixels of the background image associated with an element to be flipped vertically or horizontally."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property flip As String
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
    Set(ByVal value As String)
      aflip = value
    End Set
  End Property

  ''' <summary>
  ''' font uses the browse editor and is auto-implemented. A font name is stored as entered, and
  ''' nothing here checks that the font is available.
  ''' </summary>
  <Description("The style:font attribute specifies the name of a font to use when rendering the text associated with an element. If the font is unavailable, the XML document is considered invalid."), _
  Category("Style"), Editor(GetType(PropertyBrowseDialog), GetType(UITypeEditor))> _
Public Property font As String

  <Description("The style:fontSize attribute specifies the size of the font."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property fontSize As String
    Get
      ' The list shows entries in the order of the Add calls: units first, then the size keywords,
      ' then "inherit".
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
      ' After this read the list holds thirteen entries: three units, seven absolute size
      ' keywords, smaller, larger and inherit.
      Return afontSize
    End Get
    Set(ByVal value As String)
      afontSize = value
    End Set
  End Property

  ''' <summary>
  ''' fontStyle offers six entries, ending with inherit after the five style keywords.
  ''' </summary>
  <Description("The style:fontStyle attribute specifies the style of the font used for rendering text."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property fontStyle As String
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
      Return afontStyle
    End Get
    Set(ByVal value As String)
      afontStyle = value
    End Set
  End Property

  <Description("The style:inlineProgressionDimension attribute specifies the distance between the start edge and the end edge of the content rectangle produced by an element."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property inlineProgressionDimension As String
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
    Set(ByVal value As String)
      ainlineProgressionDimension = value
    End Set
  End Property

  ''' <summary>
  ''' linefeedTreatment offers four treatment keywords followed by inherit.
  ''' </summary>
  <Description("The style:linefeedTreatment attribute specifies how linefeeds are treated when text is formatted."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property linefeedTreatment As String
    Get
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
    Set(ByVal value As String)
      alinefeedTreatment = value
    End Set
  End Property

  <Description("The style:lineHeight attribute determines the height of child elements that are positioned in a line area."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property lineHeight As String
    Get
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
    Set(ByVal value As String)
      alineHeight = value
    End Set
  End Property

  ''' <summary>
  ''' padding, paddingAfter, paddingBefore, paddingEnd, paddingStart and startIndent all build the
  ''' same four-entry list: inherit, %, px, em. Editing one of them means editing all six to keep
  ''' them matching.
  ''' </summary>
  <Description("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property padding As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("inherit")
        .Add("%")
        .Add("px")
        .Add("em")
      End With
      ' A padding value with several lengths, such as "1px 2px", is stored as one string. The
      ' setter does not split it per edge.
      Return apadding
    End Get
    Set(ByVal value As String)
      apadding = value
    End Set
  End Property

  <Description("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property paddingAfter As String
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
    Set(ByVal value As String)
      apaddingAfter = value
    End Set
  End Property

  <Description("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property paddingBefore As String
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
    Set(ByVal value As String)
      apaddingBefore = value
    End Set
  End Property

  <Description("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property paddingEnd As String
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
    Set(ByVal value As String)
      apaddingEnd = value
    End Set
  End Property

  <Description("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property paddingStart As String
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
    Set(ByVal value As String)
      apaddingStart = value
    End Set
  End Property

  ''' <summary>
  ''' scaling offers uniform, non-uniform and inherit.
  ''' </summary>
  <Description("The style:scaling attribute specifies whether or not elements are resized to preserve the aspect ratio."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property scaling As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("uniform")
        .Add("non-uniform")
        .Add("inherit")
      End With
      Return ascaling
    End Get
    Set(ByVal value As String)
      ascaling = value
    End Set
  End Property

  <Description("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property startIndent As String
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
    Set(ByVal value As String)
      astartIndent = value
    End Set
  End Property

  ''' <summary>
  ''' suppressAtLineBreak offers auto, suppress, retain and inherit.
  ''' </summary>
  <Description("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property suppressAtLineBreak As String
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
    Set(ByVal value As String)
      asuppressAtLineBreak = value
    End Set
  End Property

  ''' <summary>
  ''' textAlign offers start, center, end and inherit. There is no left or right, unlike
  ''' backgroundPositionHorizontal.
  ''' </summary>
  <Description("The style:textAlign attribute specifies the horizontal alignment of text."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property textAlign As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("start")
        .Add("center")
        .Add("end")
        .Add("inherit")
      End With
      Return atextAlign
    End Get
    Set(ByVal value As String)
      atextAlign = value
    End Set
  End Property

  <Description("The style:textAltitude attribute specifies the distance between the dominant baseline and the before edge of the content rectangle of an inline area."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property textAltitude As String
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
    Set(ByVal value As String)
      atextAltitude = value
    End Set
  End Property

  <Description("The style:textDepth attribute specifies the distance between the dominant baseline and the after edge of the content rectangle of an inline area."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property textDepth As String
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
    Set(ByVal value As String)
      atextDepth = value
    End Set
  End Property

  ''' <summary>
  ''' textIndent lists %, px, em and inherit. Unlike textAltitude and textDepth, it offers no auto.
  ''' </summary>
  <Description("The style:textIndent attribute specifies the amount of indentation to apply to the first line area of an element."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property textIndent As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("%")
        .Add("px")
        .Add("em")
        .Add("inherit")
      End With
      Return atextIndent
    End Get
    Set(ByVal value As String)
      atextIndent = value
    End Set
  End Property

  <Description("The style:whiteSpaceCollapse attribute specifies how consecutive white space is handled when text is rendered."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property whiteSpaceCollapse As String
    Get
      With Form.Dropper.Items
        .Clear()
        ' "false" and "true" here are list strings, stored as text, unlike the Boolean state
        ' properties.
        .Add("false")
        .Add("true")
        .Add("inherit")
      End With
      Return awhiteSpaceCollapse
    End Get
    Set(ByVal value As String)
      awhiteSpaceCollapse = value
    End Set
  End Property

  ''' <summary>
  ''' whiteSpaceTreatment offers five treatment keywords and then inherit, six entries in all.
  ''' </summary>
  <Description("The style:whiteSpaceTreatment attribute determines how white space is handled when formatting text."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property whiteSpaceTreatment As String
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
      Return awhiteSpaceTreatment
    End Get
    Set(ByVal value As String)
      awhiteSpaceTreatment = value
    End Set
  End Property

  ''' <summary>
  ''' wrapOption offers no-wrap, wrap and inherit.
  ''' </summary>
  <Description("The style:wrapOption attribute determines whether or not to perform automatic line breaking when rendering text."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property wrapOption As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("no-wrap")
        .Add("wrap")
        .Add("inherit")
      End With
      Return awrapOption
    End Get
    Set(ByVal value As String)
      awrapOption = value
    End Set
  End Property

  <Description("The style:writingMode attribute determines the progression directions of areas produced by elements."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property writingMode As String
    Get
      ' The writing modes are listed before "inherit", in the order of the Add calls.
      With Form.Dropper.Items
        .Clear()
        .Add("lr-tb")
        .Add("rl-tb")
        .Add("tb-rl")
        .Add("inherit")
      End With
      ' A mode set directly that is not one of the three listed, such as "rl-bt", is still stored
      ' and returned.
      Return awritingMode
    End Get
    Set(ByVal value As String)
      awritingMode = value
    End Set
  End Property

  ''' <summary>
  ''' Only "par" and "seq" are offered, with no "inherit".
  ''' </summary>
  <Description("The timeContainer attribute modifies the semantics of a time container."), _
  Category("Times"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property timeContainer As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("par")
        .Add("seq")
      End With
      ' After this read the list holds exactly par and seq.
      Return atimeContainer
    End Get
    Set(ByVal value As String)
      atimeContainer = value
    End Set
  End Property

  ''' <summary>
  ''' The brackets let the reserved word Type serve as the property name. The attribute it stands
  ''' for is type.
  ''' </summary>
  <Description("The type attribute specifies the media type of a resource."), _
  Category("Element"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property [type] As String
    Get
      With Form.Dropper.Items
        .Clear()
        ' The list is a fixed set of media types, with no "inherit" and no entries taken from the
        ' document.
        .Add("application/x-clearrect")
        .Add("application/x-graphic")
        .Add("audio/x-wav")
        .Add("image/cdw")
        .Add("image/cvi")
        .Add("image/jpeg")
        .Add("image/mng")
        .Add("image/png")
      End With
      ' The list now holds eight media types. A type set directly that is not among them is still
      ' kept in atype.
      Return atype
    End Get
    Set(ByVal value As String)
      atype = value
    End Set
  End Property

  <Description("The use attribute contains a list of identifiers whose content is applied when an enclosing cue element is active."), _
  Category("Element"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property use As String
    Get
      With Form.Dropper.Items
        .Clear()
      End With
      ' GetObjectsUse receives the emptied list and, unlike GetObjectsList, is passed no editor.
      Form.GetObjectsUse(Form.Dropper)
      ' The return happens after GetObjectsUse, so the list is filled before the value is handed
      ' back, the same order the other getters keep.
      Return ause
    End Get
    Set(ByVal value As String)
      ause = value
    End Set
  End Property

  ''' <summary>
  ''' Named paramvalue because value is already the Boolean state:value property. The attribute it
  ''' stands for is value.
  ''' </summary>
  <Description("The value attribute specifies a value associated with a param element."), _
  Category("Element")> Public Property paramvalue As String

  ''' <summary>
  ''' base and lang are auto-implemented, have no Editor and leave the shared list as it was. A
  ''' relative base such as "media/" is stored as given.
  ''' </summary>
  <Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs."), _
  Category("xml")> Public Property base As String

  <Description("The xml:lang attribute specifies the language or locale of the content."), _
  Category("xml")> Public Property lang As String

  ''' <summary>
  ''' This property has no Editor attribute, yet its getter still empties the shared list.
  ''' </summary>
  <Description("The xml:space attribute specifies how whitespace is treated."), _
  Category("xml")> Public Property space As String
    Get
      With Form.Dropper.Items
        .Clear()
      End With
      ' The getter returns aspace after emptying the list, so a value such as "preserve" comes
      ' back unchanged.
      Return aspace
    End Get
    Set(ByVal value As String)
      aspace = value
    End Set
  End Property

  <Description("The style attribute associates an element with one or more style elements."), _
  Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property style As String
    Get
      With Form.Dropper.Items
        .Clear()
      End With
      ' The offered styles come from GetObjectStyles reading Form.Styles, which is called only
      ' after the list is emptied.
      Form.GetObjectStyles(Form.Styles, Form.Dropper)
      ' The field is returned only after GetObjectStyles runs, so the list is already rebuilt from
      ' Form.Styles when the value comes back.
      Return astyle
    End Get
    Set(ByVal value As String)
      astyle = value
    End Set
  End Property

  ''' <summary>
  ''' The leading underscore is needed because Select is a reserved word in Visual Basic. The
  ''' attribute it stands for is select.
  ''' </summary>
  <Description("The select attribute indicates the content elements that are the target of an animate, event, or set element."), _
  Category("Element"), Editor(GetType(PropertyPathExpressionDialog), GetType(UITypeEditor))> _
Public Property _select As String

  ''' <summary>
  ''' color shares the color editor with backgroundColor and, like it, is auto-implemented, keeping
  ''' the text as given.
  ''' </summary>
  <Description("The style:color attribute sets the foreground color of an element."), _
  Category("Style"), Editor(GetType(PropertyColorDialog), GetType(UITypeEditor))> _
Public Property color As String

  ''' <summary>
  ''' Unlike navDown and the other direction properties, this one is declared last in the class, but
  ''' it fills the list the same way.
  ''' </summary>
  <Description("The style:navUp attribute specifies which elements receive the focus when an up event is received from the user."), _
  Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(UITypeEditor))> _
Public Property navUp As String
    Get
      With Form.Dropper.Items
        .Clear()
        .Add("none")
        .Add("inherit")
      End With
      ' Here the call sits after the With block rather than inside it. It still runs after "none"
      ' and "inherit" are added, the same order as navDown and the other direction properties.
      Form.GetObjectsList(Form.Editor, Form.Dropper)
      ' As in the other getters, the returned anavUp is the stored field, whatever entries
      ' GetObjectsList placed in the list.
      Return anavUp
    End Get
    Set(ByVal value As String)
      anavUp = value
    End Set
  End Property
End Class
