''' <summary>
''' Tests of the settings window, driven by clicks and text entry and checked on its own previews,
''' on Main and on My.Settings. Most tests show Principal before Param because Frm_Param's handlers
''' change Main. Modal colour and font dialogs are answered through Repondre, whose timer closes the
''' open dialog with the given result.
''' </summary>
Public Class ParamTests
    Inherits FormsTest

    <Fact>
    Sub Palette_sets_the_letter_image_and_setting_of_the_chosen_preview()
        Principal.Show()
        Param.Show()
        ' Each tuple holds the button that opens the palette, the preview it fills and the name of
        ' its setting, and all four share the palette Panboules.
        For Each choix In {(Param.BT_manu1, Param.PNL_manu1, "boul1"), (Param.BT_manu2, Param.PNL_manu2, "boul2"),
                           (Param.BT_auto, Param.PNL_auto, "boul3"), (Param.BT_boule_affich, Param.PNL_boule_affich, "affich3")}
            Clic(choix.Item1)
            Assert.True(Param.Panboules.Visible)
            ' Choosing K hides the palette and writes K into the preview's Text, its image
            ' (sphere_verte, as in Image_Code) and the named setting.
            Clic(Param.PNL_K)
            Assert.False(Param.Panboules.Visible)
            Assert.Equal("K", choix.Item2.Text)
            Assert.Equal(Teinte(Images.sphere_verte), Teinte(choix.Item2.BackgroundImage))
            ' Settings(name) reads the setting by its string name.
            Assert.Equal("K", Settings(choix.Item3))
        Next
    End Sub

    <Fact>
    Sub Button_choice_sets_the_code_that_the_automatic_draw_shows()
        Principal.Show()
        Param.Show()
        Clic(Param.BT_choixbouton)
        Assert.True(Param.Panbouton.Visible)
        ' The button palette Panbouton stores the code B6, which Image_Code maps to ballonfoot.
        Clic(Param.PNL_bouton6)
        Assert.False(Param.Panbouton.Visible)
        Assert.Equal("B6", Param.PNL_bouton.Text)
        Assert.Equal("B6", Settings.bouton)
        ' RB_AUTO sets auto1 and clears manu1, and Main then shows its draw panel with the B6
        ' image, as RAZ does in automatic mode.
        Clic(Param.RB_AUTO)
        Assert.True(Settings.auto1)
        Assert.False(Settings.manu1)
        Assert.True(Principal.PNL_TIR.Visible)
        Assert.Equal(Teinte(Images.ballonfoot), Teinte(Principal.PNL_TIR.BackgroundImage))
    End Sub

    <Fact>
    Sub Aucune_takes_the_ball_off_the_display_and_puts_it_back()
        Principal.Show()
        Param.Show()
        ' CB_Aucune toggles affichboule, taking the ball off PanelAffich.
        Clic(Param.CB_Aucune)
        Assert.True(Settings.affichboule)
        Assert.Null(Principal.PanelAffich.BackgroundImage)
        Clic(Param.CB_Aucune)
        ' Unchecking puts back the very image object of the preview PNL_boule_affich.
        Assert.Same(Param.PNL_boule_affich.BackgroundImage, Principal.PanelAffich.BackgroundImage)
    End Sub

    <Fact>
    Sub Name_lines_reach_Main_and_vider_empties_them()
        Principal.Show()
        Param.Show()
        Param.TextNom.Text = "Club"
        Param.TextNom2.Text = "des"
        Param.TextNom3.Text = "Amis"
        ' Each text change reaches Main's labels and the settings at once, without OK.
        Assert.Equal({"Club", "des", "Amis"}, {Principal.LBLNom.Text, Principal.LBLNom2.Text, Principal.LBLNom3.Text})
        Assert.Equal({"Club", "des", "Amis"}, {Settings.Nom, Settings.Nom2, Settings.Nom3})
        Clic(Param.BT_vide)
        Assert.Equal({"", "", ""}, {Principal.LBLNom.Text, Principal.LBLNom2.Text, Principal.LBLNom3.Text})
        Assert.Equal({"", "", ""}, {Settings.Nom, Settings.Nom2, Settings.Nom3})
    End Sub

    <Fact>
    Sub Wording_choice_renames_the_menu_and_the_starting_contracts()
        Principal.Show()
        Param.Show()
        ' RadioButton2 switches to the quine wording, renaming both Main's menu and Param's
        ' contract buttons.
        Clic(Param.RadioButton2)
        Assert.Equal({"Quine", "Double quine"}, {Principal.TSM_Unelign.Text, Principal.TSM_Deuxlign.Text})
        Assert.Equal({"Quine", "Double quine"}, {Param.RB_1L.Text, Param.RB_2L.Text})
        Assert.True(Settings.quine)
        Assert.False(Settings.ligne)
        Clic(Param.RadioButton1)
        Assert.Equal({"Une ligne", "Deux lignes"}, {Principal.TSM_Unelign.Text, Principal.TSM_Deuxlign.Text})
        Assert.True(Settings.ligne)
    End Sub

    <Fact>
    Sub Starting_contract_leaves_one_contrat_setting_true()
        Param.Show()
        Clic(Param.RB_CP)
        ' Each starting-contract button leaves exactly one of the four flags true, without Main
        ' being shown.
        Assert.Equal({False, False, False, True}, {Settings.contrat0, Settings.contrat1, Settings.contrat2, Settings.contratcp})
        Clic(Param.RB_0)
        Assert.Equal({True, False, False, False}, {Settings.contrat0, Settings.contrat1, Settings.contrat2, Settings.contratcp})
    End Sub

    <Fact>
    Sub OK_applies_full_screen_starts_a_new_game_saves_and_hides()
        Settings.pleinecr = False
        Param.Show()
        ' Index 9 draws number 10 manually, so that OK's RAZ has a shown number to clear.
        Clic(Principal.Label(9))
        Clic(Param.CB_PLEINECRAN)
        Param.TextNom.Text = "Club"
        Clic(Param.BT_APPLIQUER)
        Assert.Equal(FormWindowState.Maximized, Principal.WindowState)
        Assert.True(Principal.TSM_Fenetre.Checked)
        Assert.Equal("", Principal.LBL_AFFICH.Text)
        Assert.False(Param.Visible)
        Settings.Nom = "Autre"
        ' Nom is overwritten in memory and then reloaded from the saved file, so "Club" proves
        ' that OK saved.
        Settings.Reload()
        Assert.Equal("Club", Settings.Nom)
        Assert.True(Settings.pleinecr)
        ' contrat1 and affich1 still hold their defaults after the save and reload, the values
        ' that MySettings_SettingsSaving marks as set before writing.
        Assert.True(Settings.contrat1)
        Assert.Equal(Color.Red, Settings.affich1)
    End Sub

    <Fact>
    Sub Apply_in_the_number_size_dialog_shows_the_font_on_the_display()
        Principal.Show()
        ' Checking first that the fonts differ keeps the later equality from being true already.
        Assert.NotEqual(Param.FontDialog2.Font, Principal.LBL_AFFICH.Font)
        ' Declencher calls OnApply, as the dialog's Apply button does, so the font reaches
        ' LBL_AFFICH and Fontaffich3 without OK.
        Declencher(Param.FontDialog2, "Apply")
        Assert.Equal(Param.FontDialog2.Font, Principal.LBL_AFFICH.Font)
        Assert.Equal(Param.FontDialog2.Font, Settings.Fontaffich3)
    End Sub

    <Fact>
    Sub Colour_and_font_dialogs_apply_the_choice_and_cancel_changes_nothing()
        Principal.Show()
        Param.Show()
        ' CD1's colour is set before the dialog opens, so answering OK returns it.
        Param.CD1.Color = Color.Red
        Repondre(DialogResult.OK, Sub() Clic(Param.BT_fondtableau))
        Assert.Equal(Color.Red, Principal.BackColor)
        Param.CD1.Color = Color.Blue
        ' Cancel leaves both the background and tableau1 red.
        Repondre(DialogResult.Cancel, Sub() Clic(Param.BT_fondtableau))
        Assert.Equal(Color.Red, Principal.BackColor)
        Assert.Equal(Color.Red, Settings.tableau1)

        Dim avant = Principal.LBLNom.Font
        Param.FontDialog1.Font = New Font("DejaVu Sans", 12, FontStyle.Italic)
        ' A cancelled font dialog changes neither the name labels nor FontNom.
        Repondre(DialogResult.Cancel, Sub() Clic(Param.PNL_Font))
        Assert.Equal(avant, Principal.LBLNom.Font)
        Assert.Equal(avant, Settings.FontNom)
    End Sub

    <Fact>
    Sub Thank_you_text_becomes_the_sponsors_caption()
        Param.Show()
        ' The thank-you text becomes the sponsors form's caption and merci_sponsors on each
        ' change.
        Param.TextBox1.Text = "Merci !"
        Assert.Equal("Merci !", Partenaires.Text)
        Assert.Equal("Merci !", Settings.merci_sponsors)
    End Sub
End Class
