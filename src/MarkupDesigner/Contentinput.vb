''' <summary>
''' Dialog for editing one text value. Content reads and writes the text box directly. The OK and
''' Cancel buttons set DialogResult before closing, so a caller should check that result before
''' using Content.
''' </summary>
Public Class Contentinput

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Property Content() As String
        Get
            Return Me.txtContent.Text
        End Get
        Set(ByVal value As String)
            txtContent.Text = value
        End Set
    End Property
End Class
