''' <summary>
''' The big-screen window: the 90-number board, the number just drawn, the contract being played,
''' the association's name and the automatic-draw button. Frm_Param changes its looks, and the
''' properties that Frm_Param sets directly are bound to My.Settings with OnPropertyChanged.
''' </summary>
Public Class Main

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.pleinecr = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        TSM_Fenetre.Checked = My.Settings.pleinecr
        If My.Settings.quine = True Then
            TSM_Unelign.Text = "Quine"
            TSM_Deuxlign.Text = "Double quine"
        End If
        If Not My.Settings.affichboule = True Then
            PanelAffich.BackgroundImage = Image_Code(My.Settings.affich3)
        End If
        RAZ()
    End Sub

    ''' <summary>
    ''' The image of a ball letter A to P or a button code B1 to B9, as in Frm_Param's PNL_A to PNL_P
    ''' and PNL_bouton1 to 9 handlers. Nothing while no letter was saved.
    ''' </summary>
    Function Image_Code(ByVal code As String) As Image
        Select Case code
            Case "A" : Return My.Resources.bleue
            Case "B" : Return My.Resources.rouge
            Case "C" : Return My.Resources.verte
            Case "D" : Return My.Resources.noire
            Case "E" : Return My.Resources.yellow_sphere
            Case "F" : Return My.Resources.aquajaune
            Case "G" : Return My.Resources.ROSE
            Case "H" : Return My.Resources.vertvif
            Case "I" : Return My.Resources.violette
            Case "J" : Return My.Resources.sphere_rose
            Case "K" : Return My.Resources.sphere_verte
            Case "L" : Return My.Resources.bluesphere
            Case "M" : Return My.Resources.sphere_violette
            Case "N" : Return My.Resources.purple_sphere
            Case "O" : Return My.Resources.sphere_rouge
            Case "P" : Return My.Resources.sphere_violet
            Case "B1" : Return My.Resources.seagreen
            Case "B2" : Return My.Resources.blue
            Case "B3" : Return My.Resources.green
            Case "B4" : Return My.Resources.red
            Case "B5" : Return My.Resources.purple
            Case "B6" : Return My.Resources.ballonfoot
            Case "B7" : Return My.Resources.bouton_green
            Case "B8" : Return My.Resources.bouton_purple
            Case "B9" : Return My.Resources.bouton_red
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' New game in the draw mode of the settings. Manual: every number shown in look 1 (ball boul1,
    ''' digits colortext1). Automatic: every number hidden in the automatic look (boul3,
    ''' colortextauto) until it is drawn, the button and its counter shown and a new draw order made.
    ''' Then the starting contract of the settings.
    ''' </summary>
    Public Sub RAZ()
        Dim manuel As Boolean = My.Settings.manu1
        Dim boule As Image = Image_Code(If(manuel, My.Settings.boul1, My.Settings.boul3))
        Dim chiffres As Color = If(manuel, My.Settings.colortext1, My.Settings.colortextauto)
        LBL_AFFICH.Text = ""
        For Each cellule As System.Windows.Forms.Label In Label
            cellule.BackgroundImage = boule
            cellule.ForeColor = chiffres
            cellule.Visible = manuel
        Next
        PNL_TIR.Visible = Not manuel
        LBL_TIR.Visible = Not manuel
        If Not manuel Then
            PNL_TIR.BackgroundImage = Image_Code(My.Settings.bouton)
            LBL_TIR.ForeColor = My.Settings.colortextbouton
            RAZ_TIR()
        End If
        If My.Settings.contrat1 = True Then
            Contrat(TSM_Unelign.Text)
        ElseIf My.Settings.contrat2 = True Then
            Contrat(TSM_Deuxlign.Text)
        ElseIf My.Settings.contratcp = True Then
            Contrat(TSM_Cartonplein.Text)
        Else
            Contrat("")
        End If
    End Sub

    ''' <summary>
    ''' Shows a contract in LBL_CARTON, or none for an empty text. Frm_Param's LBL_Info lies over its
    ''' contract colour buttons only while no contract is shown.
    ''' </summary>
    Sub Contrat(ByVal texte As String)
        LBL_CARTON.Text = texte
        LBL_CARTON.Visible = texte <> ""
        Frm_Param.LBL_Info.Visible = texte = ""
    End Sub

    Private Sub TSM_Contrat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM_Unelign.Click, TSM_Deuxlign.Click, TSM_Cartonplein.Click
        Contrat(sender.Text)
    End Sub

    ''' <summary>
    ''' Manual draw: the operator clicks the number called, which takes look 2 (ball boul2, digits
    ''' colortext2) and is shown large.
    ''' </summary>
    Private Sub Label_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If My.Settings.manu1 = True Then
            sender.BackgroundImage = Image_Code(My.Settings.boul2)
            sender.ForeColor = My.Settings.colortext2
            LBL_AFFICH.Text = sender.Text
        End If
    End Sub

    ''' <summary>
    ''' Automatic draw: TIR shows the next number of the draw order, and that number appears on the
    ''' board. After the ninetieth, TIR hides the button and leaves LBL_AFFICH empty.
    ''' </summary>
    Private Sub PNL_TIR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PNL_TIR.Click, LBL_TIR.Click
        TIR()
        If LBL_AFFICH.Text <> "" Then
            Label(CInt(LBL_AFFICH.Text) - 1).Visible = True
        End If
    End Sub

    Private Sub TSM_RAZ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM_RAZ.Click
        RAZ()
    End Sub

    Private Sub TSM_Fenetre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM_Fenetre.Click
        TSM_Fenetre.Checked = Not TSM_Fenetre.Checked
        If TSM_Fenetre.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub TSM_Param_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM_Param.Click
        Frm_Param.Show()
    End Sub

End Class
