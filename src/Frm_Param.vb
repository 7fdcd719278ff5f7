''' <summary>
''' Settings dialog that edits the main form's appearance and game options live, then commits them.
''' Most handlers write straight to controls on the default instances Main and Sponsors, so changes
''' show at once. BT_APPLIQUER_Click applies the window state and the drawn-ball image, calls
''' Main.RAZ, saves My.Settings and hides the form. Choosing a ball colour takes two steps: a target
''' button stores 1 to 4 in Me.AccessibleName and shows Panboules, then a swatch click (PNL_A to
''' PNL_P) writes its code letter and bitmap into the matching preview panel. The panel's Text keeps
''' that code, and Load turns it back into an image through Main.Image_Code.
''' </summary>
Public Class Frm_Param

    ''' <summary>
    ''' Each of the sixteen swatch bitmaps is read from resources once per form instance and reused
    ''' by the PNL_A to PNL_P handlers. Declaration order matches the code letters, so bleue is A,
    ''' rouge is B, and so on down to sphere_violet as P.
    ''' </summary>
    Dim bleue As Bitmap = My.Resources.bleue
    Dim rouge As Bitmap = My.Resources.rouge
    Dim verte As Bitmap = My.Resources.verte
    Dim noire As Bitmap = My.Resources.noire
    Dim yellow_sphere As Bitmap = My.Resources.yellow_sphere
    Dim aquajaune As Bitmap = My.Resources.aquajaune
    Dim rose As Bitmap = My.Resources.ROSE
    Dim vertvif As Bitmap = My.Resources.vertvif
    Dim violette As Bitmap = My.Resources.violette
    Dim sphere_rose As Bitmap = My.Resources.sphere_rose
    Dim sphere_verte As Bitmap = My.Resources.sphere_verte
    Dim bluesphere As Bitmap = My.Resources.bluesphere
    Dim sphere_violette As Bitmap = My.Resources.sphere_violette
    Dim purple_sphere As Bitmap = My.Resources.purple_sphere
    Dim sphere_rouge As Bitmap = My.Resources.sphere_rouge
    Dim sphere_violet As Bitmap = My.Resources.sphere_violet

    ''' <summary>
    ''' Runs when the form is first shown. BT_APPLIQUER_Click hides the form rather than closing it,
    ''' so later displays reuse the same instance and this handler does not run again. It syncs the
    ''' highlight colours and the main menu captions with whichever radio buttons are checked, then
    ''' rebuilds the preview images.
    ''' </summary>
    Private Sub Frm_Param_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''Couleur RAZ
        If RB_MANU.Checked = True Then
            ' The checked mode button gets red text on green-yellow and the other gets black on
            ' beige. If neither is checked, both keep their designer colours.
            RB_MANU.ForeColor = Color.Red
            RB_MANU.BackColor = Color.GreenYellow
            RB_AUTO.ForeColor = Color.Black
            RB_AUTO.BackColor = Color.Beige
        End If
        If RB_AUTO.Checked = True Then
            RB_AUTO.ForeColor = Color.Red
            RB_AUTO.BackColor = Color.GreenYellow
            RB_MANU.ForeColor = Color.Black
            RB_MANU.BackColor = Color.Beige
        End If
        ' RadioButton1 selects the line wording and RadioButton2 the quine wording for the two
        ' menu items on Main. The CheckedChanged handlers below set the same captions and also
        ' rename RB_1L and RB_2L, which this block does not.
        If RadioButton1.Checked = True Then
            Main.TSM_Unelign.Text = "Une ligne"
            Main.TSM_Deuxlign.Text = "Deux lignes"
            RadioButton1.ForeColor = Color.Red
            RadioButton1.BackColor = Color.GreenYellow
            RadioButton2.ForeColor = Color.Black
            RadioButton2.BackColor = Color.Beige
        End If
        If RadioButton2.Checked = True Then
            Main.TSM_Unelign.Text = "Quine"
            Main.TSM_Deuxlign.Text = "Double quine"
            RadioButton2.ForeColor = Color.Red
            RadioButton2.BackColor = Color.GreenYellow
            RadioButton1.ForeColor = Color.Black
            RadioButton1.BackColor = Color.Beige
        End If
        ''Aperçus des choix enregistrés
        For Each apercu As Panel In {PNL_manu1, PNL_manu2, PNL_auto, PNL_boule_affich, PNL_bouton}
            ' Each preview panel keeps its chosen code in Text, such as "C" for a swatch or "B3"
            ' for a button style, and Main.Image_Code turns that code back into an image. An empty
            ' Text means nothing was picked yet, so the panel keeps the image it was designed
            ' with.
            If apercu.Text <> "" Then apercu.BackgroundImage = Main.Image_Code(apercu.Text)
        Next
    End Sub
    ''Partie affichage numéro sorti
    Private Sub BT_defaffichage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_defaffichage.Click
        ' Transparent lets the main form's background show through the drawn-number label, undoing
        ' any colour picked with BT_fondaffichage.
        Main.LBL_AFFICH.BackColor = Color.Transparent
    End Sub

    Private Sub BT_textaffichage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_textaffichage.Click
        ' Cancelling the colour dialog leaves the label untouched. CD1 is shared by every colour
        ' button on this form, so it opens on the last colour confirmed anywhere here.
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Main.LBL_AFFICH.ForeColor = CD1.Color
    End Sub

    Private Sub BT_fondaffichage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_fondaffichage.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Main.LBL_AFFICH.BackColor = CD1.Color
    End Sub

    ''Partie couleurs contrats
    Private Sub BT_defcarton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_defcarton.Click
        ' Same pattern as the drawn-number buttons above, applied to LBL_CARTON.
        Main.LBL_CARTON.BackColor = Color.Transparent
    End Sub

    Private Sub BT_textcarton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_textcarton.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Main.LBL_CARTON.ForeColor = CD1.Color
    End Sub

    Private Sub BT_fondcarton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_fondcarton.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Main.LBL_CARTON.BackColor = CD1.Color
    End Sub
    ''Partie Page arrière plan
    Private Sub BT_fondtableau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_fondtableau.Click
        ' This colours the main form itself, which shows behind any of its controls set to
        ' Transparent.
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Main.BackColor = CD1.Color
    End Sub

    ''Partie Bouton Appliquer réglage

    Public Sub BT_APPLIQUER_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_APPLIQUER.Click
        ''plein écran
        If Not CB_PLEINECRAN.Checked = True Then
            ' Window state follows the full-screen box, and the TSM_Fenetre check mark on Main's
            ' menu is copied from the same box so both places agree.
            Main.WindowState = FormWindowState.Normal
            Main.TSM_Fenetre.Checked = CB_PLEINECRAN.Checked
        ElseIf CB_PLEINECRAN.Checked = True Then
            Main.WindowState = FormWindowState.Maximized
            Main.TSM_Fenetre.Checked = CB_PLEINECRAN.Checked
        End If
        ''bouton affichage des boules
        If Not CB_Aucune.Checked = True Then
            ' With CB_Aucune unchecked, the drawn-ball background is copied from the preview
            ' panel, so it is whichever swatch was last picked for target 4 or the one restored at
            ' load. With CB_Aucune checked, there is no image at all. CB_Aucune_CheckedChanged
            ' does the same thing immediately.
            Main.PanelAffich.BackgroundImage = PNL_boule_affich.BackgroundImage
        ElseIf CB_Aucune.Checked = True Then
            Main.PanelAffich.BackgroundImage = Nothing
        End If
        ' Both pickers are closed so the form opens without them next time, even if the user left
        ' one open.
        Panboules.Visible = False
        Panbouton.Visible = False
        ' Main.RAZ runs before saving. The form is then hidden, not closed, so its controls and
        ' their values survive for the next time it is shown.
        Main.RAZ()
        ' My.Settings.Save writes the current user-scoped settings to disk. Only values held in
        ' settings are kept across runs of the program.
        My.Settings.Save()
        Me.Hide()
    End Sub
    ''Partie affichage des couleur manuelles
    Private Sub BT_manu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_manu1.Click
        ' AccessibleName serves as a slot that remembers which preview the next swatch click
        ' fills: 1 is PNL_manu1, 2 is PNL_manu2, 3 is PNL_auto and 4 is PNL_boule_affich. The
        ' number is stored as the text "1" and compared numerically in the swatch handlers.
        Me.AccessibleName = 1
        Panboules.Visible = True

    End Sub

    Private Sub BT_manu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_manu2.Click
        Me.AccessibleName = 2
        Panboules.Visible = True

    End Sub
    Private Sub BT_auto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_auto.Click
        Me.AccessibleName = 3
        Panboules.Visible = True
    End Sub
    ''Partie affichage couleur boule du numéro sorti
    Private Sub BT_boule_affich_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boule_affich.Click
        ' Target 4 fills PNL_boule_affich, whose image BT_APPLIQUER_Click and
        ' CB_Aucune_CheckedChanged copy to Main.PanelAffich.
        Me.AccessibleName = 4
        Panboules.Visible = True
    End Sub
    ''Paneau affichage boule

    Private Sub PNL_A_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_A.Click
        ' A value outside 1 to 4 matches no case, so the click only closes the picker.
        Select Case Me.AccessibleName
            Case 1
                ' For the two manual targets, picking A when A is already set just closes the
                ' picker and leaves the image as it is. The other targets, and every other swatch,
                ' always reassign.
                If PNL_manu1.Text = "A" Then
                    Panboules.Visible = False
                    Exit Sub
                Else PNL_manu1.Text = "A"
                    PNL_manu1.BackgroundImage = bleue
                End If

            Case 2
                If PNL_manu2.Text = "A" Then
                    Panboules.Visible = False
                    Exit Sub
                Else PNL_manu2.Text = "A"
                    PNL_manu2.BackgroundImage = bleue
                End If
            Case 3
                PNL_auto.Text = "A"
                PNL_auto.BackgroundImage = bleue
            Case 4
                PNL_boule_affich.Text = "A"
                PNL_boule_affich.BackgroundImage = bleue
        End Select
        ' The picker closes after every choice, so each target click allows exactly one swatch
        ' pick.
        Panboules.Visible = False
    End Sub

    ''' <summary>
    ''' B assigns rouge to the chosen target. The same shape repeats through P, one handler per
    ''' swatch, each pairing its letter with the bitmap field in the same position.
    ''' </summary>
    Private Sub PNL_B_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_B.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "B"
                PNL_manu1.BackgroundImage = rouge
            Case 2
                PNL_manu2.Text = "B"
                PNL_manu2.BackgroundImage = rouge
            Case 3
                PNL_auto.Text = "B"
                PNL_auto.BackgroundImage = rouge
            Case 4
                PNL_boule_affich.Text = "B"
                PNL_boule_affich.BackgroundImage = rouge
        End Select
        Panboules.Visible = False
    End Sub


    Private Sub PNL_C_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_C.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "C"
                PNL_manu1.BackgroundImage = verte
            Case 2
                PNL_manu2.Text = "C"
                PNL_manu2.BackgroundImage = verte
            Case 3
                PNL_auto.Text = "C"
                PNL_auto.BackgroundImage = verte
            Case 4
                PNL_boule_affich.Text = "C"
                PNL_boule_affich.BackgroundImage = verte
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_D_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_D.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "D"
                PNL_manu1.BackgroundImage = noire
            Case 2
                PNL_manu2.Text = "D"
                PNL_manu2.BackgroundImage = noire
            Case 3
                PNL_auto.Text = "D"
                PNL_auto.BackgroundImage = noire
            Case 4
                PNL_boule_affich.Text = "D"
                PNL_boule_affich.BackgroundImage = noire
        End Select
        Panboules.Visible = False
    End Sub

    ''' <summary>
    ''' E pairs with yellow_sphere. Main.Image_Code has to map the same letter to a matching image,
    ''' or the preview restored at load will differ from the one chosen here.
    ''' </summary>
    Private Sub PNL_E_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_E.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "E"
                PNL_manu1.BackgroundImage = yellow_sphere
            Case 2
                PNL_manu2.Text = "E"
                PNL_manu2.BackgroundImage = yellow_sphere
            Case 3
                PNL_auto.Text = "E"
                PNL_auto.BackgroundImage = yellow_sphere
            Case 4
                PNL_boule_affich.Text = "E"
                PNL_boule_affich.BackgroundImage = yellow_sphere
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_F_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_F.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "F"
                PNL_manu1.BackgroundImage = aquajaune
            Case 2
                PNL_manu2.Text = "F"
                PNL_manu2.BackgroundImage = aquajaune
            Case 3
                PNL_auto.Text = "F"
                PNL_auto.BackgroundImage = aquajaune
            Case 4
                PNL_boule_affich.Text = "F"
                PNL_boule_affich.BackgroundImage = aquajaune
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_G_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_G.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "G"
                PNL_manu1.BackgroundImage = rose
            Case 2
                PNL_manu2.Text = "G"
                PNL_manu2.BackgroundImage = rose
            Case 3
                PNL_auto.Text = "G"
                PNL_auto.BackgroundImage = rose
            Case 4
                PNL_boule_affich.Text = "G"
                PNL_boule_affich.BackgroundImage = rose
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_H_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_H.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "H"
                PNL_manu1.BackgroundImage = vertvif
            Case 2
                PNL_manu2.Text = "H"
                PNL_manu2.BackgroundImage = vertvif
            Case 3
                PNL_auto.Text = "H"
                PNL_auto.BackgroundImage = vertvif
            Case 4
                PNL_boule_affich.Text = "H"
                PNL_boule_affich.BackgroundImage = vertvif
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_I_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_I.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "I"
                PNL_manu1.BackgroundImage = violette
            Case 2
                PNL_manu2.Text = "I"
                PNL_manu2.BackgroundImage = violette
            Case 3
                PNL_auto.Text = "I"
                PNL_auto.BackgroundImage = violette
            Case 4
                PNL_boule_affich.Text = "I"
                PNL_boule_affich.BackgroundImage = violette
        End Select
        Panboules.Visible = False
    End Sub

    ''' <summary>
    ''' From J onward every swatch is a sphere image. The letter-to-image order still follows the
    ''' field declarations.
    ''' </summary>
    Private Sub PNL_J_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_J.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "J"
                PNL_manu1.BackgroundImage = sphere_rose
            Case 2
                PNL_manu2.Text = "J"
                PNL_manu2.BackgroundImage = sphere_rose
            Case 3
                PNL_auto.Text = "J"
                PNL_auto.BackgroundImage = sphere_rose
            Case 4
                PNL_boule_affich.Text = "J"
                PNL_boule_affich.BackgroundImage = sphere_rose
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_K_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_K.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "K"
                PNL_manu1.BackgroundImage = sphere_verte
            Case 2
                PNL_manu2.Text = "K"
                PNL_manu2.BackgroundImage = sphere_verte
            Case 3
                PNL_auto.Text = "K"
                PNL_auto.BackgroundImage = sphere_verte
            Case 4
                PNL_boule_affich.Text = "K"
                PNL_boule_affich.BackgroundImage = sphere_verte
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_L_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_L.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "L"
                PNL_manu1.BackgroundImage = bluesphere
            Case 2
                PNL_manu2.Text = "L"
                PNL_manu2.BackgroundImage = bluesphere
            Case 3
                PNL_auto.Text = "L"
                PNL_auto.BackgroundImage = bluesphere
            Case 4
                PNL_boule_affich.Text = "L"
                PNL_boule_affich.BackgroundImage = bluesphere
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_M_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_M.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "M"
                PNL_manu1.BackgroundImage = sphere_violette
            Case 2
                PNL_manu2.Text = "M"
                PNL_manu2.BackgroundImage = sphere_violette
            Case 3
                PNL_auto.Text = "M"
                PNL_auto.BackgroundImage = sphere_violette
            Case 4
                PNL_boule_affich.Text = "M"
                PNL_boule_affich.BackgroundImage = sphere_violette
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_N_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_N.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "N"
                PNL_manu1.BackgroundImage = purple_sphere
            Case 2
                PNL_manu2.Text = "N"
                PNL_manu2.BackgroundImage = purple_sphere
            Case 3
                PNL_auto.Text = "N"
                PNL_auto.BackgroundImage = purple_sphere
            Case 4
                PNL_boule_affich.Text = "N"
                PNL_boule_affich.BackgroundImage = purple_sphere
        End Select
        Panboules.Visible = False
    End Sub

    Private Sub PNL_O_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_O.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "O"
                PNL_manu1.BackgroundImage = sphere_rouge
            Case 2
                PNL_manu2.Text = "O"
                PNL_manu2.BackgroundImage = sphere_rouge
            Case 3
                PNL_auto.Text = "O"
                PNL_auto.BackgroundImage = sphere_rouge
            Case 4
                PNL_boule_affich.Text = "O"
                PNL_boule_affich.BackgroundImage = sphere_rouge
        End Select
        Panboules.Visible = False
    End Sub

    ''' <summary>
    ''' P is the last swatch. A new colour needs a new bitmap field, a new handler with the next
    ''' letter, and a matching entry wherever codes are turned back into images.
    ''' </summary>
    Private Sub PNL_P_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_P.Click
        Select Case Me.AccessibleName
            Case 1
                PNL_manu1.Text = "P"
                PNL_manu1.BackgroundImage = sphere_violet
            Case 2
                PNL_manu2.Text = "P"
                PNL_manu2.BackgroundImage = sphere_violet
            Case 3
                PNL_auto.Text = "P"
                PNL_auto.BackgroundImage = sphere_violet
            Case 4
                PNL_boule_affich.Text = "P"
                PNL_boule_affich.BackgroundImage = sphere_violet
        End Select
        Panboules.Visible = False
    End Sub
    ''Paneau choix d'affichage du bouton
    Private Sub BT_choixbouton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_choixbouton.Click
        ' Shows the button-style picker. Unlike Panboules, it has a single target, PNL_bouton, so
        ' no AccessibleName slot is involved.
        Panbouton.Visible = True
    End Sub

    Private Sub PNL_bouton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton1.Click
        ' Button styles use the codes B1 to B9, distinct from the single-letter ball codes. Their
        ' images are read from resources on each click rather than cached in fields.
        PNL_bouton.Text = "B1"
        PNL_bouton.BackgroundImage = My.Resources.seagreen
        Panbouton.Visible = False
    End Sub

    Private Sub PNL_bouton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton2.Click
        PNL_bouton.Text = "B2"
        PNL_bouton.BackgroundImage = My.Resources.blue
        Panbouton.Visible = False
    End Sub

    Private Sub PNL_bouton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton3.Click
        PNL_bouton.Text = "B3"
        PNL_bouton.BackgroundImage = My.Resources.green
        Panbouton.Visible = False
    End Sub

    Private Sub PNL_bouton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton4.Click
        PNL_bouton.Text = "B4"
        PNL_bouton.BackgroundImage = My.Resources.red
        Panbouton.Visible = False
    End Sub

    Private Sub PNL_bouton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton5.Click
        PNL_bouton.Text = "B5"
        PNL_bouton.BackgroundImage = My.Resources.purple
        Panbouton.Visible = False
    End Sub

    Private Sub PNL_bouton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton6.Click
        PNL_bouton.Text = "B6"
        PNL_bouton.BackgroundImage = My.Resources.ballonfoot
        Panbouton.Visible = False
    End Sub

    Private Sub PNL_bouton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton7.Click
        PNL_bouton.Text = "B7"
        PNL_bouton.BackgroundImage = My.Resources.bouton_green
        Panbouton.Visible = False
    End Sub

    Private Sub PNL_bouton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton8.Click
        PNL_bouton.Text = "B8"
        PNL_bouton.BackgroundImage = My.Resources.bouton_purple
        Panbouton.Visible = False
    End Sub

    Private Sub PNL_bouton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_bouton9.Click
        PNL_bouton.Text = "B9"
        PNL_bouton.BackgroundImage = My.Resources.bouton_red
        Panbouton.Visible = False
    End Sub

    Private Sub BT_colortext1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_colortext1.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The sample label takes the colour even in auto mode, but the colour is pushed to the
        ' main form only while RB_MANU is checked.
        LBL_colortext1.ForeColor = CD1.Color
        If RB_MANU.Checked = True Then
            ' Each item of Main.Label is reached through a late-bound call on Object, so every
            ' item must expose a ForeColor property or the loop fails at run time. An empty
            ' collection changes nothing.
            For Each obj As Object In Main.Label
                obj.Forecolor = LBL_colortext1.ForeColor
            Next
        End If
    End Sub


    Private Sub BT_colortext2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_colortext2.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' Only the sample label changes here; this handler pushes nothing to the main form.
        LBL_colortext2.ForeColor = CD1.Color
    End Sub

    Private Sub BT_colortextauto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_colortextauto.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        LBL_colortextauto.ForeColor = CD1.Color
        ' Mirror of BT_colortext1_Click: the auto colour reaches Main.Label only while RB_AUTO is
        ' checked.
        If RB_AUTO.Checked = True Then
            For Each obj As Object In Main.Label
                obj.Forecolor = LBL_colortextauto.ForeColor
            Next
        End If
    End Sub

    Private Sub BT_colortextbouton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_colortextbouton.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        LBL_colortextbouton.ForeColor = CD1.Color
    End Sub

    Private Sub RB_MANU_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_MANU.CheckedChanged
        ' Paints RB_MANU as selected and RB_AUTO as not, using the same colour scheme as Load.
        RB_MANU.ForeColor = Color.Red
        RB_MANU.BackColor = Color.GreenYellow
        RB_AUTO.ForeColor = Color.Black
        RB_AUTO.BackColor = Color.Beige
    End Sub
    Private Sub RB_MANU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_MANU.Click
        ' Clicking sets the check explicitly and calls Main.RAZ on every click, including when
        ' RB_MANU was already checked.
        RB_MANU.Checked = True
        Main.RAZ()

    End Sub
    Private Sub RB_AUTO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_AUTO.CheckedChanged
        RB_AUTO.ForeColor = Color.Red
        RB_AUTO.BackColor = Color.GreenYellow
        RB_MANU.ForeColor = Color.Black
        RB_MANU.BackColor = Color.Beige
    End Sub
    Private Sub RB_AUTO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_AUTO.Click
        ' Same as RB_MANU_Click for the auto mode: Main.RAZ is called on every click.
        RB_AUTO.Checked = True
        Main.RAZ()
    End Sub

    Private Sub CB_Aucune_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Aucune.CheckedChanged
        ' Previews the ball choice on the main form at once. BT_APPLIQUER_Click repeats the same
        ' assignment, so the result holds at apply time whatever happened here.
        If Not CB_Aucune.Checked = True Then
            Main.PanelAffich.BackgroundImage = PNL_boule_affich.BackgroundImage
        ElseIf CB_Aucune.Checked = True Then
            Main.PanelAffich.BackgroundImage = Nothing
        End If

    End Sub
    ''Couleur police
    Private Sub PNL_Font_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_Font.Click
        If FontDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The font is cloned for each target, so TextNom and Main.LBLNom hold separate Font
        ' objects, independent of the dialog and of each other. The Object returned by Clone is
        ' converted to Font implicitly.
        TextNom.Font = FontDialog1.Font.Clone()
        Main.LBLNom.Font = FontDialog1.Font.Clone()
    End Sub

    Private Sub PNL_Color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_Color.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The text box doubles as a preview of the name label's colour.
        TextNom.ForeColor = CD1.Color
        Main.LBLNom.ForeColor = CD1.Color
    End Sub
    Private Sub TextNom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextNom.TextChanged, TextNom3.TextChanged, TextNom2.TextChanged
        ' One handler serves all three text boxes and copies all three each time, so Main's three
        ' name labels always match their boxes whichever box changed.
        Main.LBLNom.Text = TextNom.Text
        Main.LBLNom2.Text = TextNom2.Text
        Main.LBLNom3.Text = TextNom3.Text
    End Sub

    Private Sub BT_vide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_vide.Click
        ' Clearing each box raises TextNom_TextChanged, which empties Main's name labels too. Only
        ' the box's colour is reset to black; this handler does not touch Main.LBLNom's colour or
        ' font.
        TextNom.ForeColor = Color.Black
        TextNom.Clear()
        TextNom2.Clear()
        TextNom3.Clear()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Switches both the main menu items and this form's RB_1L and RB_2L to line wording.
        ' RadioButton2_CheckedChanged switches them to quine wording.
        Main.TSM_Unelign.Text = "Une ligne"
        Main.TSM_Deuxlign.Text = "Deux lignes"
        RB_1L.Text = "Une ligne"
        RB_2L.Text = "Deux lignes"
        RadioButton1.ForeColor = Color.Red
        RadioButton1.BackColor = Color.GreenYellow
        RadioButton2.ForeColor = Color.Black
        RadioButton2.BackColor = Color.Beige
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Main.TSM_Unelign.Text = "Quine"
        Main.TSM_Deuxlign.Text = "Double quine"
        RB_1L.Text = "Quine"
        RB_2L.Text = "Double quine"
        RadioButton2.ForeColor = Color.Red
        RadioButton2.BackColor = Color.GreenYellow
        RadioButton1.ForeColor = Color.Black
        RadioButton1.BackColor = Color.Beige
    End Sub

    Private Sub RB_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_0.Click
        ' Clicking forces the check on; RB_1L, RB_2L and RB_CP below work the same way.
        RB_0.Checked = True
    End Sub

    Private Sub RB_1L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_1L.Click
        RB_1L.Checked = True
    End Sub

    Private Sub RB_2L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_2L.Click
        RB_2L.Checked = True
    End Sub

    Private Sub RB_CP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_CP.Click
        RB_CP.Checked = True
    End Sub

    Private Sub BT_Sponsors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Sponsors.Click
        ' Opens the Sponsors default instance without blocking, so this form stays usable while
        ' the sponsor window is open.
        Sponsors.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The window and the Lbl_fond_spon swatch beside the button get the same colour, so the
        ' swatch shows the current sponsor background.
        Sponsors.BackColor = CD1.Color
        Lbl_fond_spon.BackColor = CD1.Color
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The sponsor window's title follows TextBox1 keystroke by keystroke.
        Sponsors.Text = TextBox1.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' Only direct children of Sponsors are visited, because Controls is not recursive. A text
        ' box placed inside a panel or group box keeps its colour.
        For Each obj As Control In Sponsors.Controls
            If TypeOf obj Is System.Windows.Forms.TextBox Then
                obj.BackColor = CD1.Color
            End If
        Next
        Lbl_fond_text.BackColor = CD1.Color
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If CD1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        For Each obj As Control In Sponsors.Controls
            If TypeOf obj Is System.Windows.Forms.TextBox Then
                obj.ForeColor = CD1.Color
            End If
        Next
        ' Lbl_color_text shows the chosen text colour as its background, so it reads as a swatch.
        Lbl_color_text.BackColor = CD1.Color
    End Sub

    Private Sub Siteinternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Siteinternet.Click
        ' Opens the program's web page with the system's default handler for that address.
        Process.Start("http://site-programme.example/")
    End Sub
    Private Sub BT_vider_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_vider.Click
        ' The warning offers Yes, No and Cancel. Only Yes clears anything; No, Cancel or closing
        ' the box does nothing.
        Dim btn As MsgBoxResult = MsgBox("Attention cela va tout effacer dans tous les champs", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "      Sponsors")
        Select Case btn
            Case MsgBoxResult.Yes
                ' The sponsor window is shown, its top-level text boxes are blanked, and it is
                ' hidden again. It therefore ends hidden even if it was open before.
                Sponsors.Show()
                For Each obj As Control In Sponsors.Controls
                    If TypeOf obj Is System.Windows.Forms.TextBox Then
                        obj.Text = ""
                    End If
                Next
                Sponsors.Hide()

        End Select
    End Sub
    Private Sub FontDialog2_Apply(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontDialog2.Apply
        ' Raised by the dialog's Apply button, so the drawn-number font can be previewed before
        ' OK. BT_tailleaffichage_Click applies it again on OK, and Cancel after an Apply keeps the
        ' font already applied.
        Main.LBL_AFFICH.Font = FontDialog2.Font.Clone()
    End Sub

    Private Sub BT_tailleaffichage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_tailleaffichage.Click
        If FontDialog2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' On OK the label gets its own clone of the chosen font, the same way PNL_Font_Click
        ' treats the name labels.
        Main.LBL_AFFICH.Font = FontDialog2.Font.Clone()
    End Sub


End Class
