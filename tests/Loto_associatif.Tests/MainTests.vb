''' <summary>
''' Tests of the big-screen window, each starting from default settings and fresh default forms
''' through FormsTest, driving Main as the operator does and reading back its labels, its images and
''' My.Settings. Images are compared by Teinte, the colour of their first pixel, against the
''' resources Image_Code maps letters to. Settings are written before Principal.Show, because
''' showing the form raises Load, which reads them and then calls RAZ. Tests that check LBL_Info
''' also show Frm_Param, since Contrat sets that label on Frm_Param's default instance.
''' </summary>
Public Class MainTests
    Inherits FormsTest

    <Fact>
    Sub Startup_form_is_Main_with_its_90_cells()
        ' Builds MyApplication and calls its protected OnCreateMainForm by reflection, so the
        ' startup form can be read without running the application loop.
        Dim application As New Global.Loto_associatif.My.MyApplication()
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        application.GetType().GetMethod("OnCreateMainForm", flags).Invoke(application, Nothing)
        Dim fenetre As Form = application.GetType().GetProperty("MainForm", flags).GetValue(application)
        ' Same instance, not merely the same type: the startup form must be the My.Forms default
        ' instance the other forms reach.
        Assert.Same(Principal, fenetre)
        fenetre.Show()
        ' Cell index i-1 holds number i, so index 36 is "37", the mapping PNL_TIR_Click relies on
        ' with CInt(LBL_AFFICH.Text) - 1.
        Assert.Equal(90, Principal.Label.Length)
        For i = 1 To 90
            Assert.Equal(CStr(i), Principal.Label(i - 1).Text)
            ' With default settings the draw is manual, and RAZ sets each cell's Visible to manu1.
            Assert.True(Principal.Label(i - 1).Visible)
        Next
    End Sub

    <Fact>
    Sub Manual_draw_click_shows_the_number_in_look_2()
        ' Through Image_Code, A gives bleue and B gives rouge, so a drawn cell should turn rouge
        ' while the others stay bleue.
        Settings.boul1 = "A"
        Settings.boul2 = "B"
        Settings.colortext1 = Color.White
        Settings.colortext2 = Color.Blue
        Principal.Show()
        Clic(Principal.Label(36))
        Assert.Equal("37", Principal.LBL_AFFICH.Text)
        Assert.Equal(Teinte(Images.rouge), Teinte(Principal.Label(36).BackgroundImage))
        Assert.Equal(Color.Blue, Principal.Label(36).ForeColor)
        ' The neighbouring cell, number 36, shows that a click changes only its own cell.
        Assert.Equal(Teinte(Images.bleue), Teinte(Principal.Label(35).BackgroundImage))
        Assert.Equal(Color.White, Principal.Label(35).ForeColor)
    End Sub

    <Fact>
    Sub Cell_click_draws_nothing_in_automatic_mode()
        ' Both flags are set, as Frm_Param's radio buttons do, though RAZ and Label_Click read
        ' only manu1.
        Settings.manu1 = False
        Settings.auto1 = True
        Settings.boul2 = "B"
        Principal.Show()
        Clic(Principal.Label(36))
        ' Label_Click tests manu1 before anything else, so in automatic mode the cell keeps what
        ' RAZ gave it, stays hidden and LBL_AFFICH stays empty.
        Assert.Equal("", Principal.LBL_AFFICH.Text)
        Assert.Null(Principal.Label(36).BackgroundImage)
        Assert.False(Principal.Label(36).Visible)
    End Sub

    <Fact>
    Sub Automatic_draw_shows_each_number_of_the_order_once_then_hides_the_button()
        Settings.manu1 = False
        Settings.auto1 = True
        Settings.boul3 = "C"
        ' C gives verte for the hidden cells and B4 gives red for the draw panel.
        Settings.bouton = "B4"
        Settings.colortextauto = Color.Orange
        Settings.colortextbouton = Color.Gold
        Principal.Show()
        Assert.True(Principal.PNL_TIR.Visible)
        Assert.Equal(Teinte(Images.red), Teinte(Principal.PNL_TIR.BackgroundImage))
        Assert.Equal(Color.Gold, Principal.LBL_TIR.ForeColor)
        Assert.All(Principal.Label, Sub(cellule) Assert.False(cellule.Visible))
        ' txtGrille holds the draw order, one number per CrLf-separated line, read here to know
        ' what each click must draw.
        Dim ordre = Split(Principal.txtGrille.Text, vbCrLf)
        For n = 1 To 90
            ' The panel and its counter both draw.
            Clic(If(n Mod 2 = 0, CType(Principal.PNL_TIR, Control), Principal.LBL_TIR))
            Assert.Equal(ordre(n - 1), Principal.LBL_AFFICH.Text)
            ' For example, if the first line of the order is "42", the first click must reveal
            ' Label(41).
            Dim cellule = Principal.Label(CInt(ordre(n - 1)) - 1)
            Assert.True(cellule.Visible)
            Assert.Equal(Teinte(Images.verte), Teinte(cellule.BackgroundImage))
            Assert.Equal(Color.Orange, cellule.ForeColor)
            ' A visible count equal to n proves that each click reveals exactly one new cell, so
            ' no number is shown twice or early.
            Assert.Equal(n, Principal.Label.Count(Function(c) c.Visible))
        Next
        Assert.Equal("90", Principal.LBL_TIR.Text)
        ' The ninety-first click: TIR hides the panel and leaves LBL_AFFICH empty, so
        ' PNL_TIR_Click's empty-text check reveals no cell.
        Clic(Principal.PNL_TIR)
        Assert.False(Principal.PNL_TIR.Visible)
        Assert.Equal("", Principal.LBL_AFFICH.Text)
    End Sub

    <Fact>
    Sub RAZ_starts_a_new_game_in_the_current_mode()
        Settings.boul1 = "A"
        Settings.boul2 = "B"
        Principal.Show()
        ' Index 4 is number 5, drawn manually so that RAZ has a look-2 cell and a shown number to
        ' undo.
        Clic(Principal.Label(4))
        Principal.RAZ()
        Assert.Equal("", Principal.LBL_AFFICH.Text)
        Assert.All(Principal.Label, Sub(cellule)
                                        Assert.True(cellule.Visible)
                                        Assert.Equal(Teinte(Images.bleue), Teinte(cellule.BackgroundImage))
                                    End Sub)
        ' In manual mode RAZ hides the draw panel.
        Assert.False(Principal.PNL_TIR.Visible)

        Settings.manu1 = False
        Settings.auto1 = True
        Principal.RAZ()
        Clic(Principal.PNL_TIR)
        ' The counter goes from empty to "1" on the first automatic draw.
        Assert.Equal("1", Principal.LBL_TIR.Text)
        Principal.RAZ()
        ' A further RAZ empties the counter and makes a new order.
        Assert.Equal("", Principal.LBL_TIR.Text)
        Assert.Equal("", Principal.LBL_AFFICH.Text)
        Assert.True(Principal.PNL_TIR.Visible)
        Assert.All(Principal.Label, Sub(cellule) Assert.False(cellule.Visible))
        ' Only the first 90 lines are taken, and sorted they must equal 1 to 90, so each number
        ' appears exactly once.
        Dim ordre = Split(Principal.txtGrille.Text, vbCrLf).Take(90).Select(Function(numero) CInt(numero))
        Assert.Equal(Enumerable.Range(1, 90), ordre.OrderBy(Function(numero) numero))
    End Sub

    <Fact>
    Sub RAZ_shows_the_starting_contract_of_the_settings()
        Principal.Show()
        ' Param is shown so that LBL_Info.Visible reads back what Contrat set; controls of a
        ' hidden form read as not visible.
        Param.Show()
        ' By default contrat1 is true and the wording is "ligne", so RAZ shows TSM_Unelign's text.
        Assert.Equal("Une ligne", Principal.LBL_CARTON.Text)
        ' Each step clears the previous flag first: RAZ tests contrat1, contrat2 and contratcp in
        ' that order, and the first true one wins.
        Settings.contrat1 = False
        Settings.contrat2 = True
        Principal.RAZ()
        Assert.Equal("Deux lignes", Principal.LBL_CARTON.Text)
        Settings.contrat2 = False
        Settings.contratcp = True
        Principal.RAZ()
        Assert.Equal("Carton plein", Principal.LBL_CARTON.Text)
        Assert.True(Principal.LBL_CARTON.Visible)
        Assert.False(Param.LBL_Info.Visible)
        Settings.contratcp = False
        ' With only contrat0 true, RAZ falls to Contrat(""), which hides LBL_CARTON and uncovers
        ' LBL_Info.
        Settings.contrat0 = True
        Principal.RAZ()
        Assert.False(Principal.LBL_CARTON.Visible)
        Assert.True(Param.LBL_Info.Visible)
    End Sub

    <Fact>
    Sub Contract_menu_shows_the_contract_and_uncovers_its_colour_buttons()
        ' The game starts with no contract, so LBL_Info is visible before the menu click.
        Settings.contrat1 = False
        Settings.contrat0 = True
        Principal.Show()
        Param.Show()
        Assert.True(Param.LBL_Info.Visible)
        ' TSM_Contrat_Click passes the clicked item's own Text, so the label shows the menu's
        ' current wording.
        Clic(Principal.TSM_Deuxlign)
        Assert.Equal("Deux lignes", Principal.LBL_CARTON.Text)
        Assert.True(Principal.LBL_CARTON.Visible)
        Assert.False(Param.LBL_Info.Visible)
        Clic(Principal.TSM_Cartonplein)
        Assert.Equal("Carton plein", Principal.LBL_CARTON.Text)
    End Sub

    <Fact>
    Sub Full_screen_menu_switches_between_maximized_and_normal()
        ' Not shown: without a window manager the display keeps the state it had.
        Settings.pleinecr = False
        ' Declencher calls OnLoad, which runs Main_Load with pleinecr false, leaving the item
        ' unchecked.
        Declencher(Principal, "Load")
        Assert.False(Principal.TSM_Fenetre.Checked)
        ' TSM_Fenetre_Click flips Checked itself, then sets WindowState from the new value.
        Clic(Principal.TSM_Fenetre)
        Assert.True(Principal.TSM_Fenetre.Checked)
        Assert.Equal(FormWindowState.Maximized, Principal.WindowState)
        Clic(Principal.TSM_Fenetre)
        Assert.False(Principal.TSM_Fenetre.Checked)
        Assert.Equal(FormWindowState.Normal, Principal.WindowState)
    End Sub

    <Fact>
    Sub Settings_menu_shows_Frm_Param()
        Principal.Show()
        ' TSM_Param_Click shows Frm_Param's default instance, the same one Param returns.
        Clic(Principal.TSM_Param)
        Assert.True(Param.Visible)
    End Sub

    <Fact>
    Sub Main_opens_full_screen_when_saved()
        ' Not shown: without a window manager the display keeps the state it had.
        Settings.pleinecr = True
        ' With pleinecr saved as true, Main_Load both maximizes the window and checks the menu
        ' item.
        Declencher(Principal, "Load")
        Assert.Equal(FormWindowState.Maximized, Principal.WindowState)
        Assert.True(Principal.TSM_Fenetre.Checked)
    End Sub

    <Fact>
    Sub Main_opens_with_the_saved_looks()
        Settings.ligne = False
        Settings.quine = True
        Settings.tableau1 = Color.Navy
        Settings.affich1 = Color.Yellow
        Settings.affich2 = Color.Black
        Settings.Fontaffich3 = New Font(FontFamily.GenericSansSerif, 120)
        Settings.carton1 = Color.Pink
        Settings.carton2 = Color.Green
        Settings.Nom = "Club"
        Settings.Nom2 = "des"
        Settings.Nom3 = "Amis"
        Settings.FontNom = New Font(FontFamily.GenericSansSerif, 16)
        Settings.ColorNom = Color.Purple
        Settings.affich3 = "E"
        Principal.Show()
        ' Main_Load renames the menu items before calling RAZ, so the starting contract contrat1
        ' shows "Quine".
        Assert.Equal("Quine", Principal.TSM_Unelign.Text)
        Assert.Equal("Double quine", Principal.TSM_Deuxlign.Text)
        Assert.Equal("Quine", Principal.LBL_CARTON.Text)
        ' The colours, fonts and names below reach Main through its bindings to My.Settings.
        Assert.Equal(Color.Navy, Principal.BackColor)
        Assert.Equal(Color.Yellow, Principal.LBL_AFFICH.ForeColor)
        Assert.Equal(Color.Black, Principal.LBL_AFFICH.BackColor)
        Assert.Equal(120, Principal.LBL_AFFICH.Font.Size)
        Assert.Equal(Color.Pink, Principal.LBL_CARTON.BackColor)
        Assert.Equal(Color.Green, Principal.LBL_CARTON.ForeColor)
        Assert.Equal({"Club", "des", "Amis"}, {Principal.LBLNom.Text, Principal.LBLNom2.Text, Principal.LBLNom3.Text})
        ' Loading the bound labels leaves the saved names unchanged.
        Assert.Equal({"Club", "des", "Amis"}, {Settings.Nom, Settings.Nom2, Settings.Nom3})
        For Each nom In {Principal.LBLNom, Principal.LBLNom2, Principal.LBLNom3}
            Assert.Equal(16, nom.Font.Size)
            Assert.Equal(Color.Purple, nom.ForeColor)
        Next
        ' affichboule is false by default, so Main_Load sets PanelAffich to Image_Code("E"), which
        ' is yellow_sphere.
        Assert.Equal(Teinte(Images.yellow_sphere), Teinte(Principal.PanelAffich.BackgroundImage))
        Param.Show()
        ' OK in Frm_Param must keep the same display ball.
        Clic(Param.BT_APPLIQUER)
        Assert.Equal(Teinte(Images.yellow_sphere), Teinte(Principal.PanelAffich.BackgroundImage))
    End Sub

    <Fact>
    Sub Main_opens_without_a_display_ball_when_none_was_chosen()
        Settings.affich3 = "E"
        ' affichboule true makes Main_Load skip the display image, even with affich3 saved.
        Settings.affichboule = True
        Principal.Show()
        Assert.Null(Principal.PanelAffich.BackgroundImage)
    End Sub

    <Fact>
    Sub Looks_changed_on_Main_reach_the_settings()
        Principal.Show()
        ' The bindings work both ways: setting a property on Main writes its setting at once,
        ' without any save.
        Principal.BackColor = Color.Olive
        Principal.LBL_AFFICH.ForeColor = Color.Lime
        Principal.LBL_AFFICH.BackColor = Color.Maroon
        Principal.LBL_CARTON.ForeColor = Color.Teal
        Principal.LBL_CARTON.BackColor = Color.Silver
        Principal.LBLNom.ForeColor = Color.Coral
        Principal.LBLNom.Font = New Font(FontFamily.GenericSansSerif, 14)
        Assert.Equal(Color.Olive, Settings.tableau1)
        Assert.Equal(Color.Lime, Settings.affich1)
        Assert.Equal(Color.Maroon, Settings.affich2)
        ' carton2 follows LBL_CARTON's text colour and carton1 its background, while affich1 is
        ' LBL_AFFICH's text colour and affich2 its background.
        Assert.Equal(Color.Teal, Settings.carton2)
        Assert.Equal(Color.Silver, Settings.carton1)
        Assert.Equal(Color.Coral, Settings.ColorNom)
        Assert.Equal(14, Settings.FontNom.Size)
    End Sub
End Class
