Public Class SponsorsTests
    Inherits FormsTest

    <Fact>
    Sub Right_click_gives_a_line_the_font_chosen_and_cancel_leaves_it()
        Partenaires.Show()
        Dim choisie As New Font("DejaVu Sans", 14, FontStyle.Bold)
        Partenaires.FD_Sponsors.Font = choisie
        Repondre(DialogResult.OK, Sub() ClicDroit(Partenaires.TextBox15))
        Assert.Equal(choisie, Partenaires.TextBox15.Font)
        Assert.Equal(choisie, Settings.FontSponsor15)

        Dim avant = Partenaires.TextBox1.Font
        Repondre(DialogResult.Cancel, Sub() ClicDroit(Partenaires.TextBox1))
        Assert.Equal(avant, Partenaires.TextBox1.Font)
        Assert.Equal(avant, Settings.FontSponsor1)
    End Sub

    Private Shared Sub ClicDroit(ByVal ligne As TextBox)
        Declencher(ligne, "MouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
    End Sub
End Class
