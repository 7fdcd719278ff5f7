''' <summary>
''' Each TextBoxN is bound two-way to the SponsorN and FontSponsorN settings. All fifteen lines
''' share one text colour and one background colour, so only the font can differ from line to line.
''' </summary>
Public Class Sponsors
#Region "Affichage police"
    ''' <summary>
    ''' Each of the fifteen handlers is tied to one TextBox by its Handles clause, and sender is
    ''' never read, so a new line needs its own handler and its own assignment target.
    ''' </summary>
    Private Sub Textbox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDown
        ' Only the right button opens the picker, so left clicks still select and edit the text.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The single FD_Sponsors dialog is shared by all lines. It opens showing the last font
            ' it held, not the clicked line's current font, and it only offers sizes from 14 to
            ' 22.
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Because the Font binding uses OnPropertyChanged, this assignment also writes the
            ' font into FontSponsor1. The other handlers below do the same for their own line and
            ' its FontSponsorN setting.
            Me.TextBox1.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as TextBox1, applied to TextBox2. A middle-button click also fails the test and
    ''' does nothing here.
    ''' </summary>
    Private Sub Textbox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' On Cancel the method leaves before touching the box, so TextBox2 keeps its font and
            ' FontSponsor2 is not rewritten.
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Clone gives TextBox2 its own Font object rather than the instance held by the
            ' dialog, so the box and the dialog never share one Font reference.
            Me.TextBox2.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Because the dialog keeps its last choice, after a 20-point font is picked for
            ' TextBox2, a right click here opens with 20 points already selected. Pressing OK at
            ' once copies that same font to TextBox3.
            Me.TextBox3.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Only the Font property changes. The text, the shared colours and the Sponsor4 text
            ' setting are left as they were.
            Me.TextBox4.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' ShowDialog is modal, so the form cannot take other input until the picker closes.
            ' Two lines can never have the dialog open at the same time.
            Me.TextBox5.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            Me.TextBox6.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' A right click on a line whose font was set earlier still opens with whatever the
            ' dialog last held. The line's own font is not loaded into the picker first.
            Me.TextBox7.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            Me.TextBox8.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox9.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' The font reaches FontSponsor9 only through the binding. Nothing in this handler
            ' saves the settings to disk.
            Me.TextBox9.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox10.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            Me.TextBox10.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox11.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' If the user presses OK without changing anything, the font the dialog last held is
            ' still applied to TextBox11.
            Me.TextBox11.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox12.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            Me.TextBox12.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Same flow as above: right button only, then exit on any result other than OK, then
            ' the cloned font.
            Me.TextBox13.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox14.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            Me.TextBox14.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
    Private Sub Textbox15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox15.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If FD_Sponsors.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' TextBox15 is the last line. Its handler follows the same steps and leaves the other
            ' fourteen fonts untouched.
            Me.TextBox15.Font = FD_Sponsors.Font.Clone()
        End If
    End Sub
#End Region
End Class
