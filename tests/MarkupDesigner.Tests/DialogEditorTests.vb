Imports System.Drawing

Public Class DialogEditorTests
    Inherits MainWindowTest

    ''' <summary>
    ''' Opens the colour editor on Given, checks what the dialog loaded, and returns what OK gives.
    ''' </summary>
    Private Function ColorRoundTrip(ByVal Given As String, ByVal Check As Action(Of AdvancedColorDialog)) As Object
        ' No context is passed in; the fake service shows the dialog, runs Check on what it
        ' loaded, then clicks OK, so EditValue returns the string the dialog built.
        Return New PropertyColorDialog().EditValue(Nothing, New FakeEditorService(
            Sub(Dialog)
                Check(CType(Dialog, AdvancedColorDialog))
                CType(Dialog, AdvancedColorDialog).OK_Button.PerformClick()
            End Sub), Given)
    End Function

    <Fact>
    Public Sub ColorEditorLoadsEachFormatAndWritesItBack()
        ' Spaces are dropped on the way out: "rgb(10, 20, 30)" comes back as "rgb(10,20,30)", with
        ' the RGB option chosen and alpha turned off.
        Assert.Equal("rgb(10,20,30)", ColorRoundTrip("rgb(10, 20, 30)",
            Sub(Dialog)
                Assert.True(Dialog.RGBOption.Checked)
                Assert.False(Dialog.RGBACheck.Checked)
                Assert.Equal(New Decimal() {10, 20, 30}, {Dialog.Rvalue.Value, Dialog.Gvalue.Value, Dialog.Bvalue.Value})
                Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb, Dialog.PreView.BackColor.ToArgb)
            End Sub))
        ' Upper-case RGBA is read, and the value is written back in lower case; the alpha field is
        ' enabled, and the preview carries 40 as its alpha, the first argument to Color.FromArgb.
        Assert.Equal("rgba(10,20,30,40)", ColorRoundTrip("RGBA(10,20,30,40)",
            Sub(Dialog)
                Assert.True(Dialog.RGBACheck.Checked)
                Assert.True(Dialog.Avalue.Enabled)
                Assert.Equal(40D, Dialog.Avalue.Value)
                Assert.Equal(Color.FromArgb(40, 10, 20, 30).ToArgb, Dialog.PreView.BackColor.ToArgb)
            End Sub))
        ' A hex value selects the hex option and keeps its text exactly as given.
        Assert.Equal("#a0b0c0", ColorRoundTrip("#a0b0c0",
            Sub(Dialog)
                Assert.True(Dialog.HexadecimalOption.Checked)
                Assert.Equal("#a0b0c0", Dialog.Hexadecimal.Text)
            End Sub))
        ' A colour name is kept as typed and previewed as the Color of the same name.
        Assert.Equal("navy", ColorRoundTrip("navy",
            Sub(Dialog)
                Assert.True(Dialog.NamedOption.Checked)
                Assert.Equal("navy", Dialog.Named.Text)
                Assert.Equal(Color.Navy.ToArgb, Dialog.PreView.BackColor.ToArgb)
            End Sub))

        ' The red value is changed before Cancel, and the given "navy" must still come back
        ' untouched.
        Assert.Equal("navy", New PropertyColorDialog().EditValue(Nothing, New FakeEditorService(
            Sub(Dialog)
                CType(Dialog, AdvancedColorDialog).Rvalue.Value = 5
                CType(Dialog, AdvancedColorDialog).Cancel_Button.PerformClick()
            End Sub), "navy"))
    End Sub

    <Fact>
    Public Sub ColorEditorReportsAnRgbItCannotLoadAndStillOpens()
        ' 300 is above the 0 to 255 range, and the second string has only two parts; each is
        ' expected to raise a box titled "Error", after which the colour dialog still opens.
        For Each Given In {"rgb(300,0,0)", "rgb(10,20)"}
            Dim Shown As String = Nothing
            ' Answer removes its handler after its first use, so a fresh one is queued for each
            ' input; it records the visible form's title and closes that form.
            Answer(Of System.Windows.Forms.Form)(
                Sub(Box)
                    Shown = Box.Text
                    Box.Close()
                End Sub)
            ' Whatever failed to load, choosing the named option with "red" returns "red", which
            ' shows the dialog is still usable.
            Assert.Equal("red", ColorRoundTrip(Given,
                Sub(Dialog)
                    Dialog.NamedOption.Checked = True
                    Dialog.Named.Text = "red"
                End Sub))
            Assert.Equal("Error", Shown)
        Next
    End Sub

    <Fact>
    Public Sub BorderEditorBuildsWidthUnitStyleAndColour()
        ' Steps records the Ret text after each change, so the test sees the border string rebuilt
        ' as each part changes.
        Dim Steps As New List(Of String)
        Dim Built = New PropertyBorderDialog().EditValue(Nothing, New FakeEditorService(
            Sub(Dialog)
                Dim Border = CType(Dialog, BorderDialog)
                Border.Thick.Value = 2
                Border.Kind.SelectedItem = "px"
                Border.Style.SelectedItem = "solid"
                ' Before any colour is picked, the text holds only width, unit and style: "2px
                ' solid". The "none" from the starting value has already been replaced.
                Steps.Add(Border.Ret.Text)
                ' Browse opens an AdvancedColorDialog modally from inside this dialog, so its
                ' answer has to be queued before the click.
                Answer(Of AdvancedColorDialog)(
                    Sub(Colour)
                        Colour.NamedOption.Checked = True
                        Colour.Named.Text = "red"
                        Colour.OK_Button.PerformClick()
                    End Sub)
                Border.Browse.PerformClick()
                Steps.Add(Border.Ret.Text)
                ' Each part changed after the colour keeps the others.
                Border.Thick.Value = 3
                Steps.Add(Border.Ret.Text)
                Border.Kind.SelectedItem = "em"
                Steps.Add(Border.Ret.Text)
                Border.Style.SelectedItem = "hidden"
                Border.OK_Button.PerformClick()
            End Sub), "1em none")
        Assert.Equal({"2px solid", "2px solid red", "3px solid red", "3em solid red"}, Steps)
        ' The style is changed last without being recorded, and OK returns "3em hidden red".
        Assert.Equal("3em hidden red", Built)

        Dim Kept = New PropertyBorderDialog().EditValue(Nothing, New FakeEditorService(
            Sub(Dialog)
                CType(Dialog, BorderDialog).Thick.Value = 3
                CType(Dialog, BorderDialog).Cancel_Button.PerformClick()
            End Sub), "1em none")
        ' Cancel returns the starting "1em none" even though the width was changed.
        Assert.Equal("1em none", Kept)
    End Sub

    <Fact>
    Public Sub PathExpressionListsTheDocumentAndBuildsOneFilter()
        Open()
        Dim Button = CType(Add("button").Tag, button)
        Button.id = "b1"
        Button._class = "menu"
        ' Add selects the node it adds, so this span is placed under the button.
        CType(Add("span").Tag, span).id = "p1"

        Dim Built = New PropertyPathExpressionDialog().EditValue(Nothing, New FakeEditorService(
            Sub(Dialog)
                Dim Path = CType(Dialog, PathExpressionDialog)
                Path.classRadio.Checked = True
                ' Each radio button refills Control: class gives "menu", type gives the listed
                ' kinds plus an "add code" entry, and id gives both ids in document order.
                Assert.Equal(New Object() {"menu"}, Path.Control.Items.Cast(Of Object).ToArray)
                Path.TypeRadio.Checked = True
                Assert.Equal(New Object() {"Div", "Button", "add code"}, Path.Control.Items.Cast(Of Object).ToArray)
                Path.idRadio.Checked = True
                Assert.Equal(New Object() {"b1", "p1"}, Path.Control.Items.Cast(Of Object).ToArray)

                Path.Control.SelectedItem = "b1"
                ' Choosing an id fills the selector text with id('b1').
                Assert.Equal("id('b1')", Path.SelectControl.Text)
                Path.EventProperty.SelectedItem = "state:focused"
                Path.Value.Text = "false"
                ' Value is typed twice, but only the last text ends up in the result, so one
                ' predicate is built rather than one per edit.
                Path.Value.Text = "true"
                Path.OK_Button.PerformClick()
            End Sub), "old")
        ' The event property and its value form a single predicate added to the end of the
        ' selector.
        Assert.Equal("id('b1')[@state:focused='true']", Built)

        Dim Kept = New PropertyPathExpressionDialog().EditValue(Nothing, New FakeEditorService(
            Sub(Dialog)
                CType(Dialog, PathExpressionDialog).TypeRadio.Checked = True
                CType(Dialog, PathExpressionDialog).Cancel_Button.PerformClick()
            End Sub), "old")
        ' Cancel after switching the radio returns the given "old".
        Assert.Equal("old", Kept)
    End Sub
End Class
