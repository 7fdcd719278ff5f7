''' <summary>
''' Tests of the sponsors form, where a right-click on a sponsor line opens FD_Sponsors and, on OK,
''' gives that line and its FontSponsor setting the font chosen. ClicDroit raises MouseDown with the
''' right button, and Repondre answers the modal dialog.
''' </summary>
Public Class SponsorsTests
    Inherits FormsTest

    <Fact>
    Sub Right_click_gives_a_line_the_font_chosen_and_cancel_leaves_it()
        Partenaires.Show()
        Dim choisie As New Font("DejaVu Sans", 14, FontStyle.Bold)
        Partenaires.FD_Sponsors.Font = choisie
        ' FD_Sponsors opens with choisie preset, so OK returns it for TextBox15 and FontSponsor15.
        Repondre(DialogResult.OK, Sub() ClicDroit(Partenaires.TextBox15))
        Assert.Equal(choisie, Partenaires.TextBox15.Font)
        Assert.Equal(choisie, Settings.FontSponsor15)

        Dim avant = Partenaires.TextBox1.Font
        Repondre(DialogResult.Cancel, Sub() ClicDroit(Partenaires.TextBox1))
        Assert.Equal(avant, Partenaires.TextBox1.Font)
        Assert.Equal(avant, Settings.FontSponsor1)
    End Sub

    <Fact>
    Sub A_line_keeps_its_font_when_another_size_is_chosen_for_another_line()
        Partenaires.Show()
        Partenaires.TextBox5.Text = "Boulangerie"
        Partenaires.FD_Sponsors.Font = New Font("DejaVu Sans", 16)
        Repondre(DialogResult.OK, Sub() ClicDroit(Partenaires.TextBox5))
        ' The lambda runs on the open dialog before OK, picking 18 in its size list for the second
        ' line.
        Repondre(DialogResult.OK, Sub() ClicDroit(Partenaires.TextBox6), Sub(dialogue) Taille(dialogue, "18"))

        Using image As New Bitmap(Partenaires.TextBox5.Width, Partenaires.TextBox5.Height)
            ' Painting TextBox5 after the second choice checks its font after a redraw.
            Partenaires.TextBox5.DrawToBitmap(image, New Rectangle(Point.Empty, image.Size))
        End Using
        ' TextBox5 keeps 16 even though the shared dialog last returned 18.
        Assert.Equal(16, Partenaires.TextBox5.Font.Size)
        Assert.Equal(18, Partenaires.TextBox6.Font.Size)
    End Sub

    ''' <summary>Picks a size in the size list of an open font dialog.</summary>
    Private Shared Sub Taille(ByVal conteneur As Control, ByVal points As String)
        For Each element As Control In conteneur.Controls
            Dim liste = TryCast(element, ListBox)
            ' FindStringExact returns -1 when the size is absent, so only a ListBox that lists it
            ' is changed.
            If liste IsNot Nothing AndAlso liste.FindStringExact(points) >= 0 Then liste.SelectedIndex = liste.FindStringExact(points)
            ' Recursion reaches lists nested at any depth in the dialog's controls.
            Taille(element, points)
        Next
    End Sub

    Private Shared Sub ClicDroit(ByVal ligne As TextBox)
        ' The right button, one click, at (5, 5), with no wheel movement.
        Declencher(ligne, "MouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
    End Sub
End Class
