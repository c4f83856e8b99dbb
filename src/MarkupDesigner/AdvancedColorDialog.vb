''' <summary>
''' Lets the user pick a color string in one of three forms: rgb or rgba component text, text
''' starting with "#", or a name from a list. The Color setter parses an incoming string and loads
''' it into the matching option and controls. OK_Button_Click builds the string back from whichever
''' option is checked and stores it through that same setter, so every result is parsed again. The
''' spinners, the name list and the system color picker all repaint PreView as values change.
''' </summary>
Public Class AdvancedColorDialog
    Private localcolor As String
    Public Property Color() As String
        Get
            Return localcolor
        End Get
        Set(ByVal value As String)
            ' An empty string leaves the controls and the stored value unchanged.
            If value = "" Then Exit Property
            Try
                ' "rgba" must be tested before "rgb", because every rgba string also starts with
                ' "rgb".
                If value.ToLower.StartsWith("rgba") Then
                    RGBOption.Checked = True
                    RGBACheck.Checked = True

                    ' Strips the prefix, the closing parenthesis and the spaces, so "rgba(10, 20,
                    ' 30, 40)" becomes "10,20,30,40" and splits into four parts.
                    Dim colorString = value.ToLower.Replace("rgba(", "").Replace(")", "").Replace(" ", "")
                    Dim sValues = colorString.Split(",")
                    ' Assigning text to a spinner's Value converts it, so a part that is not a
                    ' number, is out of the spinner's range or is missing throws, and the Catch
                    ' below handles it.
                    Rvalue.Value = sValues(0)
                    Gvalue.Value = sValues(1)
                    Bvalue.Value = sValues(2)
                    Avalue.Value = sValues(3)

                ElseIf value.ToLower.StartsWith("rgb") Then
                    RGBOption.Checked = True
                    ' Same parsing with three parts; the RGBA checkbox keeps its current state.
                    Dim colorString = value.ToLower.Replace("rgb(", "").Replace(")", "").Replace(" ", "")
                    Dim sValues = colorString.Split(",")
                    Rvalue.Value = sValues(0)
                    Gvalue.Value = sValues(1)
                    Bvalue.Value = sValues(2)

                ElseIf value.StartsWith("#") Then
                    ' The text goes into the hexadecimal box as is, with no check of the digits
                    ' after "#".
                    HexadecimalOption.Checked = True
                    Hexadecimal.Text = value

                ElseIf Named.Items.Contains(value) Then
                    ' The name must equal a list item exactly.
                    NamedOption.Checked = True
                    Named.Text = value
                Else
                    MessageBox.Show("Unknowen Color Format", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse
                    TypeOf ex Is IndexOutOfRangeException OrElse TypeOf ex Is InvalidCastException
                ' A component that is out of range, missing or not a number is an unknown format too.
                MessageBox.Show("Unknowen Color Format", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            ' Reached after a shown error too, so the rejected string is still stored.
            localcolor = value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If RGBOption.Checked Then
            If RGBACheck.Checked = False Then
                ' Builds text without spaces, for example "rgb(255,0,0)".
                Color = "rgb(" & Rvalue.Value & "," & Gvalue.Value & "," & Bvalue.Value & ")"
            Else
                Color = "rgba(" & Rvalue.Value & "," & Gvalue.Value & "," & Bvalue.Value & "," & Avalue.Value & ")"
            End If
        ElseIf NamedOption.Checked Then
            ' Goes through the setter, which shows an error for a name missing from the list.
            Color = Named.Text
            ' The setter has shown its error for a name not in the list; the dialog stays open.
            If Named.Text <> "" AndAlso Not Named.Items.Contains(Named.Text) Then Exit Sub
        ElseIf HexadecimalOption.Checked Then
            Color = Hexadecimal.Text
        End If
        ' The caller reads Color after an OK result.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse.Click
        With ColorDialog
            ' Setting the spinners fires their ValueChanged handlers, which repaint PreView again;
            ' alpha is copied only in RGBA mode.
            If Not .ShowDialog = Windows.Forms.DialogResult.Cancel Then
                PreView.BackColor = .Color
                Rvalue.Value = .Color.R
                Gvalue.Value = .Color.G
                Bvalue.Value = .Color.B
                If RGBACheck.Checked Then
                    Avalue.Value = .Color.A
                End If
            End If
        End With

    End Sub

    Private Sub RGBACheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RGBACheck.CheckedChanged
        ' The alpha spinner can be edited only in RGBA mode.
        Avalue.Enabled = RGBACheck.Checked
    End Sub

    Private Sub Named_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Named.SelectedIndexChanged
        PreView.BackColor = System.Drawing.Color.FromName(Named.Text)
    End Sub

    ''' <summary>
    ''' Each spinner handler rebuilds the preview from all the spinners, so they stay in step;
    ''' without RGBA, the three-argument FromArgb gives a fully opaque color.
    ''' </summary>
    Private Sub Rvalue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rvalue.ValueChanged
        If RGBACheck.Checked = False Then
            PreView.BackColor = System.Drawing.Color.FromArgb(Rvalue.Value, Gvalue.Value, Bvalue.Value)
        Else
            PreView.BackColor = System.Drawing.Color.FromArgb(Avalue.Value, Rvalue.Value, Gvalue.Value, Bvalue.Value)
        End If
    End Sub

    Private Sub Gvalue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gvalue.ValueChanged
        If RGBACheck.Checked = False Then
            PreView.BackColor = System.Drawing.Color.FromArgb(Rvalue.Value, Gvalue.Value, Bvalue.Value)
        Else
            PreView.BackColor = System.Drawing.Color.FromArgb(Avalue.Value, Rvalue.Value, Gvalue.Value, Bvalue.Value)
        End If
    End Sub

    Private Sub Bvalue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bvalue.ValueChanged
        If RGBACheck.Checked = False Then
            PreView.BackColor = System.Drawing.Color.FromArgb(Rvalue.Value, Gvalue.Value, Bvalue.Value)
        Else
            PreView.BackColor = System.Drawing.Color.FromArgb(Avalue.Value, Rvalue.Value, Gvalue.Value, Bvalue.Value)
        End If
    End Sub

    Private Sub Avalue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Avalue.ValueChanged
        ' With RGBA off, changing alpha still repaints, but the preview stays opaque.
        If RGBACheck.Checked = False Then
            PreView.BackColor = System.Drawing.Color.FromArgb(Rvalue.Value, Gvalue.Value, Bvalue.Value)
        Else
            PreView.BackColor = System.Drawing.Color.FromArgb(Avalue.Value, Rvalue.Value, Gvalue.Value, Bvalue.Value)
        End If

    End Sub
End Class
