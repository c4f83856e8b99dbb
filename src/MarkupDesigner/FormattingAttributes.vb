Imports System.ComponentModel

''' <summary>
''' Holds one element's attributes as strings (two as Booleans) for editing in a property grid.
''' Reading most properties has a side effect: the getter clears the shared list Form.Dropper.Items
''' and refills it with that attribute's allowed entries. The list therefore always reflects the
''' property read most recently, and any code that reads these properties replaces it. Setters store
''' the value exactly as given, with no check against the listed entries. Nothing, empty strings and
''' duplicates are kept as they are.
''' </summary>
Public Class FormattingAttributes
    ''' <summary>
    ''' Backing fields start as Nothing, or False for the two Boolean ones, until a setter runs.
    ''' Each field carries an "a" prefix in front of its property's name.
    ''' </summary>
    Private abegin As String
    ''' <summary>
    ''' aclassA backs the _class property rather than a property named classA. Form.GetObjectsClass
    ''' reaches it through reflection by the name _class, with case ignored, and never by the
    ''' field's own name.
    ''' </summary>
    Private aclassA As String
    Private adur As String
    ''' <summary>
    ''' aend backs EndTime. Form's font button writes the end time under both "End" and "EndTime".
    ''' The lookup ignores case but still needs the whole name, so only "EndTime" finds a property,
    ''' and this field is the one that gets filled.
    ''' </summary>
    Private aend As String
    ''' <summary>
    ''' aid is what Form.ShowNode appends to the tree node's label and what AddIds collects for the
    ''' nav drop-downs. An id left as Nothing or set to an empty string is skipped by both.
    ''' </summary>
    Private aid As String
    Private aenabled As Boolean
    Private aforeground As Boolean
    ''' <summary>
    ''' astyle keeps only the text that was picked or typed. Nothing ties it to a style node, so
    ''' deleting that style in Form's tree or changing its id leaves this value as it was.
    ''' </summary>
    Private astyle As String
    Private aanchor As String
    Private abackgroundColor As String
    Private abackgroundFrame As String
    Private abackgroundImage As String
    Private abackgroundPositionHorizontal As String
    Private abackgroundPositionVertical As String
    Private abackgroundRepeat As String
    Private aborder As String
    Private aborderAfter As String
    Private aborderBefore As String
    Private aborderEnd As String
    Private aborderStart As String
    Private abreakAfter As String
    Private abreakBefore As String
    ''' <summary>
    ''' acolor is written by Form's font button as rgb text built from the chosen colour's three
    ''' channels. For pure red that is "rgb(255,0,0)", with no spaces.
    ''' </summary>
    Private acolor As String
    Private acontentHeight As String
    Private acontentWidth As String
    Private acrop As String
    Private adirection As String
    Private adisplay As String
    Private adisplayAlign As String
    Private aendIndent As String
    Private aflip As String
    ''' <summary>
    ''' afont receives a full file path from Form's font button, not a family name: the system Fonts
    ''' folder, a backslash and the chosen .ttf file name.
    ''' </summary>
    Private afont As String
    ''' <summary>
    ''' afontSize is filled by Form's font button with the dialog's number followed by px. A size of
    ''' 12 becomes "12px".
    ''' </summary>
    Private afontSize As String
    Private afontStyle As String
    Private aheight As String
    Private ainlineProgressionDimension As String
    Private alinefeedTreatment As String
    Private alineHeight As String
    ''' <summary>
    ''' The nav fields, from here down to anavUp, each hold one target id or keyword as text. They
    ''' are not updated when the target element is renamed or removed from the tree.
    ''' </summary>
    Private anavDown As String
    Private anavIndex As String
    Private anavLeft As String
    Private anavLeftDown As String
    Private anavLeftUp As String
    Private anavRight As String
    Private anavRightDown As String
    Private anavRightUp As String
    Private anavUp As String
    Private aopacity As String
    Private apadding As String
    Private apaddingAfter As String
    Private apaddingBefore As String
    Private apaddingEnd As String
    Private apaddingStart As String
    Private aposition As String
    Private ascaling As String
    Private astartIndent As String

    Private asuppressAtLineBreak As String
    Private atextAlign As String
    Private atextAltitude As String
    Private atextDepth As String
    Private atextIndent As String
    Private avisibility As String
    Private awidth As String
    Private awhiteSpaceCollapse As String
    Private awhiteSpaceTreatment As String
    Private awrapOption As String
    Private awritingMode As String
    Private ax As String
    Private ay As String
    Private atimeContainer As String
    ''' <summary>
    ''' abase backs XmlBase. A reflection lookup for "base" through Form.ReadAttribute or
    ''' WriteAttribute would find no property, because the property's full name is XmlBase.
    ''' </summary>
    Private abase As String
    Private alang As String
    Private aspace As String
    Private azIndex As String
    ''' <summary>
    ''' This getter does not touch Form.Dropper, so the shared list keeps whatever entries the
    ''' previously read property left in it.
    ''' </summary>
    <Category("Times"), Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval.")> Public Property begin() As String
        Get
            ' Form's font button writes begin only when its Begin mask is complete, so a partly
            ' typed time never reaches this getter by that path.
            Return abegin
        End Get
        Set(ByVal value As String)
            ' The setter stores what it is given. Both the grid's time editor and Form's font
            ' button end here, and neither one's text is checked against a time format.
            abegin = value

        End Set
    End Property
    ''' <summary>
    ''' Class is a reserved word in Visual Basic, so the property is named _class, and the grid
    ''' shows that name rather than the attribute name.
    ''' </summary>
    <Category("Identification"), Description("The class attribute is specifies list of style classes that may be referenced by XPath.")> Public Property _class() As String
        Get
            ' Reading _class has no side effect on the shared list. This matters because
            ' Form.GetObjectsClass reads it on every node of the tree while filling a ComboBox of
            ' its own.
            Return aclassA
        End Get
        Set(ByVal value As String)
            ' Form.GetObjectsClass splits this text on spaces, drops empty parts and skips names
            ' already in its list. "title  main title" therefore yields title and main, once each.
            aclassA = value

        End Set
    End Property
    <Category("Times"), Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The dur attribute specifies the duration of the active interval.")> Public Property dur() As String
        Get

            ' The list is only cleared here and nothing is added, so after dur is read the shared
            ' list is empty instead of holding another property's entries.
            With Form.Dropper.Items

                .Clear()

            End With
            ' The stored value comes back untouched, even though the list was just emptied.
            Return adur
        End Get
        Set(ByVal value As String)
            adur = value

        End Set
    End Property
    ''' <summary>
    ''' End is a reserved word in Visual Basic, so the property is named EndTime. The grid shows
    ''' EndTime, while the value it holds is the end attribute.
    ''' </summary>
    <Category("Times"), Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval.")> Public Property EndTime() As String
        Get
            ' No list side effect here either, so Form's reflection reads and the grid's time
            ' editor leave the shared list as it was.
            Return aend
        End Get
        Set(ByVal value As String)
            ' When Form's font button writes the end time, the "End" lookup misses and "EndTime"
            ' lands here. Both calls carry the same text, so their order does not change the
            ' result.
            aend = value

        End Set
    End Property
    <Category("Identification"), Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> Public Property id() As String
        Get
            ' This getter must stay free of list changes. Every nav getter calls
            ' Form.GetObjectsList, which reads id on every node through reflection while the
            ' shared list is being filled. A Clear here would wipe out none, inherit and any ids
            ' added so far.
            Return aid
        End Get
        Set(ByVal value As String)
            ' A change made in the grid raises Form's PropertyValueChanged handler, which reruns
            ' ShowNode. With id "intro", the node label becomes the element's type name, a space
            ' and intro, followed by ": " and the content if some has been entered.
            aid = value

        End Set
    End Property
    ''' <summary>
    ''' A Boolean, so the grid offers only True and False, and this attribute cannot take a keyword
    ''' such as inherit. It reads False until set.
    ''' </summary>
    <Category("State"), Description("The state:enabled attribute is used to modify the enabled property associated with an element.")> Public Property enabled() As Boolean
        Get
            ' If this is read through Form.ReadAttribute, CStr turns the Boolean into the text
            ' "True" or "False" rather than a lowercase form.
            Return aenabled
        End Get
        Set(ByVal value As Boolean)
            aenabled = value

        End Set
    End Property
    ''' <summary>
    ''' A Boolean like enabled, so it defaults to False and has no inherit choice.
    ''' </summary>
    <Category("State"), Description("The state:foreground attribute is used to modify the foreground property associated with an element.")> Public Property foreground() As Boolean
        Get
            Return aforeground
        End Get
        Set(ByVal value As Boolean)
            aforeground = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style attribute associates an element with one or more style elements.")> Public Property style() As String
        Get

            ' The clear must run before GetObjectStyles, otherwise entries from the last property
            ' read would be mixed in with the style names.
            With Form.Dropper.Items

                .Clear()

            End With
            ' Filled from Form.Styles on every read rather than once, so the list follows the
            ' styles that exist at the moment the property is read.
            Form.GetObjectStyles(Form.Styles, Form.Dropper)
            ' With two style nodes under the styling node, with ids s1 and s2, plus one with no
            ' id, the list ends up as s1, s2. GetObjectStyles adds without checking for
            ' duplicates, so two styles sharing an id are listed twice. It walks Form.Styles,
            ' which Form's constructor sets through NewDocument, and a new document replaces it.
            Return astyle
        End Get
        Set(ByVal value As String)
            ' Only the text is stored. Picking from the drop-down or typing directly both end
            ' here, with no check that a style with that id exists.
            astyle = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:anchor attribute is used to control how the style:x, style:y, style:width, and style:height attributes are converted into the XSL traits: top-position, left-position, right-position, and bottom-position.")> Public Property anchor() As String
        Get

            With Form.Dropper.Items

                ' Every drop-down getter clears first and then adds its fixed entries. Removing
                ' the Clear call would let entries from earlier reads pile up in the shared list.
                .Clear()
                ' After a read the list holds these nine entries at indices 0 to 8: center first,
                ' then the three end forms, then the three start forms.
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
            ' The returned value need not be one of the nine entries. The getter hands back
            ' whatever the setter last stored, or Nothing.
            Return aanchor
        End Get
        Set(ByVal value As String)
            aanchor = value

        End Set
    End Property
    <Category("Display"), Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:backgroundColor attribute is used to set or animate the color of the background of an element.")> Public Property backgroundColor() As String
        Get
            ' Edited through PropertyColorDialog. Reading it does not touch the shared list, so
            ' the entries from the property read before stay in place.
            Return abackgroundColor
        End Get
        Set(ByVal value As String)
            ' Stored as text, with no conversion to a colour value, so any form the editor or a
            ' user types is kept verbatim.
            abackgroundColor = value

        End Set
    End Property
    <Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element.")> Public Property backgroundFrame() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Only the keyword inherit is listed. A frame index is not among the entries, and
                ' the setter accepts any string.
                .Add("inherit")

            End With
            ' Returns the stored text, which may be a frame number typed by hand even though only
            ' inherit is offered.
            Return abackgroundFrame
        End Get
        Set(ByVal value As String)
            abackgroundFrame = value

        End Set
    End Property
    <Category("Display"), Editor(GetType(PropertyBrowseDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:backgroundImage attribute sets the image to be rendered in the background of an element.")> Public Property backgroundImage() As String
        Get
            ' Edited through PropertyBrowseDialog and free of list side effects. The stored text
            ' is whatever that editor or the user supplies, with no check that a file exists.
            Return abackgroundImage
        End Get
        Set(ByVal value As String)
            abackgroundImage = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element.")> Public Property backgroundPositionHorizontal() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' After a read the list holds seven entries in this order: left, right, center,
                ' inherit, px, em, %.
                .Add("left")
                .Add("right")
                .Add("center")
                .Add("inherit")
                ' The entries px, em and % are bare unit names with no number attached, listed
                ' next to the keyword values.
                .Add("px")
                .Add("em")
                .Add("%")

            End With
            ' Returns the stored text whether it came from the list or was typed, for example a
            ' number with its unit.
            Return abackgroundPositionHorizontal
        End Get
        Set(ByVal value As String)
            abackgroundPositionHorizontal = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element.")> Public Property backgroundPositionVertical() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' The same pattern as the horizontal list, but with top and bottom in place of
                ' left and right.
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
        Set(ByVal value As String)
            abackgroundPositionVertical = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:backgroundRepeat attribute specifies whether a background image should be repeated or not.")> Public Property backgroundRepeat() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Three entries. no-repeat carries its hyphen, so it is stored exactly as listed
                ' when picked.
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
    ''' The border properties are edited through PropertyBorderDialog and do not touch the shared
    ''' list when read.
    ''' </summary>
    <Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:border attribute sets the width, style, and color properties for the four borders simultaneously.")> Public Property border() As String
        Get
            ' The whole border setting lives in this one string. Width, style and colour are not
            ' split into separate fields, so changing one part means replacing the whole text.
            Return aborder
        End Get
        Set(ByVal value As String)
            aborder = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area.")> Public Property borderAfter() As String
        Get
            ' Each edge has its own field. Setting border does not change borderAfter,
            ' borderBefore, borderEnd or borderStart, and setting one of those does not change
            ' border.
            Return aborderAfter
        End Get
        Set(ByVal value As String)
            aborderAfter = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area.")> Public Property borderBefore() As String
        Get
            Return aborderBefore
        End Get
        Set(ByVal value As String)
            aborderBefore = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area.")> Public Property borderEnd() As String
        Get
            Return aborderEnd
        End Get
        Set(ByVal value As String)
            aborderEnd = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area.")> Public Property borderStart() As String
        Get
            Return aborderStart
        End Get
        Set(ByVal value As String)
            aborderStart = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:breakAfter attribute forces a line break after an element if set to the value line.")> Public Property breakAfter() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' auto, line and inherit, at indices 0 to 2. breakBefore lists the same three in
                ' the same order.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:breakBefore attribute forces a line break before an element if set to the value line.")> Public Property breakBefore() As String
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
    <Category("Style"), Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:color attribute sets the foreground color of an element.")> Public Property color() As String
        Get
            ' No list side effect. Form's font button and the grid's colour editor both write this
            ' same field.
            Return acolor
        End Get
        Set(ByVal value As String)
            ' Stored as given. After Form's font button sets it, Grid.Refresh in that handler
            ' makes the grid read and show the new rgb text.
            acolor = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:contentHeight attribute alters the size of the background image.")> Public Property contentHeight() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Offers auto, scale-to-fit and inherit plus the three bare units. The
                ' contentWidth getter lists the same entries in a different order.
                .Add("auto")
                .Add("scale-to-fit")
                .Add("inherit")
                .Add("px")
                .Add("em")
                .Add("%")

            End With
            ' Returns the stored text. A value such as a number with px is not among the entries
            ' but is accepted by the setter.
            Return acontentHeight
        End Get
        Set(ByVal value As String)
            acontentHeight = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:contentWidth attribute alters the size of the background image.")> Public Property contentWidth() As String
        Get

            With Form.Dropper.Items

                ' The same entries as contentHeight, with % placed before px and em.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource.")> Public Property crop() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Only auto is listed. A sub-rectangle value is not among the entries, and the
                ' setter accepts any string.
                .Add("auto")

            End With
            Return acrop
        End Get
        Set(ByVal value As String)
            acrop = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:direction attribute specifies the direction in which text is rendered.")> Public Property direction() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Three entries, ltr, rtl and inherit, at indices 0 to 2.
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
    <Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer.")> Public Property display() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Three entries, auto, none and inherit. The visibility getter offers visible and
                ' hidden instead.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element.")> Public Property displayAlign() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Five entries, with auto first and inherit last, and before, center and after
                ' between them.
                .Add("auto")
                .Add("before")
                .Add("center")
                .Add("after")
                .Add("inherit")

            End With
            Return adisplayAlign
        End Get
        Set(ByVal value As String)
            adisplayAlign = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle.")> Public Property endIndent() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Unlike height or width there is no auto entry here: only inherit and the three
                ' bare units, in the order inherit, px, em, %.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:flip attribute causes the pixels of the background image associated with an element to be flipped vertically or horizontally.")> Public Property flip() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Four entries and no inherit, unlike most of the keyword lists in this class.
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
    ''' Edited through PropertyBrowseDialog, the same editor as backgroundImage. The getter does not
    ''' touch the shared list.
    ''' </summary>
    <Category("Style"), Editor(GetType(PropertyBrowseDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:font attribute specifies the name of a font to use when rendering the text associated with an element. If the font is unavailable, the XML document is considered invalid.")> Public Property font() As String
        Get
            ' No list side effect, so the path Form's font button stores can be read back without
            ' disturbing the drop-down.
            Return afont
        End Get
        Set(ByVal value As String)
            ' Form's font button stores the full path of the chosen .ttf file here. Grid edits
            ' through PropertyBrowseDialog also end here, with no check that the file exists.
            afont = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:fontSize attribute specifies the size of the font.")> Public Property fontSize() As String
        Get

            With Form.Dropper.Items

                .Clear()


                ' The units come first, then the size keywords from xx-small to xx-large, then
                ' smaller, larger and inherit, in that order.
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
        Set(ByVal value As String)
            ' After a read the list has thirteen entries. The font button's value, such as "12px",
            ' is not one of them but is stored all the same.
            afontSize = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:fontStyle attribute specifies the style of the font used for rendering text.")> Public Property fontStyle() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Six entries, from normal to reverse-oblique, with inherit last.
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
    <Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:height attribute specifies the content height of an element if the positioning is absolute.")> Public Property height() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Five entries in the order auto, %, px, em, inherit. lineHeight, textAltitude,
                ' textDepth, width, x and y use this same order.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:inlineProgressionDimension attribute specifies the distance between the start edge and the end edge of the content rectangle produced by an element.")> Public Property inlineProgressionDimension() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' The same five entries as height, but with inherit in second place, before the
                ' units.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:linefeedTreatment attribute specifies how linefeeds are treated when text is formatted.")> Public Property linefeedTreatment() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Five entries. The two treat-as forms keep their hyphens exactly as listed.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:lineHeight attribute determines the height of child elements that are positioned in a line area.")> Public Property lineHeight() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Same five entries and order as height.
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
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navDown attribute specifies which elements receive the focus when a down event is received from the user.")> Public Property navDown() As String
        Get

            With Form.Dropper.Items

                ' Each nav getter puts none and inherit in first, then asks GetObjectsList for the
                ' elements in Form.Editor as targets. The target list is rebuilt from the editor's
                ' current content on every read.
                .Clear()
                .Add("none")
                .Add("inherit")
                ' Passing Form.Dropper hands the same shared list to GetObjectsList. What it adds
                ' lands after none and inherit unless that method reorders or clears the list.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            ' Returns one stored id or keyword. It is not compared with the freshly built list, so
            ' a target that no longer exists still comes back.
            Return anavDown
        End Get
        Set(ByVal value As String)
            ' Nothing checks that the id matches an element in Form.Editor.
            anavDown = value

        End Set
    End Property
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navIndex attribute defines the order which elements receive focus when up, down, left, or right events are received from the user.")> Public Property navIndex() As String
        Get

            With Form.Dropper.Items

                ' Unlike the directional nav properties, this one lists only auto and none, with
                ' no element targets and no inherit.
                .Clear()


                .Add("auto")
                .Add("none")

            End With
            Return anavIndex
        End Get
        Set(ByVal value As String)
            anavIndex = value

        End Set
    End Property
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navLeft attribute specifies which elements receive the focus when a left event is received from the user.")> Public Property navLeft() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' With elements whose ids are a and b, plus one without an id, the list becomes
                ' none, inherit, a, b. GetObjectsList walks the whole tree, so the element being
                ' edited is listed if it has an id, and duplicate ids appear twice.
                .Add("none")
                .Add("inherit")
                ' GetObjectsList is an instance method called through the class name Form. Visual
                ' Basic resolves that to the form's default instance, the same one whose Editor
                ' and Dropper are named here.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavLeft
        End Get
        Set(ByVal value As String)
            anavLeft = value

        End Set
    End Property
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navLeftDown attribute specifies which elements receive the focus when a left-down event is received from the user.")> Public Property navLeftDown() As String
        Get

            With Form.Dropper.Items

                .Clear()
                .Add("none")
                .Add("inherit")
                ' Same fill as navLeft: none and inherit, then every non-empty id in tree order,
                ' parents before their children.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavLeftDown
        End Get
        Set(ByVal value As String)
            anavLeftDown = value

        End Set
    End Property
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navLeftUp attribute specifies which elements receive the focus when a left-up event is received from the user.")> Public Property navLeftUp() As String
        Get

            With Form.Dropper.Items

                .Clear()
                .Add("none")
                .Add("inherit")
                ' The list is rebuilt on every read, so an element added or deleted in the editor
                ' shows up or disappears the next time this property is read.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavLeftUp
        End Get
        Set(ByVal value As String)
            anavLeftUp = value

        End Set
    End Property
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navRight attribute specifies which elements receive the focus when a right event is received from the user.")> Public Property navRight() As String
        Get

            With Form.Dropper.Items

                .Clear()
                .Add("none")
                .Add("inherit")
                ' Order of steps matters: clearing after GetObjectsList would leave only none and
                ' inherit.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavRight
        End Get
        Set(ByVal value As String)
            anavRight = value

        End Set
    End Property
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navRightDown attribute specifies which elements receive the focus when a right-down event is received from the user.")> Public Property navRightDown() As String
        Get

            With Form.Dropper.Items

                .Clear()
                .Add("none")
                .Add("inherit")
                ' Same pattern as the other directional nav getters.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavRightDown
        End Get
        Set(ByVal value As String)
            anavRightDown = value

        End Set
    End Property
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navRightUp attribute specifies which elements receive the focus when a right-up event is received from the user.")> Public Property navRightUp() As String
        Get

            With Form.Dropper.Items

                .Clear()
                .Add("none")
                .Add("inherit")
                ' Same pattern as the other directional nav getters.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavRightUp
        End Get
        Set(ByVal value As String)
            anavRightUp = value

        End Set
    End Property
    <Category("Navigation"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:navUp attribute specifies which elements receive the focus when an up event is received from the user.")> Public Property navUp() As String
        Get

            With Form.Dropper.Items

                .Clear()
                .Add("none")
                .Add("inherit")

            End With
            ' The call sits after the With block. Form.Dropper is named directly, so the effect is
            ' the same as in the other nav getters, where the call is inside the block.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            ' The stored value is independent of the list built just before.
            Return anavUp
        End Get
        Set(ByVal value As String)
            anavUp = value

        End Set
    End Property
    <Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element.")> Public Property opacity() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Only inherit is listed. An alpha value is not among the entries, and the setter
                ' accepts any string.
                .Add("inherit")

            End With
            Return aopacity
        End Get
        Set(ByVal value As String)
            aopacity = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively.")> Public Property padding() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Four entries in the order inherit, %, px, em. The four edge padding getters
                ' below list the same four in the same order.
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")

            End With
            Return apadding
        End Get
        Set(ByVal value As String)
            ' Independent of the four edge fields. Setting padding leaves paddingAfter,
            ' paddingBefore, paddingEnd and paddingStart as they were.
            apadding = value

        End Set
    End Property
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area.")> Public Property paddingAfter() As String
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area.")> Public Property paddingBefore() As String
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area.")> Public Property paddingEnd() As String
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area.")> Public Property paddingStart() As String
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
    <Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:position attribute determines whether the x- and y-coordinates of elements are positioned relative to the parent element, or to their computed position in normal document flow.")> Public Property position() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' The listed keywords are static, relative, absolute and inherit. The descriptions
                ' of height, x, y and zIndex speak of absolute positioning, which is selected
                ' here.
                .Add("static")
                ' Four entries, from static to inherit.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:scaling attribute specifies whether or not elements are resized to preserve the aspect ratio.")> Public Property scaling() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Three entries. non-uniform keeps its hyphen.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element.")> Public Property startIndent() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Same four entries as endIndent but in a different order: inherit, %, px, em,
                ' against inherit, px, em, % there.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area.")> Public Property suppressAtLineBreak() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' The entries are auto, suppress, retain and inherit.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:textAlign attribute specifies the horizontal alignment of text.")> Public Property textAlign() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Alignment uses start and end rather than left and right, so the result follows
                ' the writing direction.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:textAltitude attribute specifies the distance between the dominant baseline and the before edge of the content rectangle of an inline area.")> Public Property textAltitude() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Same five entries and order as textDepth and height.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:textDepth attribute specifies the distance between the dominant baseline and the after edge of the content rectangle of an inline area.")> Public Property textDepth() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Same five entries and order as textAltitude.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:textIndent attribute specifies the amount of indentation to apply to the first line area of an element.")> Public Property textIndent() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' There is no auto entry here, unlike textAltitude and textDepth: only the three
                ' units and inherit.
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
    <Category("Display"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:visibility attribute determines whether an element is visible or not.")> Public Property visibility() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Three entries, visible, hidden and inherit, at indices 0 to 2.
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
    <Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:width attribute determines the width of the content of an element.")> Public Property width() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Same five entries and order as height.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:whiteSpaceCollapse attribute specifies how consecutive white space is handled when text is rendered.")> Public Property whiteSpaceCollapse() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Kept as a String rather than a Boolean so that inherit can be stored next to
                ' true and false. The values are the lowercase text forms.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:whiteSpaceTreatment attribute determines how white space is handled when formatting text.")> Public Property whiteSpaceTreatment() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Six entries: ignore, preserve, the three ignore forms, then inherit.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:wrapOption attribute determines whether or not to perform automatic line breaking when rendering text.")> Public Property wrapOption() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Three entries, with no-wrap first and wrap second.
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
    <Category("Style"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:writingMode attribute determines the progression directions of areas produced by elements.")> Public Property writingMode() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' The entries are lr-tb, rl-tb, tb-rl and inherit.
                .Add("lr-tb")
                .Add("rl-tb")
                .Add("tb-rl")
                .Add("inherit")

            End With
            Return awritingMode
        End Get
        Set(ByVal value As String)
            awritingMode = value

        End Set
    End Property
    <Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:x attribute determines the horizontal position of the element relative to its parent if it is positioned absolutely.")> Public Property x() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Same five entries and order as height.
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")

            End With
            Return ax
        End Get
        Set(ByVal value As String)
            ax = value

        End Set
    End Property
    <Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:y attribute determines the vertical position of the element relative to its parent if it is positioned absolutely.")> Public Property y() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' Same five entries and order as x.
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
    ''' Only par and seq are listed, with no inherit entry.
    ''' </summary>
    <Category("Times"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The timeContainer attribute modifies the semantics of a time container.")> Public Property timeContainer() As String
        Get

            With Form.Dropper.Items

                .Clear()
                ' The entries are written in lowercase, as par and seq.
                .Add("par")
                .Add("seq")

            End With
            ' Returns the stored text, which may be something other than par or seq if it was
            ' typed.
            Return atimeContainer
        End Get
        Set(ByVal value As String)
            atimeContainer = value

        End Set
    End Property
    ''' <summary>
    ''' No Editor attribute, so the grid edits it as plain text. Reading it leaves the shared list
    ''' as it was.
    ''' </summary>
    <Category("xml"), Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> Public Property XmlBase() As String
        Get
            ' No list side effect. The grid shows the name XmlBase, which is also the name a
            ' reflection lookup must use.
            Return abase
        End Get
        Set(ByVal value As String)
            ' Stored verbatim. No check is made that the text forms a URI.
            abase = value

        End Set
    End Property
    ''' <summary>
    ''' Plain text with no editor. Reading it leaves the shared list as it was.
    ''' </summary>
    <Category("xml"), Description("The xml:lang attribute specifies the language or locale of the content.")> Public Property lang() As String
        Get
            ' Stored and returned as plain text, with no check of the language tag.
            Return alang
        End Get
        Set(ByVal value As String)
            alang = value

        End Set
    End Property
    ''' <summary>
    ''' The shared list is cleared but nothing is added, so it is empty after this read. No Editor
    ''' attribute is set, so the grid edits the value as plain text.
    ''' </summary>
    <Category("xml"), Description("The xml:space attribute specifies how whitespace is treated.")> Public Property space() As String
        Get

            With Form.Dropper.Items

                .Clear()


            End With
            ' Returns the stored text, while the shared list stays empty until another getter
            ' fills it.
            Return aspace
        End Get
        Set(ByVal value As String)
            ' Stored verbatim. Without a list or editor, any text typed into the grid ends up
            ' here.
            aspace = value

        End Set
    End Property
    ''' <summary>
    ''' Only auto and inherit are listed. A numeric stacking order is not among the entries, and the
    ''' setter accepts any string.
    ''' </summary>
    <Category("Positioning"), Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor)), Description("The style:zIndex attribute determines the composition order of overlapping elements, if and only if those elements are positioned absolutely.")> Public Property zIndex() As String
        Get

            With Form.Dropper.Items

                .Clear()
                .Add("auto")
                .Add("inherit")

            End With
            ' Returns the stored text, for example a typed number.
            Return azIndex
        End Get
        Set(ByVal value As String)
            ' Stored as given. No number check is made on the text.
            azIndex = value

        End Set
    End Property
End Class
