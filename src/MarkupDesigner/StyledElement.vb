Imports System
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Xml
Imports System.ComponentModel
Imports System.ComponentModel.Design

''' <summary>
''' Property bag for one styled element, shown in a property grid. Each property is a plain field
''' behind a getter and setter. Setters store any string as typed, with no check against the
''' suggested values. Getters that fill the shared Form.Dropper list change shared state every time
''' they are read, so reading a property here has side effects.
''' </summary>
Public Class StyledElement

#Region "time"

    ''' <summary>
    ''' An unset String field is Nothing, so the grid shows an empty value until one is entered.
    ''' </summary>
    Private abegin As String
    ''' <summary>
    ''' The Editor attribute picks the dialog the grid opens for this value. begin, Duration and End
    ''' all name PropertyTimeDialog, so a change to that dialog affects all three.
    ''' </summary>
    <Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Times")> _
    <Description("The begin attribute specifies the start of the activation interval, relative to the parent or sibling's activation interval.")> _
    Public Property begin() As String
        Get
            ' Returns the field without touching Form.Dropper. After reading direction and then
            ' begin, the shared list still holds ltr, rtl and inherit from the direction getter.
            Return abegin
        End Get
        Set(ByVal value As String)
            ' Stores the text exactly as given. A value like "5s" is kept as a string and never
            ' parsed into a time here.
            abegin = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for _class. Only the getter and setter below read or write it.
    ''' </summary>
    Private aclassA As String
    ''' <summary>
    ''' Class is a reserved word in Visual Basic, hence the leading underscore. The grid lists the
    ''' property under the name _class.
    ''' </summary>
    <Category("Identification")> _
    <Description("The class attribute is specifies list of style classes that may be referenced by XPath.")> _
    Public Property _class() As String
        Get
            ' Plain return with no list side effect. Reading _class leaves the shared list as the
            ' last drop-down getter left it.
            Return aclassA
        End Get
        Set(ByVal value As String)
            ' Any string is accepted, including one with several class names separated by spaces,
            ' because nothing splits or checks it.
            aclassA = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for Duration, kept as a String like begin and End so that whatever the editor
    ''' returns is stored unchanged.
    ''' </summary>
    Private adur As String
    ''' <summary>
    ''' Duration uses the same editor type as begin and End, but it is the only one of the three
    ''' whose getter changes Form.Dropper.
    ''' </summary>
    <Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Times")> _
    <Description("The dur attribute specifies the duration of the active interval.")> _
    Public Property Duration() As String
        Get
            ' Clearing without adding leaves the shared list empty. This way, suggestions loaded
            ' by a previously read property do not stay in place for this one.
            With Form.Dropper.Items
                ' After this line the list has zero entries, however many the previous getter
                ' loaded. For example, fontSize's thirteen entries are all gone after Duration is
                ' read.
                .Clear()
            End With
            ' The field is returned only after the clear, so the side effect happens even when
            ' adur is still Nothing.
            Return adur
        End Get
        Set(ByVal value As String)
            ' Writing Duration does not touch the shared list; only reading it does.
            adur = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the bracketed End property.
    ''' </summary>
    Private aend As String
    ''' <summary>
    ''' End is a reserved word. The brackets let it serve as the property name, and the grid shows
    ''' it as End.
    ''' </summary>
    <Editor(GetType(PropertyTimeDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Times")> _
    <Description("The end attribute specifies the end of the activation interval, relative to the parent or sibling's activation interval.")> _
    Public Property [End]() As String
        Get
            ' No list side effect, same as begin.
            Return aend
        End Get
        Set(ByVal value As String)
            ' Stored as given, with no comparison against begin, so an end earlier than begin is
            ' kept as entered.
            aend = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for id. No uniqueness is enforced here, so two elements can hold the same id.
    ''' </summary>
    Private aid As String
    ''' <summary>
    ''' Shares the "Identification" category with _class, so the grid shows the two side by side.
    ''' </summary>
    <Category("Identification")> _
    <Description("The id attribute can be used with an element to associate a unique identity with that specific element.")> _
    Public Property id() As String
        Get
            Return aid
        End Get
        Set(ByVal value As String)
            aid = value
        End Set
    End Property

#End Region


#Region "State"


    ''' <summary>
    ''' A Boolean field defaults to False, so an element whose enabled state was never set looks the
    ''' same as one explicitly set to False.
    ''' </summary>
    Private aenabled As Boolean
    ''' <summary>
    ''' There is no Editor attribute. Because the property is a Boolean, the grid uses its standard
    ''' True/False drop-down instead of a custom dialog.
    ''' </summary>
    <Category("State")> _
    <Description("The state:enabled attribute is used to modify the enabled property associated with an element.")> _
    Public Property enabled() As Boolean
        Get
            ' Returns False until the setter has run at least once.
            Return aenabled
        End Get
        Set(ByVal value As Boolean)
            ' Only True or False can arrive here, since the property type allows nothing else.
            aenabled = value
        End Set
    End Property

    ''' <summary>
    ''' As with enabled, unset and False cannot be told apart here.
    ''' </summary>
    Private apointer As Boolean
    ''' <summary>
    ''' Same Boolean handling as enabled. It sits in the same "State" category, so the grid lists
    ''' the two together.
    ''' </summary>
    <Category("State")> _
    <Description("The state:pointer attribute is used to query the pointer property associated with an element.")> _
    Public Property pointer() As Boolean
        Get
            ' Plain return with no side effect on the shared list.
            Return apointer
        End Get
        Set(ByVal value As Boolean)
            ' Stores the flag directly. Nothing else in this class reacts to the change.
            apointer = value
        End Set
    End Property
