''' <summary>
''' Checks two property editors through FakeEditorService. Reading a property fills Dropper, and the
''' drop-down editor shows those items and returns the selected one, or the old value if none is
''' selected. The time editor keeps the typed text or drops it depending on how its dialog closes.
''' </summary>
Public Class EditorTests
    Inherits MainWindowTest

    <Fact>
    Public Sub DropDownGetterFillsDropperAndTheEditorReturnsThePickedItem()
        Open()
        Dim Element = CType(Add("timing").Tag, timing)
        Element.clock = "title"
        Dim Value = Element.clock
        ' Reading clock fills Dropper with the three clock names in this order; the value that was
        ' set does not change the list.
        Assert.Equal(New Object() {"application", "page", "title"}, Window.Dropper.Items.Cast(Of Object).ToArray)

        Dim Editor As New PropertyDropDownDialog
        ' Setting index 1 is enough without a click, because EditValue reads SelectedItem once
        ' DropDownControl returns.
        Assert.Equal("page", Editor.EditValue(Nothing, New FakeEditorService(Sub(List) CType(List, System.Windows.Forms.ListBox).SelectedIndex = 1), Value))
        ' If nothing is selected, the old "title" comes back.
        Assert.Equal("title", Editor.EditValue(Nothing, New FakeEditorService(Sub(List) Assert.Equal(3, CType(List, System.Windows.Forms.ListBox).Items.Count)), Value))
    End Sub

    <Fact>
    Public Sub TimeEditorReturnsTheEnteredTimeOnOkAndTheOldValueOnCancel()
        Dim Editor As New PropertyTimeDialog
        Dim Entered = Editor.EditValue(Nothing, New FakeEditorService(
            Sub(Dialog)
                Dim Time = CType(Dialog, TimeDialog)
                Assert.Equal("00:00:01:00", Time.Time.Text)
                Time.Time.Text = "00:01:02:03"
                Time.OK_Button.PerformClick()
            End Sub), "00:00:01:00")
        Assert.Equal("00:01:02:03", Entered)

        ' A new element's time is Nothing.
        Dim Kept = Editor.EditValue(Nothing, New FakeEditorService(
            Sub(Dialog)
                CType(Dialog, TimeDialog).Time.Text = "00:01:02:03"
                CType(Dialog, TimeDialog).Cancel_Button.PerformClick()
            End Sub), Nothing)
        ' Cancel returns the original Nothing, not the empty text that the masked box was given.
        Assert.Null(Kept)
    End Sub
End Class
