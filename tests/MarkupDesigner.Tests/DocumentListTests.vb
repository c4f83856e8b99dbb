''' <summary>
''' Checks the main window's list fillers on the fixed document that Build makes. Each filler adds
''' ids, class words, style ids or the ids below the selection to a ComboBox, and reading certain
''' element properties fills Dropper in the same way. Build leaves the button selected, which is the
''' state GetObjectsUse and the added button are read in.
''' </summary>
Public Class DocumentListTests
    Inherits MainWindowTest

    ''' <summary>
    ''' Builds styling > style s1, style (no id); button b1 (class "menu big") > span p1 (class
    ''' "menu"), param (no id).
    ''' </summary>
    Private Function Build() As Markup_Designer.Form
        Open()
        ' Add selects the node it adds, so styling is selected again before each style so that
        ' both become its children.
        Window.Editor.SelectedNode = Window.Styles
        CType(Add("style").Tag, style).id = "s1"
        Window.Editor.SelectedNode = Window.Styles
        Add("style")
        ' With nothing selected, the button goes in at the top level.
        Window.Editor.SelectedNode = Nothing
        Dim Button = Add("button")
        CType(Button.Tag, button).id = "b1"
        CType(Button.Tag, button)._class = "menu big"
        Dim Span = CType(Add("span").Tag, span)
        Span.id = "p1"
        Span._class = "menu"
        Window.Editor.SelectedNode = Button
        Add("param")
        ' The button is selected again so that the param goes under it and the selection ends on
        ' the button.
        Window.Editor.SelectedNode = Button
        Return Window
    End Function

    Private Function Items(ByVal List As System.Windows.Forms.ComboBox) As Object()
        Return List.Items.Cast(Of Object).ToArray
    End Function

    <Fact>
    Public Sub ListsGiveTheIdsClassesStyleIdsAndChildIdsOfTheDocument()
        Dim Window = Build()
        Dim List As New System.Windows.Forms.ComboBox

        Window.GetObjectsList(Window.Editor, List)
        ' Ids come in tree order, and elements without an id add nothing.
        Assert.Equal(New Object() {"s1", "b1", "p1"}, Items(List))

        List.Items.Clear()
        Window.GetObjectsClass(Window.Editor, List)
        ' "menu big" is split at the space, and the span's repeated "menu" appears only once.
        Assert.Equal(New Object() {"menu", "big"}, Items(List))

        List.Items.Clear()
        Window.GetObjectStyles(Window.Styles, List)
        Assert.Equal(New Object() {"s1"}, Items(List))

        List.Items.Clear()
        Window.GetObjectsUse(List)
        ' Only p1 is listed: the param child has no id, and the selected button's own id is not
        ' included.
        Assert.Equal(New Object() {"p1"}, Items(List))
    End Sub

    <Fact>
    Public Sub PropertyGettersOfferTheDocumentsStylesAndIds()
        Dim Window = Build()
        Dim Second = CType(Add("button").Tag, button)
        Dim Style = Second.style
        Assert.Equal(New Object() {"s1"}, Items(Window.Dropper))
        Dim NavDown = Second.navDown
        ' Reading style fills Dropper with the style ids only; reading navDown puts "none" and
        ' "inherit" first, then every element id, and the new button has none of its own.
        Assert.Equal(New Object() {"none", "inherit", "s1", "b1", "p1"}, Items(Window.Dropper))
    End Sub
End Class