#End Region

#Region "Style"

    ''' <summary>
    ''' Backing field for backgroundColor. It holds the color as text and never converts it to a
    ''' System.Drawing.Color here.
    ''' </summary>
    Private abackgroundColor As String
    ''' <summary>
    ''' The category "Display" groups this with display, opacity and visibility rather than with
    ''' color under "Style". The grid groups by the exact category string.
    ''' </summary>
    <Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Display")> _
    <Description("The style:backgroundColor attribute is used to set or animate the color of the background of an element.")> _
    Public Property backgroundColor() As String
        Get
            ' Returns whatever string the color editor or the user last stored, or Nothing if
            ' none.
            Return abackgroundColor
        End Get
        Set(ByVal value As String)
            ' Stores any text, including names or forms a color parser would not accept.
            abackgroundColor = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for border, independent of the four edge fields. Setting border does not
    ''' change borderAfter, borderBefore, borderEnd or borderStart.
    ''' </summary>
    Private aborder As String
    ''' <summary>
    ''' border and the four edge properties share PropertyBorderDialog. Each stores its whole value
    ''' as a single string.
    ''' </summary>
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:border attribute sets the width, style, and color properties for the four borders simultaneously.")> _
    Public Property border() As String
        Get
            ' No list side effect: border-type getters never touch Form.Dropper.
            Return aborder
        End Get
        Set(ByVal value As String)
            ' Stores the combined width, style and color text as one value, without splitting it
            ' into parts.
            aborder = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the after edge. It is separate from aborder, so the two can hold values
    ''' that conflict.
    ''' </summary>
    Private aborderAfter As String
    ''' <summary>
    ''' Same editor type as border. Only the description text sets this property apart from the
    ''' other edges.
    ''' </summary>
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:borderAfter attribute sets the width, style, and color properties of the after-edge border of a block area.")> _
    Public Property borderAfter() As String
        Get
            ' Plain return, like the other border getters.
            Return aborderAfter
        End Get
        Set(ByVal value As String)
            ' Stores the edge value as typed.
            aborderAfter = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the before edge.
    ''' </summary>
    Private aborderBefore As String
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:borderBefore attribute sets the width, style, and color properties of the before-edge border of a block area.")> _
    Public Property borderBefore() As String
        Get
            ' Plain return.
            Return aborderBefore
        End Get
        Set(ByVal value As String)
            ' Stores the edge value as typed.
            aborderBefore = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the end edge.
    ''' </summary>
    Private aborderEnd As String
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:borderEnd attribute sets the width, style, and color properties of the end-edge border of a block area.")> _
    Public Property borderEnd() As String
        Get
            ' Plain return.
            Return aborderEnd
        End Get
        Set(ByVal value As String)
            ' Stores the edge value as typed.
            aborderEnd = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the start edge.
    ''' </summary>
    Private aborderStart As String
    <Editor(GetType(PropertyBorderDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:borderStart attribute sets the width, style, and color properties of the start-edge border of a block area.")> _
    Public Property borderStart() As String
        Get
            ' Plain return.
            Return aborderStart
        End Get
        Set(ByVal value As String)
            ' Stores the edge value as typed.
            aborderStart = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the foreground color. It is stored as text, like abackgroundColor.
    ''' </summary>
    Private acolor As String
    ''' <summary>
    ''' Same color editor as backgroundColor, but filed under "Style" rather than "Display".
    ''' </summary>
    <Editor(GetType(PropertyColorDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:color attribute sets the foreground color of an element.")> _
    Public Property color() As String
        Get
            ' No list side effect, so color and backgroundColor can be read in any order without
            ' affecting the drop-downs.
            Return acolor
        End Get
        Set(ByVal value As String)
            ' Stores the text as given.
            acolor = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for direction. The list filled by the getter only suggests values; this field
    ''' holds whatever was set.
    ''' </summary>
    Private adirection As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:direction attribute specifies the direction in which text is rendered.")> _
    Public Property direction() As String
        Get
            ' Clear must come before the adds. The list is shared and refilled on every read, and
            ' without clearing, each read would add another copy of every entry. The grid reads
            ' getters whenever it draws values, not only while this property is edited, so the
            ' list holds whatever the most recently read getter loaded.
            With Form.Dropper.Items
                .Clear()
                ' Entries appear in the list in the order they are added.
                .Add("ltr")
                ' After the three adds the list holds exactly three entries, and that stays true
                ' no matter how many times direction is read, thanks to the clear above.
                .Add("rtl")
                .Add("inherit")
            End With
            ' The return value does not depend on the list. A stored value such as "up" comes back
            ' unchanged even though it is not among the suggestions.
            Return adirection
        End Get
        Set(ByVal value As String)
            adirection = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for display.
    ''' </summary>
    Private adisplay As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Display")> _
    <Description("The style:display attribute is used to specify whether the contents of an element should be ignored when formatting and whether any resources should be present in the pixel buffer.")> _
    Public Property display() As String
        Get
            With Form.Dropper.Items
                ' If direction was read just before, this drops ltr, rtl and inherit. The inherit
                ' added below is a new entry, not a kept one.
                .Clear()
                .Add("auto")
                .Add("none")
                .Add("inherit")
            End With
            ' Returned after the list is refilled, so reading display always leaves auto, none and
            ' inherit loaded.
            Return adisplay
        End Get
        Set(ByVal value As String)
            adisplay = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for displayAlign.
    ''' </summary>
    Private adisplayAlign As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:displayAlign attribute specifies how block areas generated by elements are stacked within the parent element.")> _
    Public Property displayAlign() As String
        Get
            With Form.Dropper.Items
                ' Refilled with five entries, from auto through inherit.
                .Clear()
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

    ''' <summary>
    ''' Backing field for endIndent.
    ''' </summary>
    Private aendIndent As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:endIndent attribute defines the distance between the end edge of a content bounding rectangle and the end edge of the parent element's content bounding rectangle.")> _
    Public Property endIndent() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' "px", "em" and "%" are units, not complete values. A length still needs a number
                ' in front, e.g. 12 followed by px gives "12px".
                .Add("inherit")
                ' Here inherit comes before the units, giving inherit, px, em, %. startIndent
                ' loads the same four in a different order, inherit, %, px, em.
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

    Private afont As String
    ''' <summary>
    ''' font is the only property here using the browse editor type. Its getter does not touch
    ''' Form.Dropper.
    ''' </summary>
    <Editor(GetType(PropertyBrowseDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:font attribute specifies the name of a font to use when rendering the text associated with an element. If the font is unavailable, the XML document is considered invalid.")> _
    Public Property font() As String
        Get
            ' Plain return of the stored font name.
            Return afont
        End Get
        Set(ByVal value As String)
            ' Stores the name as typed. Nothing here checks whether such a font exists.
            afont = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for fontSize.
    ''' </summary>
    Private afontSize As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:fontSize attribute specifies the size of the font.")> _
    Public Property fontSize() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' The first three entries are units that still need a number. The entries after
                ' them are complete keyword values.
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
                ' With inherit added, the list ends at thirteen entries: three units and ten
                ' complete values.
                .Add("inherit")
            End With
            ' Reading fontSize loads the longest list in this class. The next drop-down getter
            ' read clears all thirteen entries.
            Return afontSize
        End Get
        Set(ByVal value As String)
            afontSize = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for fontStyle.
    ''' </summary>
    Private afontStyle As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:fontStyle attribute specifies the style of the font used for rendering text.")> _
    Public Property fontStyle() As String
        Get
            With Form.Dropper.Items
                ' Refilled with six entries, from normal through inherit.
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

    ''' <summary>
    ''' Backing field for linefeedTreatment.
    ''' </summary>
    Private alinefeedTreatment As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:linefeedTreatment attribute specifies how linefeeds are treated when text is formatted.")> _
    Public Property linefeedTreatment() As String
        Get
            With Form.Dropper.Items
                ' Refilled with five entries. None of them is a unit, so each one is a complete
                ' value.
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

    ''' <summary>
    ''' Backing field for lineHeight.
    ''' </summary>
    Private alineHeight As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:lineHeight attribute determines the height of child elements that are positioned in a line area.")> _
    Public Property lineHeight() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' auto, %, px, em, inherit: the same five entries in the same order as
                ' textAltitude and textDepth.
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
    ''' Backing field for opacity, kept as text so that both a number and inherit can be stored.
    ''' </summary>
    Private aopacity As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Display")> _
    <Description("The style:opacity attribute specifies an alpha-value that determines how to blend the foreground and background of an element.")> _
    Public Property opacity() As String
        Get
            ' Only "inherit" is suggested, so a numeric alpha value has to be typed in.
            With Form.Dropper.Items
                .Clear()
                .Add("inherit")
            End With
            Return aopacity
        End Get
        Set(ByVal value As String)
            ' A typed value like "0.5" is stored as the string "0.5". No range check to zero
            ' through one happens here.
            aopacity = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for padding, which is separate from the four edge fields below.
    ''' </summary>
    Private apadding As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:padding attribute simultaneously sets the width of padding of the before, end, after, and start edges respectively.")> _
    Public Property padding() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' The same four entries are loaded by padding, its four edge properties and
                ' startIndent. A change to one of these lists has to be repeated in each getter.
                .Add("inherit")
                .Add("%")
                .Add("px")
                .Add("em")
            End With
            Return apadding
        End Get
        Set(ByVal value As String)
            ' Setting padding does not copy the value into paddingBefore, paddingEnd, paddingAfter
            ' or paddingStart.
            apadding = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for paddingAfter.
    ''' </summary>
    Private apaddingAfter As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:paddingAfter attribute specifies the width of after edge padding of a block or inline area.")> _
    Public Property paddingAfter() As String
        Get
            With Form.Dropper.Items
                ' The list is refilled with the same four entries as padding.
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

    ''' <summary>
    ''' Backing field for paddingBefore.
    ''' </summary>
    Private apaddingBefore As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:paddingBefore attribute specifies the width of before edge padding of a block or inline area.")> _
    Public Property paddingBefore() As String
        Get
            With Form.Dropper.Items
                ' The list is refilled with the same four entries as padding.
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

    ''' <summary>
    ''' Backing field for paddingEnd.
    ''' </summary>
    Private apaddingEnd As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:paddingEnd attribute specifies the width of end edge padding of a block or inline area.")> _
    Public Property paddingEnd() As String
        Get
            With Form.Dropper.Items
                ' The list is refilled with the same four entries as padding.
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

    ''' <summary>
    ''' Backing field for paddingStart.
    ''' </summary>
    Private apaddingStart As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:paddingStart attribute specifies the width of start edge padding of a block or inline area.")> _
    Public Property paddingStart() As String
        Get
            With Form.Dropper.Items
                ' The list is refilled with the same four entries as padding.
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
    ''' Backing field for startIndent.
    ''' </summary>
    Private astartIndent As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:startIndent attribute specifies the distance between the start edge of the content rectangle and the start edge of the content rectangle of the parent element.")> _
    Public Property startIndent() As String
        Get
            With Form.Dropper.Items
                ' Refilled as inherit, %, px, em, the same order as padding and different from
                ' endIndent.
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
    ''' Backing field for textAlign.
    ''' </summary>
    Private atextAlign As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:textAlign attribute specifies the horizontal alignment of text.")> _
    Public Property textAlign() As String
        Get
            With Form.Dropper.Items
                ' Refilled with four keyword entries. None of them is a unit.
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

    ''' <summary>
    ''' Backing field for textAltitude.
    ''' </summary>
    Private atextAltitude As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:textAltitude attribute specifies the distance between the dominant baseline and the before edge of the content rectangle of an inline area.")> _
    Public Property textAltitude() As String
        Get
            With Form.Dropper.Items
                ' Loads the same five entries as lineHeight and textDepth, so reading any of the
                ' three leaves an identical list.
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

    ''' <summary>
    ''' Backing field for textDepth.
    ''' </summary>
    Private atextDepth As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:textDepth attribute specifies the distance between the dominant baseline and the after edge of the content rectangle of an inline area.")> _
    Public Property textDepth() As String
        Get
            With Form.Dropper.Items
                ' Loads the same five entries as textAltitude.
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
    ''' Backing field for textIndent.
    ''' </summary>
    Private atextIndent As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:textIndent attribute specifies the amount of indentation to apply to the first line area of an element.")> _
    Public Property textIndent() As String
        Get
            With Form.Dropper.Items
                ' Uses the same four entries as padding, but with inherit last: %, px, em,
                ' inherit.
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

    ''' <summary>
    ''' Backing field for visibility. Like opacity and display, it is grouped under "Display".
    ''' </summary>
    Private avisibility As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Display")> _
    <Description("The style:visibility attribute determines whether an element is visible or not.")> _
    Public Property visibility() As String
        Get
            With Form.Dropper.Items
                ' Refilled with three entries: visible, hidden, inherit.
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
    ''' Backing field for whiteSpaceCollapse.
    ''' </summary>
    Private awhiteSpaceCollapse As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:whiteSpaceCollapse attribute specifies how consecutive white space is handled when text is rendered.")> _
    Public Property whiteSpaceCollapse() As String
        Get
            With Form.Dropper.Items
                .Clear()
                ' Kept as a String rather than a Boolean so that "inherit" can be stored alongside
                ' "true" and "false". These entries are lowercase text, not Boolean values.
                .Add("false")
                .Add("true")
                .Add("inherit")
            End With
            ' Returns the stored text. Selecting "true" stores the four-letter string, not a
            ' Boolean True.
            Return awhiteSpaceCollapse
        End Get
        Set(ByVal value As String)
            awhiteSpaceCollapse = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for whiteSpaceTreatment.
    ''' </summary>
    Private awhiteSpaceTreatment As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:whiteSpaceTreatment attribute determines how white space is handled when formatting text.")> _
    Public Property whiteSpaceTreatment() As String
        Get
            With Form.Dropper.Items
                ' Refilled with six entries, from ignore through inherit.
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
    ''' Backing field for wrapOption.
    ''' </summary>
    Private awrapOption As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Style")> _
    <Description("The style:wrapOption attribute determines whether or not to perform automatic line breaking when rendering text.")> _
    Public Property wrapOption() As String
        Get
            With Form.Dropper.Items
                ' Refilled with three entries: no-wrap, wrap, inherit.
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

#End Region


#Region "time container"

    ''' <summary>
    ''' Backing field for timeContainer. It is listed under "Times" together with begin, Duration
    ''' and End.
    ''' </summary>
    Private atimeContainer As String
    <Editor(GetType(PropertyDropDownDialog), GetType(System.Drawing.Design.UITypeEditor))> _
    <Category("Times")> _
    <Description("The timeContainer attribute modifies the semantics of a time container.")> _
    Public Property timeContainer() As String
        Get
            ' There is no "inherit" entry: only par and seq are offered.
            With Form.Dropper.Items
                .Clear()
                .Add("par")
                .Add("seq")
            End With
            ' Returned after the list is left with exactly two entries, par and seq.
            Return atimeContainer
        End Get
        Set(ByVal value As String)
            ' Any text is stored, even though the list suggests only par and seq.
            atimeContainer = value
        End Set
    End Property


#End Region

#Region "XML"

    ''' <summary>
    ''' Backing field for XmlBase. The property carries the Xml prefix, unlike lang and space in the
    ''' same group.
    ''' </summary>
    Private abase As String
    ''' <summary>
    ''' The category "xml" is lowercase. Because the grid groups by exact string, these properties
    ''' form their own group apart from the others.
    ''' </summary>
    <Category("xml")> _
    <Description("The xml:base attribute specifies the base universal resource indicator (URI) used when resolving relative URIs.")> _
    Public Property XmlBase() As String
        Get
            ' Plain return with no list side effect.
            Return abase
        End Get
        Set(ByVal value As String)
            ' Stores the URI text as given. Nothing resolves or checks it here.
            abase = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for lang.
    ''' </summary>
    Private alang As String
    <Category("xml")> _
    <Description("The xml:lang attribute specifies the language or locale of the content.")> _
    Public Property lang() As String
        Get
            ' Plain return with no list side effect.
            Return alang
        End Get
        Set(ByVal value As String)
            ' Stores the language tag as typed, without checking its format.
            alang = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for space.
    ''' </summary>
    Private aspace As String
    <Category("xml")> _
    <Description("The xml:space attribute specifies how whitespace is treated.")> _
    Public Property space() As String
        Get
            ' Cleared with no suggestions, so xml:space values are typed by hand. Leftover entries
            ' from an earlier read are removed.
            With Form.Dropper.Items
                .Clear()
            End With
            ' As with Duration, the field is returned after the list has been emptied.
            Return aspace
        End Get
        Set(ByVal value As String)
            ' Writing space does not touch the shared list.
            aspace = value
        End Set
    End Property
#End Region


End Class
