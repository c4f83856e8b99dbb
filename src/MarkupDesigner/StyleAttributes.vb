''' <summary>
''' Render set element in HD DVD-Video Disc. This element contains the declaration style, id, xml
''' </summary>
Public Class StyleAttributes

    ''' <summary>
    ''' Every getter that fills Form.Dropper has a side effect: it throws away whatever choices the
    ''' previous getter left and puts in its own. Any code that reads these properties therefore
    ''' also rewrites that list, whether it is the property grid drawing its rows or code writing
    ''' the markup out. Setters never check a value against the list. Any string, Nothing included,
    ''' is stored exactly as given. String fields hold Nothing and Boolean fields hold False until
    ''' something sets them.
    ''' </summary>
    Private aid As String
    ''' <summary>
    ''' The six Boolean fields back the State category. A Boolean cannot be Nothing, so the field
    ''' alone cannot show whether a state was never set or was set to False on purpose. Any reader
    ''' of these properties sees the same False in both cases.
    ''' </summary>
    Private aactioned As Boolean
    Private aenabled As Boolean
    Private afocused As Boolean
    Private aforeground As Boolean
    Private apointer As Boolean
    Private avalue As Boolean

    ''' <summary>
    ''' The background fields divide by editor. The properties over abackgroundColor and
    ''' abackgroundImage declare PropertyColorDialog and PropertyBrowseDialog, so their getters
    ''' leave Form.Dropper alone. The getters over abackgroundFrame, the two position fields and
    ''' abackgroundRepeat each rebuild the list before returning.
    ''' </summary>
    Private aanchor As String
    Private abackgroundColor As String
    Private abackgroundFrame As String
    Private abackgroundImage As String
    ''' <summary>
    ''' Horizontal and vertical background positions live in two independent fields. Nothing in this
    ''' class combines them into one value, so assigning one leaves the other exactly as it was.
    ''' </summary>
    Private abackgroundPositionHorizontal As String
    Private abackgroundPositionVertical As String
    Private abackgroundRepeat As String

    ''' <summary>
    ''' blockProgressionDimension and inlineProgressionDimension keep separate fields. Their getters
    ''' list the same five choices in the same order, but they share no storage.
    ''' </summary>
    Private ablockProgressionDimension As String
    ''' <summary>
    ''' Five border fields: one for the shorthand and one for each of the four edges. Each is
    ''' written only through its own property's setter, so no value flows from the shorthand to the
    ''' edges.
    ''' </summary>
    Private aborder As String
    Private aborderAfter As String
    Private aborderBefore As String
    Private aborderEnd As String
    Private aborderStart As String
    ''' <summary>
    ''' The break fields hold text such as auto or line. No enumeration limits them, so any string a
    ''' caller assigns is kept.
    ''' </summary>
    Private abreakAfter As String
    Private abreakBefore As String

    ''' <summary>
    ''' acolor holds whatever string PropertyColorDialog or other code assigns. No colour parsing or
    ''' format check happens anywhere in this class.
    ''' </summary>
    Private acolor As String
    Private acontentHeight As String
    Private acontentWidth As String
    ''' <summary>
    ''' acrop is one string, so a sub-rectangle written from code is kept verbatim and never split
    ''' into separate numbers here.
    ''' </summary>
    Private acrop As String

    ''' <summary>
    ''' The direction and display fields back getters that each rebuild Form.Dropper. The text these
    ''' fields hold is independent of which list was built last.
    ''' </summary>
    Private adirection As String
    Private adisplay As String
    Private adisplayAlign As String

    Private aendIndent As String

    ''' <summary>
    ''' aflip, afont, afontSize and afontStyle are independent strings. Only afont's property uses
    ''' the browse editor, so reading font is the one read in this group that leaves Form.Dropper
    ''' untouched.
    ''' </summary>
    Private aflip As String
    Private afont As String
    Private afontSize As String
    Private afontStyle As String

    ''' <summary>
    ''' aheight is a string, so a length such as 100px is stored as text with its unit attached and
    ''' nothing here ever reads it as a number.
    ''' </summary>
    Private aheight As String

    Private ainlineProgressionDimension As String

    Private alinefeedTreatment As String
    Private alineHeight As String

    ''' <summary>
    ''' The nine navigation fields all hold plain strings. Their getters differ, though: the eight
    ''' directional ones call Form.GetObjectsList after their keywords, while the getter over
    ''' anavIndex adds only two fixed keywords.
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
    ''' <summary>
    ''' aopacity is a string, not a number, so a value such as 0.5 is kept as text and no range
    ''' check on the alpha value happens here.
    ''' </summary>
    Private aopacity As String
    ''' <summary>
    ''' Five independent padding fields: the shorthand plus the four edges. Assigning padding copies
    ''' nothing into the other four.
    ''' </summary>
    Private apadding As String
    Private apaddingAfter As String
    Private apaddingBefore As String
    Private apaddingEnd As String
    Private apaddingStart As String
    ''' <summary>
    ''' aposition is read by no other member of this class. The positioning fields that follow are
    ''' stored and returned whatever it holds.
    ''' </summary>
    Private aposition As String

    Private ascaling As String
    Private astartIndent As String
    Private asuppressAtLineBreak As String

    ''' <summary>
    ''' The four text fields back getters whose lists differ: textAlign offers keywords only,
    ''' textAltitude and textDepth offer auto with units, and textIndent offers units with no auto.
    ''' </summary>
    Private atextAlign As String
    Private atextAltitude As String
    Private atextDepth As String
    Private atextIndent As String

    Private avisibility As String

    ''' <summary>
    ''' awhiteSpaceCollapse is a String even though two of its choices look Boolean. That lets it
    ''' hold inherit and Nothing as well as false and true.
    ''' </summary>
    Private awhiteSpaceCollapse As String
    Private awhiteSpaceTreatment As String
    Private awidth As String
    Private awrapOption As String
    Private awritingMode As String

    ''' <summary>
    ''' ax, ay and azIndex are strings, so a position like 10px or a stacking value like 3 is kept
    ''' exactly as typed and never converted or compared numerically here.
    ''' </summary>
    Private ax As String
    Private ay As String
    Private azIndex As String

    ''' <summary>
    ''' The three xml fields back the properties in the xml category at the end of the class. Two of
    ''' those getters return the field alone, while space's getter empties Form.Dropper first.
    ''' </summary>
    Private abase As String
    Private alang As String
    Private aspace As String

    ''' <summary>
    ''' No editor is declared here, so reading id leaves Form.Dropper untouched and the grid edits
    ''' the value as plain text.
    ''' </summary>
    <System.ComponentModel.Description("The id attribute can be used with an element to associate a unique identity with that specific element."), System.ComponentModel.Category("Identification")> _
    Public Property id() As String
        Get
            ' The getter returns the field alone, so reading id costs only the field access and
            ' cannot fail on Form.Dropper, unlike the drop-down getters further down.
            Return aid
        End Get
        Set(ByVal Value As String)
            ' Any string is accepted, and nothing compares it with other instances. Two
            ' StyleAttributes objects can therefore hold the same id without complaint.
            aid = Value
        End Set
    End Property

    ''' <summary>
    ''' The state attributes are held as Boolean, so each is either True or False and starts as
    ''' False. Unlike the string attributes, they cannot hold "inherit" or stay unset.
    ''' </summary>
    <System.ComponentModel.Description("The state:actioned attribute is used to query the actioned property associated with an element."), System.ComponentModel.Category("State")> _
    Public Property actioned() As Boolean
        Get
            ' A direct field return with no Form.Dropper work. Reading any of the six State
            ' properties leaves the list as the last drop-down getter built it.
            Return aactioned
        End Get
        Set(ByVal Value As Boolean)
            ' A plain Boolean store. Assigning the same value twice has no further effect, and no
            ' other field changes with it.
            aactioned = Value
        End Set
    End Property

    ''' <summary>
    ''' This property, like the rest of the State group, carries Description and Category but no
    ''' Editor attribute, so the property grid uses its own default handling for a Boolean here.
    ''' </summary>
    <System.ComponentModel.Description("The state:enabled attribute is used to modify the enabled property associated with an element."), System.ComponentModel.Category("State")> _
    Public Property enabled() As Boolean
        Get
            Return aenabled
        End Get
        Set(ByVal Value As Boolean)
            ' Only aenabled changes. The six State properties are not linked, so setting enabled
            ' to False leaves focused, foreground and the rest as they were.
            aenabled = Value
        End Set
    End Property

    ''' <summary>
    ''' focused repeats the same get and set shape over its own field. Nothing here makes focus
    ''' exclusive across instances or across the other state properties.
    ''' </summary>
    <System.ComponentModel.Description("The state:focused attribute is used to modify the focused property associated with an element."), System.ComponentModel.Category("State")> _
    Public Property focused() As Boolean
        Get
            Return afocused
        End Get
        Set(ByVal Value As Boolean)
            afocused = Value
        End Set
    End Property

    ''' <summary>
    ''' foreground follows the same pattern, with its own field and no interaction with the others.
    ''' </summary>
    <System.ComponentModel.Description("The state:foreground attribute is used to modify the foreground property associated with an element."), System.ComponentModel.Category("State")> _
    Public Property foreground() As Boolean
        Get
            Return aforeground
        End Get
        Set(ByVal Value As Boolean)
            aforeground = Value
        End Set
    End Property

    ''' <summary>
    ''' pointer is the second State property whose Description speaks of querying rather than
    ''' modifying. Its getter and setter behave exactly like the others: a direct read and a direct
    ''' store.
    ''' </summary>
    <System.ComponentModel.Description("The state:pointer attribute is used to query the pointer property associated with an element."), System.ComponentModel.Category("State")> _
    Public Property pointer() As Boolean
        Get
            Return apointer
        End Get
        Set(ByVal Value As Boolean)
            apointer = Value
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic ignores case, so inside this setter the parameter Value hides the property's
    ''' own name. The assignment below stores the parameter, not a read of the property.
    ''' </summary>
    <System.ComponentModel.Description("The state:value attribute is used to modify the value property associated with an element."), System.ComponentModel.Category("State")> _
    Public Property value() As Boolean
        Get
            ' Returns avalue directly. The clash between the property name and the setter's
            ' parameter name affects only the setter below.
            Return avalue
        End Get
        Set(ByVal Value As Boolean)
            avalue = Value
        End Set
    End Property

    ''' <summary>
    ''' The Editor attribute names PropertyDropDownDialog, but the choices themselves are not in the
    ''' attribute. The getter writes them into Form.Dropper when the property is read, so the list
    ''' matches anchor only until another drop-down getter runs.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:anchor attribute is used to control how the style:x, style:y, style:width, and style:height attributes are converted into the XSL traits: top-position, left-position, right-position, and bottom-position."), System.ComponentModel.Category("Style")> _
    Public Property anchor() As String
        Get
            ' Clear must come before the adds because every property here fills the same
            ' Form.Dropper list. Without it, the choices of the attribute read before this one
            ' would stay in the list beside these. The nine names pair a start, center or end
            ' position with a before, center or after position, so there are three times three
            ' entries. The center-with-center pair is written as plain center.
            With Form.Dropper.Items
                .Clear()
                ' Entries are added in alphabetical order rather than grouped by axis. center
                ' therefore heads the list and the three start pairs come last.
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
            ' The stored value is returned as it is and need not be one of the names just listed.
            ' A value set from code that matches none of them is kept and shown.
            Return aanchor
        End Get
        Set(ByVal Value As String)
            ' Assigning does not repopulate Form.Dropper; only a read does. Right after a set, the
            ' list still holds whatever the most recent getter put there.
            aanchor = Value
        End Set
    End Property

    ''' <summary>
    ''' The colour editor does not go through Form.Dropper. Reading this property leaves the list as
    ''' the last drop-down getter left it.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyColorDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:backgroundColor attribute is used to set or animate the color of the background of an element."), System.ComponentModel.Category("Display")> _
    Public Property backgroundColor() As String
        Get
            ' Returned as stored. Whatever string form of colour the dialog or calling code wrote
            ' comes back unchanged.
            Return abackgroundColor
        End Get
        Set(ByVal Value As String)
            abackgroundColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Category Display groups this row with backgroundColor, backgroundImage, display, opacity and
    ''' visibility in the grid, not with the Style rows next to it in the source.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:backgroundFrame attribute specifies the index of the frame in a sequence to render in the background of an element."), System.ComponentModel.Category("Display")> _
    Public Property backgroundFrame() As String
        Get
            ' Only "inherit" is listed. No frame index numbers are offered among the choices.
            With Form.Dropper.Items
                ' Clearing matters even for a one-entry list. Without it, inherit would be
                ' appended after the choices left by the previous getter, and those would still
                ' show for this attribute.
                .Clear()
                .Add("inherit")
            End With
            ' A frame index set from code comes back here unchanged, even though the list just
            ' built offers only inherit.
            Return abackgroundFrame
        End Get
        Set(ByVal Value As String)
            abackgroundFrame = Value
        End Set
    End Property

    ''' <summary>
    ''' The browse editor does not use Form.Dropper either, so this getter leaves the list
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyBrowseDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:backgroundImage attribute sets the image to be rendered in the background of an element."), System.ComponentModel.Category("Display")> _
    Public Property backgroundImage() As String
        Get
            ' A direct field return. Whatever PropertyBrowseDialog or other code stored, typically
            ' a reference to an image resource, is passed back as a string with no check that it
            ' exists.
            Return abackgroundImage
        End Get
        Set(ByVal Value As String)
            abackgroundImage = Value
        End Set
    End Property

    ''' <summary>
    ''' Category Style, unlike the Display category of the background colour, frame and image
    ''' properties. The grid therefore shows the background rows in two different groups.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:backgroundPositionHorizontal attribute determines the horizontal position of the background image associated with an element."), System.ComponentModel.Category("Style")> _
    Public Property backgroundPositionHorizontal() As String
        Get
            ' Seven entries: three keywords, inherit, then the three unit tokens.
            With Form.Dropper.Items
                .Clear()

                ' The unit tokens px, em and % are listed as bare entries after the keywords. They
                ' carry no number, so a length such as 10px is not itself one of the choices.
                .Add("left")
                ' right is followed by center, so center is the third entry here, while it comes
                ' first in anchor's list.
                .Add("right")
                .Add("center")
                .Add("inherit")
                .Add("px")
                .Add("em")
                .Add("%")
            End With
            ' If Form.Dropper evaluates to Nothing, the With line above throws before this line
            ' runs. In that case the field cannot be read through the getter at all, though the
            ' setter still works.
            Return abackgroundPositionHorizontal
        End Get
        Set(ByVal Value As String)
            abackgroundPositionHorizontal = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:backgroundPositionVertical attribute determines the vertical position of the background image associated with an element."), System.ComponentModel.Category("Style")> _
    Public Property backgroundPositionVertical() As String
        Get
            ' This is the same list as backgroundPositionHorizontal, with top and bottom in place
            ' of left and right.
            With Form.Dropper.Items
                .Clear()

                ' With top and bottom in the first two slots, center, inherit and the units sit at
                ' the same positions as in the horizontal list: center third, inherit fourth,
                ' units fifth to seventh.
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
    ''' Category Style. Three keyword choices follow.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:backgroundRepeat attribute specifies whether a background image should be repeated or not."), System.ComponentModel.Category("Style")> _
    Public Property backgroundRepeat() As String
        Get
            ' Three keywords, with no length units offered.
            With Form.Dropper.Items
                .Clear()
                .Add("repeat")
                .Add("no-repeat")
                .Add("inherit")
            End With
            ' A value such as repeat-x set from code is kept and returned, even though the list
            ' offers only the three entries above.
            Return abackgroundRepeat
        End Get
        Set(ByVal Value As String)
            abackgroundRepeat = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:blockProgressionDimension attribute specifies distance between before-edges and after-edges."), System.ComponentModel.Category("Style")> _
    Public Property blockProgressionDimension() As String
        Get
            ' auto and inherit come first, followed by the three unit tokens.
            With Form.Dropper.Items
                .Clear()

                ' auto is first here but is missing from the indent and padding lists, so the two
                ' dimension properties are the only Style lengths besides contentHeight and
                ' contentWidth that offer it as a choice.
                .Add("auto")
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            ' Returned unchanged. A length built by hand from a number and one of the unit entries
            ' is stored as a single string.
            Return ablockProgressionDimension
        End Get
        Set(ByVal Value As String)
            ablockProgressionDimension = Value
        End Set
    End Property

    ''' <summary>
    ''' The per-edge border properties below hold their own strings and are not derived from this
    ''' one. Setting border leaves borderAfter, borderBefore, borderEnd and borderStart unchanged,
    ''' and the reverse also holds.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:border attribute sets the width, style, and color properties for the four borders simultaneously."), System.ComponentModel.Category("Style")> _
    Public Property border() As String
        Get
            ' PropertyBorderDialog is the editor, so this getter does no list work. The width,
            ' style and colour the Description mentions all sit together in one string field.
            Return aborder
        End Get
        Set(ByVal Value As String)
            aborder = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area."), System.ComponentModel.Category("Style")> _
    Public Property borderAfter() As String
        Get
            ' Same shape as border: PropertyBorderDialog as editor and a direct return of the
            ' field, with no parsing into width, style or colour.
            Return aborderAfter
        End Get
        Set(ByVal Value As String)
            aborderAfter = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area."), System.ComponentModel.Category("Style")> _
    Public Property borderBefore() As String
        Get
            ' A direct return. The after, before, end and start borders can each hold a different
            ' string, and none of them falls back to border when unset.
            Return aborderBefore
        End Get
        Set(ByVal Value As String)
            aborderBefore = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area."), System.ComponentModel.Category("Style")> _
    Public Property borderEnd() As String
        Get
            ' A direct return of the end-edge string.
            Return aborderEnd
        End Get
        Set(ByVal Value As String)
            aborderEnd = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyBorderDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area."), System.ComponentModel.Category("Style")> _
    Public Property borderStart() As String
        Get
            ' A direct return of the start-edge string.
            Return aborderStart
        End Get
        Set(ByVal Value As String)
            aborderStart = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:breakAfter attribute forces a line break after an element if set to the value line."), System.ComponentModel.Category("Style")> _
    Public Property breakAfter() As String
        Get
            ' breakBefore fills the identical three-entry list.
            With Form.Dropper.Items
                .Clear()
                ' auto comes first, then line, the one value the Description says forces a break,
                ' then inherit.
                .Add("auto")
                .Add("line")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt. If the value is Nothing, the grid row
            ' shows it as unset.
            Return abreakAfter
        End Get
        Set(ByVal Value As String)
            abreakAfter = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:breakBefore attribute forces a line break before an element if set to the value line."), System.ComponentModel.Category("Style")> _
    Public Property breakBefore() As String
        Get
            ' Same three entries as breakAfter.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("line")
                .Add("inherit")
            End With
            ' Same shape as breakAfter: the three entries are rebuilt, then the field is returned
            ' unchanged.
            Return abreakBefore
        End Get
        Set(ByVal Value As String)
            abreakBefore = Value
        End Set
    End Property

    ''' <summary>
    ''' The colour editor again, so Form.Dropper is not touched by this read.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyColorDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:color attribute sets the foreground color of an element."), System.ComponentModel.Category("Style")> _
    Public Property color() As String
        Get
            ' Returns the colour text as stored. No conversion to or from a colour structure
            ' happens in this class.
            Return acolor
        End Get
        Set(ByVal Value As String)
            acolor = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:contentHeight attribute alters the size of the background image."), System.ComponentModel.Category("Style")> _
    Public Property contentHeight() As String
        Get
            ' contentHeight and contentWidth offer the same six entries. Here the units run px,
            ' em, %, while contentWidth lists % first.
            With Form.Dropper.Items
                ' auto and scale-to-fit come ahead of inherit and the units.
                .Clear()
                .Add("auto")
                .Add("scale-to-fit")
                .Add("inherit")
                .Add("px")
                .Add("em")
                .Add("%")
            End With
            ' A value such as scale-to-fit is returned as the plain string, not as any kind of
            ' flag.
            Return acontentHeight
        End Get
        Set(ByVal Value As String)
            acontentHeight = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:contentWidth attribute alters the size of the background image."), System.ComponentModel.Category("Style")> _
    Public Property contentWidth() As String
        Get
            ' Same six entries as contentHeight, with % moved ahead of px and em.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("scale-to-fit")
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            ' A direct return after the six-entry list is rebuilt.
            Return acontentWidth
        End Get
        Set(ByVal Value As String)
            acontentWidth = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:crop attribute defines the dimensions of a sub-rectangle to use for a resource."), System.ComponentModel.Category("Style")> _
    Public Property crop() As String
        Get
            ' Only auto is listed. The numbers of a sub-rectangle are not among the choices.
            With Form.Dropper.Items
                ' A single auto entry after the clear, so after this read the list holds exactly
                ' one item.
                .Clear()
                .Add("auto")
            End With
            Return acrop
        End Get
        Set(ByVal Value As String)
            acrop = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:direction attribute specifies the direction in which text is rendered."), System.ComponentModel.Category("Style")> _
    Public Property direction() As String
        Get
            ' Two direction keywords plus inherit.
            With Form.Dropper.Items
                ' ltr and rtl are the two direction keywords, in that order.
                .Clear()
                .Add("ltr")
                .Add("rtl")
                .Add("inherit")
            End With
            ' The stored direction is returned whether or not it matches ltr or rtl.
            Return adirection
        End Get
        Set(ByVal Value As String)
            adirection = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer."), System.ComponentModel.Category("Display")> _
    Public Property display() As String
        Get
            ' auto, none and inherit are the only choices listed.
            With Form.Dropper.Items
                ' auto comes before none, so the entry that hides the element is second in the
                ' list.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element."), System.ComponentModel.Category("Style")> _
    Public Property displayAlign() As String
        Get
            ' Three alignment keywords sit between auto and inherit.
            With Form.Dropper.Items
                ' Five entries here, one more than the four choices of textAlign.
                .Clear()
                .Add("auto")
                .Add("before")
                .Add("center")
                .Add("after")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return adisplayAlign
        End Get
        Set(ByVal Value As String)
            adisplayAlign = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle."), System.ComponentModel.Category("Style")> _
    Public Property endIndent() As String
        Get
            ' endIndent has no auto entry, only inherit and the three units. startIndent and the
            ' padding properties follow the same pattern.
            With Form.Dropper.Items
                ' The units run px, em, % here. That is not the order startIndent uses, which puts
                ' % right after inherit.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:flip attribute causes the pixels of the background image associated with an element to be flipped vertically or horizontally."), System.ComponentModel.Category("Style")> _
    Public Property flip() As String
        Get
            ' The choices are none, one of the two progression directions, or both. inherit is not
            ' offered here.
            With Form.Dropper.Items
                ' Four entries, and unlike most lists in this class none of them is inherit.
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
    ''' Reading font leaves Form.Dropper unchanged, as with the other browse-edited properties.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyBrowseDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:font attribute specifies the name of a font to use when rendering the text associated with an element. If the font is unavailable, the XML document is considered invalid."), System.ComponentModel.Category("Style")> _
    Public Property font() As String
        Get
            ' PropertyBrowseDialog is the editor, so this read skips Form.Dropper.
            Return afont
        End Get
        Set(ByVal Value As String)
            ' A font name is stored as given. The Description's rule about unavailable fonts is
            ' not checked here.
            afont = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:fontSize attribute specifies the size of the font."), System.ComponentModel.Category("Style")> _
    Public Property fontSize() As String
        Get
            ' The list puts the three units first, then the seven absolute sizes from xx-small to
            ' xx-large, then the relative smaller and larger, then inherit. That gives 3 + 7 + 2 +
            ' 1 = 13 entries.
            With Form.Dropper.Items
                .Clear()

                ' The units come before any keyword here, the reverse of the position and
                ' dimension lists, where keywords lead.
                .Add("px")
                .Add("em")
                .Add("%")

                ' The seven absolute sizes go in ascending order, so each entry's index rises with
                ' the size it names.
                .Add("xx-small")
                .Add("x-small")
                .Add("small")
                .Add("medium")
                .Add("large")
                .Add("x-large")
                .Add("xx-large")
                ' The two relative sizes follow the absolute ones, and inherit comes last, as the
                ' thirteenth entry.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:fontStyle attribute specifies the style of the font used for rendering text."), System.ComponentModel.Category("Style")> _
    Public Property fontStyle() As String
        Get
            ' Six entries, with inherit last.
            With Form.Dropper.Items
                ' Six entries. backslant and reverse-oblique follow the three more common styles.
                .Clear()
                .Add("normal")
                .Add("italic")
                .Add("oblique")
                .Add("backslant")
                .Add("reverse-oblique")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return afontStyle
        End Get
        Set(ByVal Value As String)
            afontStyle = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:height attribute specifies the content height of an element if the positioning is absolute."), System.ComponentModel.Category("Positioning")> _
    Public Property height() As String
        Get
            ' height, width, x, y, lineHeight, textAltitude and textDepth all fill the same five
            ' entries in the same order: auto, %, px, em, inherit.
            With Form.Dropper.Items
                ' height sits in the Positioning category together with width, x, y, position and
                ' zIndex.
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            ' Returned as the stored string, whatever position holds.
            Return aheight
        End Get
        Set(ByVal Value As String)
            aheight = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:inlineProgressionDimension attribute specifies the distance between the start edge and the end edge of the content rectangle produced by an element."), System.ComponentModel.Category("Style")> _
    Public Property inlineProgressionDimension() As String
        Get
            ' This list matches blockProgressionDimension entry for entry: auto, inherit, %, px,
            ' em.
            With Form.Dropper.Items
                ' Same five entries and order as blockProgressionDimension. Reading either one
                ' leaves the list in the same state.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:linefeedTreatment attribute specifies how linefeeds are treated when text is formatted."), System.ComponentModel.Category("Style")> _
    Public Property linefeedTreatment() As String
        Get
            ' Four treatment keywords plus inherit.
            With Form.Dropper.Items
                ' The four treatment keywords come before inherit.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:lineHeight attribute determines the height of child elements that are positioned in a line area."), System.ComponentModel.Category("Style")> _
    Public Property lineHeight() As String
        Get
            ' The With expression Form.Dropper.Items is evaluated once when the block starts, and
            ' that same collection receives the Clear and all five Adds.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            ' A direct return after the five-entry list is rebuilt.
            Return alineHeight
        End Get
        Set(ByVal Value As String)
            alineHeight = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navDown attribute specifies which elements receive the focus when a down event is received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navDown() As String
        Get
            ' The keywords go in first and GetObjectsList runs after them. As a result, "none" and
            ' "inherit" head the list and whatever GetObjectsList adds from Form.Editor follows.
            ' Moving the call before the adds would place those entries above the keywords, and
            ' moving it before Clear would let Clear wipe them.
            With Form.Dropper.Items
                ' Two fixed keywords go in before GetObjectsList runs, so after this read the list
                ' has at least two entries.
                .Clear()
                .Add("none")
                .Add("inherit")
                ' This call sits inside the With block but is not a member of .Items. It is an
                ' ordinary call that receives Form.Dropper itself as an argument.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With

            ' The returned value is the stored string, which need not match any entry
            ' GetObjectsList produced.
            Return anavDown
        End Get
        Set(ByVal Value As String)
            anavDown = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navIndex attribute defines the order which elements receive focus when up, down, left, or right events are received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navIndex() As String
        Get
            ' Unlike the directional nav attributes, navIndex does not call GetObjectsList. Its
            ' list holds only auto and none.
            With Form.Dropper.Items
                ' auto and none only, and no inherit, unlike the eight directional nav lists.
                .Clear()
                .Add("auto")
                .Add("none")
            End With
            ' A value set from code that is neither auto nor none, such as a number, is stored and
            ' returned unchanged.
            Return anavIndex
        End Get
        Set(ByVal Value As String)
            anavIndex = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navLeft attribute specifies which elements receive the focus when a left event is received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navLeft() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
                ' The same call with the same two arguments as in navDown. The directional getters
                ' differ only in the field they return.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            ' Returns anavLeft, which is independent of the other seven directional fields.
            Return anavLeft
        End Get
        Set(ByVal Value As String)
            anavLeft = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navLeftDown attribute specifies which elements receive the focus when a left-down event is received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navLeftDown() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
                ' Same order as the other directional getters: clear, none, inherit, then the
                ' objects list.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavLeftDown
        End Get
        Set(ByVal Value As String)
            anavLeftDown = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navLeftUp attribute specifies which elements receive the focus when a left-up event is received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navLeftUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
                ' Identical list-building steps. Only the field returned below differs.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavLeftUp
        End Get
        Set(ByVal Value As String)
            anavLeftUp = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navRight attribute specifies which elements receive the focus when a right event is received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navRight() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
                ' The same call again, so the entries after none and inherit are the same for
                ' every directional attribute read against the same Form.Editor.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavRight
        End Get
        Set(ByVal Value As String)
            anavRight = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navRightDown attribute specifies which elements receive the focus when a right-down event is received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navRightDown() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
                ' Identical list building for the right-down direction.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavRightDown
        End Get
        Set(ByVal Value As String)
            anavRightDown = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navRightUp attribute specifies which elements receive the focus when a right-up event is received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navRightUp() As String
        Get
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
                ' Identical list building for the right-up direction.
                Form.GetObjectsList(Form.Editor, Form.Dropper)
            End With
            Return anavRightUp
        End Get
        Set(ByVal Value As String)
            anavRightUp = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:navUp attribute specifies which elements receive the focus when an up event is received from the user."), System.ComponentModel.Category("Navigation")> _
    Public Property navUp() As String
        Get
            ' The With block here holds only Clear and the two keywords. The objects list is
            ' appended by the separate call after End With.
            With Form.Dropper.Items
                .Clear()
                .Add("none")
                .Add("inherit")
            End With
            ' Here the call is outside the With block. The result matches the other directional
            ' nav getters because it still runs after Clear and after the two keywords, on the
            ' same Form.Dropper.
            Form.GetObjectsList(Form.Editor, Form.Dropper)
            ' A direct return after the list has been built.
            Return anavUp
        End Get
        Set(ByVal Value As String)
            anavUp = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element."), System.ComponentModel.Category("Display")> _
    Public Property opacity() As String
        Get
            ' Only "inherit" is listed. No alpha numbers are offered among the choices.
            With Form.Dropper.Items
                ' Only inherit goes in. No alpha numbers are offered as choices.
                .Clear()
                .Add("inherit")
            End With
            ' An alpha value typed or set from code is returned as text, with no range check.
            Return aopacity
        End Get
        Set(ByVal Value As String)
            aopacity = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively."), System.ComponentModel.Category("Style")> _
    Public Property padding() As String
        Get
            ' padding and the four per-edge padding properties fill identical lists: inherit, %,
            ' px, em. Each is stored in its own field, so setting padding does not change
            ' paddingAfter, paddingBefore, paddingEnd or paddingStart.
            With Form.Dropper.Items
                ' inherit comes first, then % ahead of px and em, the same order all five padding
                ' getters use.
                .Clear()
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            ' Returns the shorthand only. The four edge paddings are not combined into this value
            ' when it is read.
            Return apadding
        End Get
        Set(ByVal Value As String)
            apadding = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area."), System.ComponentModel.Category("Style")> _
    Public Property paddingAfter() As String
        Get
            ' Same four entries as padding. The list after reading paddingAfter cannot be told
            ' apart from the list after reading padding.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area."), System.ComponentModel.Category("Style")> _
    Public Property paddingBefore() As String
        Get
            ' Same four entries again, for the before edge.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area."), System.ComponentModel.Category("Style")> _
    Public Property paddingEnd() As String
        Get
            ' Same four entries again, for the end edge.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area."), System.ComponentModel.Category("Style")> _
    Public Property paddingStart() As String
        Get
            ' Same four entries again, for the start edge.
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
    ''' Category Positioning, which this property shares with height, width, x, y and zIndex in the
    ''' grid.
    ''' </summary>
    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:position attribute determines whether the x- and y-coordinates of elements are positioned relative to the parent element, or to their computed position in normal document flow."), System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Category("Positioning")> _
    Public Property position() As String
        Get
            ' Nothing in this class ties x, y, width, height or zIndex to this value. Each of them
            ' can be set and read whatever position holds.
            With Form.Dropper.Items
                .Clear()
                ' The three positioning keywords run static, relative, absolute, then inherit.
                .Add("static")
                .Add("relative")
                .Add("absolute")
                .Add("inherit")
            End With
            ' A direct return. Changing position does not clear or alter x, y, width, height or
            ' zIndex.
            Return aposition
        End Get
        Set(ByVal Value As String)
            aposition = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:scaling attribute specifies whether or not elements are resized to preserve the aspect ratio."), System.ComponentModel.Category("Style")> _
    Public Property scaling() As String
        Get
            ' Two scaling keywords plus inherit.
            With Form.Dropper.Items
                .Clear()
                ' uniform comes before non-uniform in the list.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element."), System.ComponentModel.Category("Style")> _
    Public Property startIndent() As String
        Get
            ' Same four entries as endIndent, in the same order.
            With Form.Dropper.Items
                .Clear()
                ' Here % follows inherit directly, while endIndent puts % last after px and em, so
                ' the two indent lists hold the same entries in different orders.
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            ' A direct return after the list is rebuilt.
            Return astartIndent
        End Get
        Set(ByVal Value As String)
            astartIndent = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:suppressAtLineBreak attribute determines whether to suppress areas produced by elements when adjacent to the start or end of a line area."), System.ComponentModel.Category("Style")> _
    Public Property suppressAtLineBreak() As String
        Get
            ' Three keywords plus inherit.
            With Form.Dropper.Items
                .Clear()
                ' auto is first and inherit last, with suppress and retain between them.
                .Add("auto")
                .Add("suppress")
                .Add("retain")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return asuppressAtLineBreak
        End Get
        Set(ByVal Value As String)
            asuppressAtLineBreak = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:textAlign attribute specifies the horizontal alignment of text."), System.ComponentModel.Category("Style")> _
    Public Property textAlign() As String
        Get
            ' The alignment choices are start, center and end rather than left and right.
            With Form.Dropper.Items
                .Clear()
                ' start, center, end, inherit: four entries, one fewer than displayAlign, which
                ' also offers auto.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:textAltitude attribute specifies the distance between the dominant baseline and the before edge of the content rectangle of an inline area."), System.ComponentModel.Category("Style")> _
    Public Property textAltitude() As String
        Get
            ' Same five entries as height, lineHeight and textDepth.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return atextAltitude
        End Get
        Set(ByVal Value As String)
            atextAltitude = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:textDepth attribute specifies the distance between the dominant baseline and the after edge of the content rectangle of an inline area."), System.ComponentModel.Category("Style")> _
    Public Property textDepth() As String
        Get
            ' Same five entries as textAltitude, so reading one after the other leaves the list
            ' unchanged in content.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:textIndent attribute specifies the amount of indentation to apply to the first line area of an element."), System.ComponentModel.Category("Style")> _
    Public Property textIndent() As String
        Get
            ' textIndent also has no auto entry. The units come before inherit here.
            With Form.Dropper.Items
                ' The three units come first and inherit comes last, as the fourth entry.
                .Clear()
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return atextIndent
        End Get
        Set(ByVal Value As String)
            atextIndent = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:visibility attribute determines whether an element is visible or not."), System.ComponentModel.Category("Display")> _
    Public Property visibility() As String
        Get
            ' visible and hidden plus inherit.
            With Form.Dropper.Items
                .Clear()
                ' visible comes first, so it is the first entry in the list.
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

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:whiteSpaceCollapse attribute specifies how consecutive white space is handled when text is rendered."), System.ComponentModel.Category("Style")> _
    Public Property whiteSpaceCollapse() As String
        Get
            ' The value is held as a String rather than a Boolean. That lets "inherit" sit beside
            ' "false" and "true", which the Boolean state properties cannot hold.
            With Form.Dropper.Items
                ' These entries are lowercase text. Boolean.ToString gives True and False with a
                ' capital letter, so a case-sensitive match against a Boolean's text would not
                ' find them.
                .Clear()
                .Add("false")
                .Add("true")
                .Add("inherit")
            End With
            ' Returns the string as stored. No Boolean conversion happens here, so a value like
            ' yes is kept.
            Return awhiteSpaceCollapse
        End Get
        Set(ByVal Value As String)
            awhiteSpaceCollapse = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:whiteSpaceTreatment attribute determines how white space is handled when formatting text."), System.ComponentModel.Category("Style")> _
    Public Property whiteSpaceTreatment() As String
        Get
            ' Five treatment keywords plus inherit.
            With Form.Dropper.Items
                .Clear()
                ' ignore and preserve lead, then the three ignore- variants, then inherit, for six
                ' entries.
                .Add("ignore")
                .Add("preserve")
                .Add("ignore-before")
                .Add("ignore-after")
                .Add("ignore-around")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return awhiteSpaceTreatment
        End Get
        Set(ByVal Value As String)
            awhiteSpaceTreatment = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:width attribute determines the width of the content of an element."), System.ComponentModel.Category("Positioning")> _
    Public Property width() As String
        Get
            ' Same five entries in the same order as height.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            ' Returned as stored. width and height are not checked against each other.
            Return awidth
        End Get
        Set(ByVal Value As String)
            awidth = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:wrapOption attribute determines whether or not to perform automatic line breaking when rendering text."), System.ComponentModel.Category("Style")> _
    Public Property wrapOption() As String
        Get
            ' no-wrap is listed before wrap, then inherit.
            With Form.Dropper.Items
                .Clear()
                ' no-wrap comes first, then wrap, then inherit.
                .Add("no-wrap")
                .Add("wrap")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return awrapOption
        End Get
        Set(ByVal Value As String)
            awrapOption = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:writingMode attribute determines the progression directions of areas produced by elements."), System.ComponentModel.Category("Style")> _
    Public Property writingMode() As String
        Get
            ' Three writing modes plus inherit.
            With Form.Dropper.Items
                .Clear()
                ' The three writing-mode codes come first and inherit last.
                .Add("lr-tb")
                .Add("rl-tb")
                .Add("tb-rl")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return awritingMode
        End Get
        Set(ByVal Value As String)
            awritingMode = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:x attribute determines the horizontal position of the element relative to its parent if it is positioned absolutely."), System.ComponentModel.Category("Positioning")> _
    Public Property x() As String
        Get
            ' x rebuilds the same five entries as y, width and height.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            ' Returned as text. Any unit suffix stays inside the string.
            Return ax
        End Get
        Set(ByVal Value As String)
            ax = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:y attribute determines the vertical position of the element relative to its parent if it is positioned absolutely."), System.ComponentModel.Category("Positioning")> _
    Public Property y() As String
        Get
            ' Same five entries as x.
            With Form.Dropper.Items
                .Clear()
                .Add("auto")
                .Add("%")
                .Add("px")
                .Add("em")
                .Add("inherit")
            End With
            ' A direct return after the list is rebuilt.
            Return ay
        End Get
        Set(ByVal Value As String)
            ay = Value
        End Set
    End Property

    <System.ComponentModel.Editor(GetType(PropertyDropDownDialog), GetType(Drawing.Design.UITypeEditor)), System.ComponentModel.Description("The style:zIndex attribute determines the composition order of overlapping elements, if and only if those elements are positioned absolutely."), System.ComponentModel.Category("Positioning")> _
    Public Property zIndex() As String
        Get
            ' Only auto and inherit are listed. No stacking numbers are offered among the choices.
            With Form.Dropper.Items
                ' auto comes before inherit, giving a two-entry list.
                .Clear()
                .Add("auto")
                .Add("inherit")
            End With
            ' A number set from code is stored and returned as text, since azIndex is a String.
            Return azIndex
        End Get
        Set(ByVal Value As String)
            azIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' The xml properties declare no editor, so base and lang are edited as plain text and leave
    ''' Form.Dropper unchanged when read.
    ''' </summary>
    <System.ComponentModel.Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs."), System.ComponentModel.Category("xml")> _
    Public Property base() As String
        Get
            ' A direct return. No URI parsing or resolution happens in this class.
            Return abase
        End Get
        Set(ByVal Value As String)
            ' Stored as given, including relative or malformed text.
            abase = Value
        End Set
    End Property

    ''' <summary>
    ''' Category xml, shared with base and space.
    ''' </summary>
    <System.ComponentModel.Description("The xml:lang attribute specifies the language or locale of the content."), System.ComponentModel.Category("xml")> _
    Public Property lang() As String
        Get
            ' Stored and returned as given, with no check against any list of languages.
            Return alang
        End Get
        Set(ByVal Value As String)
            ' Stored as given, with no check against any format for language tags.
            alang = Value
        End Set
    End Property

    ''' <summary>
    ''' The only property outside the State group whose getter touches Form.Dropper without
    ''' declaring an editor.
    ''' </summary>
    <System.ComponentModel.Description("The xml:space attribute specifies how whitespace is treated."), System.ComponentModel.Category("xml")> _
    Public Property space() As String
        Get
            ' The list is cleared and nothing is added, so after this read it is empty. This
            ' property declares no editor.
            With Form.Dropper.Items
                ' Clear with no Adds, so reading space always leaves Form.Dropper with zero
                ' entries for whatever reads it next.
                .Clear()
            End With
            ' A direct return after the list is emptied.
            Return aspace
        End Get
        Set(ByVal Value As String)
            ' Stored as given. A value such as preserve is not checked against any list.
            aspace = Value
        End Set
    End Property

End Class
