<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Param
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Param))
        Me.BT_APPLIQUER = New System.Windows.Forms.Button
        Me.BT_textcarton = New System.Windows.Forms.Button
        Me.BT_fondcarton = New System.Windows.Forms.Button
        Me.CD1 = New System.Windows.Forms.ColorDialog
        Me.BT_textaffichage = New System.Windows.Forms.Button
        Me.BT_fondaffichage = New System.Windows.Forms.Button
        Me.GB_BOULES = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BT_vider = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.LBL_Titre = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.BT_Sponsors = New System.Windows.Forms.Button
        Me.GB_affichage_boule = New System.Windows.Forms.GroupBox
        Me.BT_boule_affich = New System.Windows.Forms.Button
        Me.Panbouton = New System.Windows.Forms.Panel
        Me.PNL_bouton1 = New System.Windows.Forms.Panel
        Me.PNL_bouton2 = New System.Windows.Forms.Panel
        Me.PNL_bouton3 = New System.Windows.Forms.Panel
        Me.PNL_bouton4 = New System.Windows.Forms.Panel
        Me.PNL_bouton5 = New System.Windows.Forms.Panel
        Me.PNL_bouton6 = New System.Windows.Forms.Panel
        Me.PNL_bouton7 = New System.Windows.Forms.Panel
        Me.PNL_bouton8 = New System.Windows.Forms.Panel
        Me.PNL_bouton9 = New System.Windows.Forms.Panel
        Me.Panboules = New System.Windows.Forms.Panel
        Me.PNL_P = New System.Windows.Forms.Panel
        Me.PNL_O = New System.Windows.Forms.Panel
        Me.PNL_N = New System.Windows.Forms.Panel
        Me.PNL_M = New System.Windows.Forms.Panel
        Me.PNL_A = New System.Windows.Forms.Panel
        Me.PNL_B = New System.Windows.Forms.Panel
        Me.PNL_C = New System.Windows.Forms.Panel
        Me.PNL_D = New System.Windows.Forms.Panel
        Me.PNL_E = New System.Windows.Forms.Panel
        Me.PNL_F = New System.Windows.Forms.Panel
        Me.PNL_G = New System.Windows.Forms.Panel
        Me.PNL_H = New System.Windows.Forms.Panel
        Me.PNL_I = New System.Windows.Forms.Panel
        Me.PNL_J = New System.Windows.Forms.Panel
        Me.PNL_K = New System.Windows.Forms.Panel
        Me.PNL_L = New System.Windows.Forms.Panel
        Me.GB_MANU = New System.Windows.Forms.GroupBox
        Me.BT_colortext2 = New System.Windows.Forms.Button
        Me.BT_colortext1 = New System.Windows.Forms.Button
        Me.BT_manu2 = New System.Windows.Forms.Button
        Me.BT_manu1 = New System.Windows.Forms.Button
        Me.GB_AUTO = New System.Windows.Forms.GroupBox
        Me.BT_auto = New System.Windows.Forms.Button
        Me.BT_choixbouton = New System.Windows.Forms.Button
        Me.BT_colortextbouton = New System.Windows.Forms.Button
        Me.BT_colortextauto = New System.Windows.Forms.Button
        Me.BT_fondtableau = New System.Windows.Forms.Button
        Me.GB_AFFICHAGE = New System.Windows.Forms.GroupBox
        Me.BT_defaffichage = New System.Windows.Forms.Button
        Me.GB_CARTON = New System.Windows.Forms.GroupBox
        Me.GB_Contrat = New System.Windows.Forms.GroupBox
        Me.LBL_Contrat = New System.Windows.Forms.Label
        Me.LBL_Info = New System.Windows.Forms.Label
        Me.LBL_Ou = New System.Windows.Forms.Label
        Me.BT_defcarton = New System.Windows.Forms.Button
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.GB_Nom = New System.Windows.Forms.GroupBox
        Me.BT_vide = New System.Windows.Forms.Button
        Me.PNL_Color = New System.Windows.Forms.Panel
        Me.PNL_Font = New System.Windows.Forms.Panel
        Me.Siteinternet = New System.Windows.Forms.Button
        Me.FontDialog2 = New System.Windows.Forms.FontDialog
        Me.BT_tailleaffichage = New System.Windows.Forms.Button
        Me.TextNom3 = New System.Windows.Forms.TextBox
        Me.TextNom2 = New System.Windows.Forms.TextBox
        Me.TextNom = New System.Windows.Forms.TextBox
        Me.CB_PLEINECRAN = New System.Windows.Forms.CheckBox
        Me.RB_CP = New System.Windows.Forms.RadioButton
        Me.RB_2L = New System.Windows.Forms.RadioButton
        Me.RB_0 = New System.Windows.Forms.RadioButton
        Me.RB_1L = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Lbl_color_text = New System.Windows.Forms.Label
        Me.Lbl_fond_text = New System.Windows.Forms.Label
        Me.Lbl_fond_spon = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CB_Aucune = New System.Windows.Forms.CheckBox
        Me.PNL_boule_affich = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.PNL_manu2 = New System.Windows.Forms.Panel
        Me.LBL_colortext2 = New System.Windows.Forms.Label
        Me.PNL_manu1 = New System.Windows.Forms.Panel
        Me.LBL_colortext1 = New System.Windows.Forms.Label
        Me.RB_AUTO = New System.Windows.Forms.RadioButton
        Me.PNL_bouton = New System.Windows.Forms.Panel
        Me.LBL_colortextbouton = New System.Windows.Forms.Label
        Me.PNL_auto = New System.Windows.Forms.Panel
        Me.LBL_colortextauto = New System.Windows.Forms.Label
        Me.RB_MANU = New System.Windows.Forms.RadioButton
        Me.GB_BOULES.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GB_affichage_boule.SuspendLayout()
        Me.Panbouton.SuspendLayout()
        Me.Panboules.SuspendLayout()
        Me.GB_MANU.SuspendLayout()
        Me.GB_AUTO.SuspendLayout()
        Me.GB_AFFICHAGE.SuspendLayout()
        Me.GB_CARTON.SuspendLayout()
        Me.GB_Contrat.SuspendLayout()
        Me.GB_Nom.SuspendLayout()
        Me.PNL_boule_affich.SuspendLayout()
        Me.PNL_manu2.SuspendLayout()
        Me.PNL_manu1.SuspendLayout()
        Me.PNL_bouton.SuspendLayout()
        Me.PNL_auto.SuspendLayout()
        Me.SuspendLayout()
        '
        'BT_APPLIQUER
        '
        Me.BT_APPLIQUER.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BT_APPLIQUER.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_APPLIQUER.Location = New System.Drawing.Point(602, 666)
        Me.BT_APPLIQUER.Name = "BT_APPLIQUER"
        Me.BT_APPLIQUER.Size = New System.Drawing.Size(75, 23)
        Me.BT_APPLIQUER.TabIndex = 0
        Me.BT_APPLIQUER.Text = "OK"
        Me.BT_APPLIQUER.UseVisualStyleBackColor = True
        '
        'BT_textcarton
        '
        Me.BT_textcarton.Location = New System.Drawing.Point(12, 19)
        Me.BT_textcarton.Name = "BT_textcarton"
        Me.BT_textcarton.Size = New System.Drawing.Size(173, 23)
        Me.BT_textcarton.TabIndex = 3
        Me.BT_textcarton.Text = "Coulleur texte affichage contrat"
        Me.BT_textcarton.UseVisualStyleBackColor = True
        '
        'BT_fondcarton
        '
        Me.BT_fondcarton.Location = New System.Drawing.Point(12, 53)
        Me.BT_fondcarton.Name = "BT_fondcarton"
        Me.BT_fondcarton.Size = New System.Drawing.Size(173, 23)
        Me.BT_fondcarton.TabIndex = 4
        Me.BT_fondcarton.Text = "Couleur du fond affichage contrat"
        Me.BT_fondcarton.UseVisualStyleBackColor = True
        '
        'CD1
        '
        Me.CD1.AnyColor = True
        Me.CD1.FullOpen = True
        '
        'BT_textaffichage
        '
        Me.BT_textaffichage.Location = New System.Drawing.Point(27, 19)
        Me.BT_textaffichage.Name = "BT_textaffichage"
        Me.BT_textaffichage.Size = New System.Drawing.Size(171, 23)
        Me.BT_textaffichage.TabIndex = 5
        Me.BT_textaffichage.Text = "Couleur affichage numéro"
        Me.BT_textaffichage.UseVisualStyleBackColor = True
        '
        'BT_fondaffichage
        '
        Me.BT_fondaffichage.Location = New System.Drawing.Point(27, 81)
        Me.BT_fondaffichage.Name = "BT_fondaffichage"
        Me.BT_fondaffichage.Size = New System.Drawing.Size(171, 23)
        Me.BT_fondaffichage.TabIndex = 6
        Me.BT_fondaffichage.Text = "Couleur du fond affichage"
        Me.BT_fondaffichage.UseVisualStyleBackColor = True
        '
        'GB_BOULES
        '
        Me.GB_BOULES.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GB_BOULES.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GB_BOULES.Controls.Add(Me.GroupBox2)
        Me.GB_BOULES.Controls.Add(Me.GB_affichage_boule)
        Me.GB_BOULES.Controls.Add(Me.Panbouton)
        Me.GB_BOULES.Controls.Add(Me.Panboules)
        Me.GB_BOULES.Controls.Add(Me.GB_MANU)
        Me.GB_BOULES.Controls.Add(Me.RB_AUTO)
        Me.GB_BOULES.Controls.Add(Me.GB_AUTO)
        Me.GB_BOULES.Controls.Add(Me.RB_MANU)
        Me.GB_BOULES.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GB_BOULES.Location = New System.Drawing.Point(23, 10)
        Me.GB_BOULES.Name = "GB_BOULES"
        Me.GB_BOULES.Size = New System.Drawing.Size(664, 396)
        Me.GB_BOULES.TabIndex = 9
        Me.GB_BOULES.TabStop = False
        Me.GB_BOULES.Text = "Boules"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.BT_vider)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Lbl_color_text)
        Me.GroupBox2.Controls.Add(Me.Lbl_fond_text)
        Me.GroupBox2.Controls.Add(Me.Lbl_fond_spon)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.LBL_Titre)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.BT_Sponsors)
        Me.GroupBox2.Location = New System.Drawing.Point(471, 186)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(183, 202)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sponsors"
        '
        'BT_vider
        '
        Me.BT_vider.BackColor = System.Drawing.Color.Transparent
        Me.BT_vider.Location = New System.Drawing.Point(96, 19)
        Me.BT_vider.Name = "BT_vider"
        Me.BT_vider.Size = New System.Drawing.Size(84, 23)
        Me.BT_vider.TabIndex = 10
        Me.BT_vider.Text = "Vider sponsors"
        Me.BT_vider.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_vider.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "(Ecrire dans les champs)"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 125)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Couleur du texte"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 96)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Couleur de fond texte"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LBL_Titre
        '
        Me.LBL_Titre.AutoSize = True
        Me.LBL_Titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Titre.Location = New System.Drawing.Point(11, 154)
        Me.LBL_Titre.Name = "LBL_Titre"
        Me.LBL_Titre.Size = New System.Drawing.Size(40, 16)
        Me.LBL_Titre.TabIndex = 3
        Me.LBL_Titre.Text = "Titre"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Couleur de fond sponsors"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BT_Sponsors
        '
        Me.BT_Sponsors.Location = New System.Drawing.Point(10, 19)
        Me.BT_Sponsors.Name = "BT_Sponsors"
        Me.BT_Sponsors.Size = New System.Drawing.Size(90, 23)
        Me.BT_Sponsors.TabIndex = 0
        Me.BT_Sponsors.Text = "Ouvrir Sponsors"
        Me.BT_Sponsors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Sponsors.UseVisualStyleBackColor = True
        '
        'GB_affichage_boule
        '
        Me.GB_affichage_boule.BackColor = System.Drawing.Color.Transparent
        Me.GB_affichage_boule.Controls.Add(Me.CB_Aucune)
        Me.GB_affichage_boule.Controls.Add(Me.PNL_boule_affich)
        Me.GB_affichage_boule.Controls.Add(Me.BT_boule_affich)
        Me.GB_affichage_boule.Location = New System.Drawing.Point(471, 33)
        Me.GB_affichage_boule.Name = "GB_affichage_boule"
        Me.GB_affichage_boule.Size = New System.Drawing.Size(183, 147)
        Me.GB_affichage_boule.TabIndex = 26
        Me.GB_affichage_boule.TabStop = False
        '
        'BT_boule_affich
        '
        Me.BT_boule_affich.Location = New System.Drawing.Point(12, 18)
        Me.BT_boule_affich.Name = "BT_boule_affich"
        Me.BT_boule_affich.Size = New System.Drawing.Size(155, 23)
        Me.BT_boule_affich.TabIndex = 24
        Me.BT_boule_affich.Text = "Couleur boule affichage"
        Me.BT_boule_affich.UseVisualStyleBackColor = True
        '
        'Panbouton
        '
        Me.Panbouton.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panbouton.Controls.Add(Me.PNL_bouton1)
        Me.Panbouton.Controls.Add(Me.PNL_bouton2)
        Me.Panbouton.Controls.Add(Me.PNL_bouton3)
        Me.Panbouton.Controls.Add(Me.PNL_bouton4)
        Me.Panbouton.Controls.Add(Me.PNL_bouton5)
        Me.Panbouton.Controls.Add(Me.PNL_bouton6)
        Me.Panbouton.Controls.Add(Me.PNL_bouton7)
        Me.Panbouton.Controls.Add(Me.PNL_bouton8)
        Me.Panbouton.Controls.Add(Me.PNL_bouton9)
        Me.Panbouton.Location = New System.Drawing.Point(273, 237)
        Me.Panbouton.Name = "Panbouton"
        Me.Panbouton.Size = New System.Drawing.Size(145, 145)
        Me.Panbouton.TabIndex = 23
        Me.Panbouton.Visible = False
        '
        'PNL_bouton1
        '
        Me.PNL_bouton1.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton1.BackgroundImage = My.Resources.Resources.seagreen
        Me.PNL_bouton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton1.Location = New System.Drawing.Point(6, 7)
        Me.PNL_bouton1.Name = "PNL_bouton1"
        Me.PNL_bouton1.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton1.TabIndex = 11
        '
        'PNL_bouton2
        '
        Me.PNL_bouton2.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton2.BackgroundImage = My.Resources.Resources.blue
        Me.PNL_bouton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton2.Location = New System.Drawing.Point(53, 7)
        Me.PNL_bouton2.Name = "PNL_bouton2"
        Me.PNL_bouton2.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton2.TabIndex = 12
        '
        'PNL_bouton3
        '
        Me.PNL_bouton3.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton3.BackgroundImage = My.Resources.Resources.green
        Me.PNL_bouton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton3.Location = New System.Drawing.Point(98, 7)
        Me.PNL_bouton3.Name = "PNL_bouton3"
        Me.PNL_bouton3.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton3.TabIndex = 13
        '
        'PNL_bouton4
        '
        Me.PNL_bouton4.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton4.BackgroundImage = My.Resources.Resources.red
        Me.PNL_bouton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton4.Location = New System.Drawing.Point(6, 53)
        Me.PNL_bouton4.Name = "PNL_bouton4"
        Me.PNL_bouton4.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton4.TabIndex = 14
        '
        'PNL_bouton5
        '
        Me.PNL_bouton5.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton5.BackgroundImage = My.Resources.Resources.purple
        Me.PNL_bouton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton5.Location = New System.Drawing.Point(52, 53)
        Me.PNL_bouton5.Name = "PNL_bouton5"
        Me.PNL_bouton5.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton5.TabIndex = 15
        '
        'PNL_bouton6
        '
        Me.PNL_bouton6.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton6.BackgroundImage = My.Resources.Resources.ballonfoot
        Me.PNL_bouton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton6.Location = New System.Drawing.Point(98, 53)
        Me.PNL_bouton6.Name = "PNL_bouton6"
        Me.PNL_bouton6.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton6.TabIndex = 16
        '
        'PNL_bouton7
        '
        Me.PNL_bouton7.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton7.BackgroundImage = My.Resources.Resources.bouton_green
        Me.PNL_bouton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton7.Location = New System.Drawing.Point(6, 99)
        Me.PNL_bouton7.Name = "PNL_bouton7"
        Me.PNL_bouton7.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton7.TabIndex = 17
        '
        'PNL_bouton8
        '
        Me.PNL_bouton8.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton8.BackgroundImage = My.Resources.Resources.bouton_purple
        Me.PNL_bouton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton8.Location = New System.Drawing.Point(52, 99)
        Me.PNL_bouton8.Name = "PNL_bouton8"
        Me.PNL_bouton8.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton8.TabIndex = 18
        '
        'PNL_bouton9
        '
        Me.PNL_bouton9.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton9.BackgroundImage = My.Resources.Resources.bouton_red
        Me.PNL_bouton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton9.Location = New System.Drawing.Point(98, 99)
        Me.PNL_bouton9.Name = "PNL_bouton9"
        Me.PNL_bouton9.Size = New System.Drawing.Size(40, 40)
        Me.PNL_bouton9.TabIndex = 19
        '
        'Panboules
        '
        Me.Panboules.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panboules.Controls.Add(Me.PNL_P)
        Me.Panboules.Controls.Add(Me.PNL_O)
        Me.Panboules.Controls.Add(Me.PNL_N)
        Me.Panboules.Controls.Add(Me.PNL_M)
        Me.Panboules.Controls.Add(Me.PNL_A)
        Me.Panboules.Controls.Add(Me.PNL_B)
        Me.Panboules.Controls.Add(Me.PNL_C)
        Me.Panboules.Controls.Add(Me.PNL_D)
        Me.Panboules.Controls.Add(Me.PNL_E)
        Me.Panboules.Controls.Add(Me.PNL_F)
        Me.Panboules.Controls.Add(Me.PNL_G)
        Me.Panboules.Controls.Add(Me.PNL_H)
        Me.Panboules.Controls.Add(Me.PNL_I)
        Me.Panboules.Controls.Add(Me.PNL_J)
        Me.Panboules.Controls.Add(Me.PNL_K)
        Me.Panboules.Controls.Add(Me.PNL_L)
        Me.Panboules.Location = New System.Drawing.Point(273, 33)
        Me.Panboules.Name = "Panboules"
        Me.Panboules.Size = New System.Drawing.Size(192, 192)
        Me.Panboules.TabIndex = 20
        Me.Panboules.Visible = False
        '
        'PNL_P
        '
        Me.PNL_P.BackColor = System.Drawing.Color.Transparent
        Me.PNL_P.BackgroundImage = My.Resources.Resources.sphere_violet
        Me.PNL_P.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_P.Location = New System.Drawing.Point(144, 145)
        Me.PNL_P.Name = "PNL_P"
        Me.PNL_P.Size = New System.Drawing.Size(40, 40)
        Me.PNL_P.TabIndex = 26
        '
        'PNL_O
        '
        Me.PNL_O.BackColor = System.Drawing.Color.Transparent
        Me.PNL_O.BackgroundImage = My.Resources.Resources.sphere_rouge
        Me.PNL_O.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_O.Location = New System.Drawing.Point(99, 145)
        Me.PNL_O.Name = "PNL_O"
        Me.PNL_O.Size = New System.Drawing.Size(40, 40)
        Me.PNL_O.TabIndex = 25
        '
        'PNL_N
        '
        Me.PNL_N.BackColor = System.Drawing.Color.Transparent
        Me.PNL_N.BackgroundImage = My.Resources.Resources.purple_sphere
        Me.PNL_N.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_N.Location = New System.Drawing.Point(52, 145)
        Me.PNL_N.Name = "PNL_N"
        Me.PNL_N.Size = New System.Drawing.Size(40, 40)
        Me.PNL_N.TabIndex = 24
        '
        'PNL_M
        '
        Me.PNL_M.BackColor = System.Drawing.Color.Transparent
        Me.PNL_M.BackgroundImage = My.Resources.Resources.sphere_violette
        Me.PNL_M.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_M.Location = New System.Drawing.Point(7, 145)
        Me.PNL_M.Name = "PNL_M"
        Me.PNL_M.Size = New System.Drawing.Size(40, 40)
        Me.PNL_M.TabIndex = 23
        '
        'PNL_A
        '
        Me.PNL_A.BackColor = System.Drawing.Color.Transparent
        Me.PNL_A.BackgroundImage = CType(resources.GetObject("PNL_A.BackgroundImage"), System.Drawing.Image)
        Me.PNL_A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_A.Location = New System.Drawing.Point(6, 7)
        Me.PNL_A.Name = "PNL_A"
        Me.PNL_A.Size = New System.Drawing.Size(40, 40)
        Me.PNL_A.TabIndex = 11
        '
        'PNL_B
        '
        Me.PNL_B.BackColor = System.Drawing.Color.Transparent
        Me.PNL_B.BackgroundImage = My.Resources.Resources.rouge
        Me.PNL_B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_B.Location = New System.Drawing.Point(53, 7)
        Me.PNL_B.Name = "PNL_B"
        Me.PNL_B.Size = New System.Drawing.Size(40, 40)
        Me.PNL_B.TabIndex = 12
        '
        'PNL_C
        '
        Me.PNL_C.BackColor = System.Drawing.Color.Transparent
        Me.PNL_C.BackgroundImage = CType(resources.GetObject("PNL_C.BackgroundImage"), System.Drawing.Image)
        Me.PNL_C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_C.Location = New System.Drawing.Point(98, 7)
        Me.PNL_C.Name = "PNL_C"
        Me.PNL_C.Size = New System.Drawing.Size(40, 40)
        Me.PNL_C.TabIndex = 13
        '
        'PNL_D
        '
        Me.PNL_D.BackColor = System.Drawing.Color.Transparent
        Me.PNL_D.BackgroundImage = My.Resources.Resources.noire
        Me.PNL_D.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_D.Location = New System.Drawing.Point(144, 7)
        Me.PNL_D.Name = "PNL_D"
        Me.PNL_D.Size = New System.Drawing.Size(40, 40)
        Me.PNL_D.TabIndex = 14
        '
        'PNL_E
        '
        Me.PNL_E.BackColor = System.Drawing.Color.Transparent
        Me.PNL_E.BackgroundImage = CType(resources.GetObject("PNL_E.BackgroundImage"), System.Drawing.Image)
        Me.PNL_E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_E.Location = New System.Drawing.Point(7, 53)
        Me.PNL_E.Name = "PNL_E"
        Me.PNL_E.Size = New System.Drawing.Size(40, 40)
        Me.PNL_E.TabIndex = 15
        '
        'PNL_F
        '
        Me.PNL_F.BackColor = System.Drawing.Color.Transparent
        Me.PNL_F.BackgroundImage = My.Resources.Resources.aquajaune
        Me.PNL_F.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_F.Location = New System.Drawing.Point(53, 53)
        Me.PNL_F.Name = "PNL_F"
        Me.PNL_F.Size = New System.Drawing.Size(40, 40)
        Me.PNL_F.TabIndex = 16
        '
        'PNL_G
        '
        Me.PNL_G.BackColor = System.Drawing.Color.Transparent
        Me.PNL_G.BackgroundImage = My.Resources.Resources.ROSE
        Me.PNL_G.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_G.Location = New System.Drawing.Point(99, 53)
        Me.PNL_G.Name = "PNL_G"
        Me.PNL_G.Size = New System.Drawing.Size(40, 40)
        Me.PNL_G.TabIndex = 17
        '
        'PNL_H
        '
        Me.PNL_H.BackColor = System.Drawing.Color.Transparent
        Me.PNL_H.BackgroundImage = CType(resources.GetObject("PNL_H.BackgroundImage"), System.Drawing.Image)
        Me.PNL_H.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_H.Location = New System.Drawing.Point(144, 53)
        Me.PNL_H.Name = "PNL_H"
        Me.PNL_H.Size = New System.Drawing.Size(40, 40)
        Me.PNL_H.TabIndex = 18
        '
        'PNL_I
        '
        Me.PNL_I.BackColor = System.Drawing.Color.Transparent
        Me.PNL_I.BackgroundImage = My.Resources.Resources.violette
        Me.PNL_I.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_I.Location = New System.Drawing.Point(6, 99)
        Me.PNL_I.Name = "PNL_I"
        Me.PNL_I.Size = New System.Drawing.Size(40, 40)
        Me.PNL_I.TabIndex = 19
        '
        'PNL_J
        '
        Me.PNL_J.BackColor = System.Drawing.Color.Transparent
        Me.PNL_J.BackgroundImage = CType(resources.GetObject("PNL_J.BackgroundImage"), System.Drawing.Image)
        Me.PNL_J.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_J.Location = New System.Drawing.Point(52, 99)
        Me.PNL_J.Name = "PNL_J"
        Me.PNL_J.Size = New System.Drawing.Size(40, 40)
        Me.PNL_J.TabIndex = 20
        '
        'PNL_K
        '
        Me.PNL_K.BackColor = System.Drawing.Color.Transparent
        Me.PNL_K.BackgroundImage = My.Resources.Resources.sphere_verte
        Me.PNL_K.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_K.Location = New System.Drawing.Point(99, 99)
        Me.PNL_K.Name = "PNL_K"
        Me.PNL_K.Size = New System.Drawing.Size(40, 40)
        Me.PNL_K.TabIndex = 21
        '
        'PNL_L
        '
        Me.PNL_L.BackColor = System.Drawing.Color.Transparent
        Me.PNL_L.BackgroundImage = My.Resources.Resources.bluesphere
        Me.PNL_L.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_L.Location = New System.Drawing.Point(144, 99)
        Me.PNL_L.Name = "PNL_L"
        Me.PNL_L.Size = New System.Drawing.Size(40, 40)
        Me.PNL_L.TabIndex = 22
        '
        'GB_MANU
        '
        Me.GB_MANU.BackColor = System.Drawing.Color.Transparent
        Me.GB_MANU.Controls.Add(Me.BT_colortext2)
        Me.GB_MANU.Controls.Add(Me.BT_colortext1)
        Me.GB_MANU.Controls.Add(Me.PNL_manu2)
        Me.GB_MANU.Controls.Add(Me.BT_manu2)
        Me.GB_MANU.Controls.Add(Me.PNL_manu1)
        Me.GB_MANU.Controls.Add(Me.BT_manu1)
        Me.GB_MANU.Location = New System.Drawing.Point(28, 51)
        Me.GB_MANU.Name = "GB_MANU"
        Me.GB_MANU.Size = New System.Drawing.Size(230, 138)
        Me.GB_MANU.TabIndex = 7
        Me.GB_MANU.TabStop = False
        '
        'BT_colortext2
        '
        Me.BT_colortext2.Location = New System.Drawing.Point(15, 106)
        Me.BT_colortext2.Name = "BT_colortext2"
        Me.BT_colortext2.Size = New System.Drawing.Size(155, 23)
        Me.BT_colortext2.TabIndex = 25
        Me.BT_colortext2.Text = "Couleur chiffre boules 2"
        Me.BT_colortext2.UseVisualStyleBackColor = True
        '
        'BT_colortext1
        '
        Me.BT_colortext1.Location = New System.Drawing.Point(15, 38)
        Me.BT_colortext1.Name = "BT_colortext1"
        Me.BT_colortext1.Size = New System.Drawing.Size(155, 23)
        Me.BT_colortext1.TabIndex = 24
        Me.BT_colortext1.Text = "Couleur chiffre boules 1"
        Me.BT_colortext1.UseVisualStyleBackColor = True
        '
        'BT_manu2
        '
        Me.BT_manu2.Location = New System.Drawing.Point(15, 84)
        Me.BT_manu2.Name = "BT_manu2"
        Me.BT_manu2.Size = New System.Drawing.Size(155, 23)
        Me.BT_manu2.TabIndex = 11
        Me.BT_manu2.Text = "Couleur boules 2"
        Me.BT_manu2.UseVisualStyleBackColor = True
        '
        'BT_manu1
        '
        Me.BT_manu1.Location = New System.Drawing.Point(15, 16)
        Me.BT_manu1.Name = "BT_manu1"
        Me.BT_manu1.Size = New System.Drawing.Size(155, 23)
        Me.BT_manu1.TabIndex = 10
        Me.BT_manu1.Text = "Couleur boules 1"
        Me.BT_manu1.UseVisualStyleBackColor = True
        '
        'GB_AUTO
        '
        Me.GB_AUTO.BackColor = System.Drawing.Color.Transparent
        Me.GB_AUTO.Controls.Add(Me.BT_auto)
        Me.GB_AUTO.Controls.Add(Me.BT_choixbouton)
        Me.GB_AUTO.Controls.Add(Me.PNL_bouton)
        Me.GB_AUTO.Controls.Add(Me.BT_colortextbouton)
        Me.GB_AUTO.Controls.Add(Me.BT_colortextauto)
        Me.GB_AUTO.Controls.Add(Me.PNL_auto)
        Me.GB_AUTO.Location = New System.Drawing.Point(27, 237)
        Me.GB_AUTO.Name = "GB_AUTO"
        Me.GB_AUTO.Size = New System.Drawing.Size(230, 138)
        Me.GB_AUTO.TabIndex = 15
        Me.GB_AUTO.TabStop = False
        '
        'BT_auto
        '
        Me.BT_auto.Location = New System.Drawing.Point(15, 14)
        Me.BT_auto.Name = "BT_auto"
        Me.BT_auto.Size = New System.Drawing.Size(155, 23)
        Me.BT_auto.TabIndex = 9
        Me.BT_auto.Text = "Couleur boules auto"
        Me.BT_auto.UseVisualStyleBackColor = True
        '
        'BT_choixbouton
        '
        Me.BT_choixbouton.Location = New System.Drawing.Point(15, 82)
        Me.BT_choixbouton.Name = "BT_choixbouton"
        Me.BT_choixbouton.Size = New System.Drawing.Size(155, 23)
        Me.BT_choixbouton.TabIndex = 21
        Me.BT_choixbouton.Text = "Choix bouton"
        Me.BT_choixbouton.UseVisualStyleBackColor = True
        '
        'BT_colortextbouton
        '
        Me.BT_colortextbouton.Location = New System.Drawing.Point(15, 104)
        Me.BT_colortextbouton.Name = "BT_colortextbouton"
        Me.BT_colortextbouton.Size = New System.Drawing.Size(155, 23)
        Me.BT_colortextbouton.TabIndex = 22
        Me.BT_colortextbouton.Text = "Couleur compteur"
        Me.BT_colortextbouton.UseVisualStyleBackColor = True
        '
        'BT_colortextauto
        '
        Me.BT_colortextauto.Location = New System.Drawing.Point(15, 36)
        Me.BT_colortextauto.Name = "BT_colortextauto"
        Me.BT_colortextauto.Size = New System.Drawing.Size(155, 23)
        Me.BT_colortextauto.TabIndex = 26
        Me.BT_colortextauto.Text = "Couleur chiffre boules auto"
        Me.BT_colortextauto.UseVisualStyleBackColor = True
        '
        'BT_fondtableau
        '
        Me.BT_fondtableau.Location = New System.Drawing.Point(508, 558)
        Me.BT_fondtableau.Name = "BT_fondtableau"
        Me.BT_fondtableau.Size = New System.Drawing.Size(171, 25)
        Me.BT_fondtableau.TabIndex = 12
        Me.BT_fondtableau.Text = "Couleur de fond du tableau"
        Me.BT_fondtableau.UseVisualStyleBackColor = True
        '
        'GB_AFFICHAGE
        '
        Me.GB_AFFICHAGE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GB_AFFICHAGE.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GB_AFFICHAGE.Controls.Add(Me.BT_tailleaffichage)
        Me.GB_AFFICHAGE.Controls.Add(Me.BT_defaffichage)
        Me.GB_AFFICHAGE.Controls.Add(Me.BT_textaffichage)
        Me.GB_AFFICHAGE.Controls.Add(Me.BT_fondaffichage)
        Me.GB_AFFICHAGE.Location = New System.Drawing.Point(23, 412)
        Me.GB_AFFICHAGE.Name = "GB_AFFICHAGE"
        Me.GB_AFFICHAGE.Size = New System.Drawing.Size(258, 135)
        Me.GB_AFFICHAGE.TabIndex = 10
        Me.GB_AFFICHAGE.TabStop = False
        Me.GB_AFFICHAGE.Text = "Affichage du numéro sorti"
        '
        'BT_defaffichage
        '
        Me.BT_defaffichage.Location = New System.Drawing.Point(43, 106)
        Me.BT_defaffichage.Name = "BT_defaffichage"
        Me.BT_defaffichage.Size = New System.Drawing.Size(75, 23)
        Me.BT_defaffichage.TabIndex = 7
        Me.BT_defaffichage.Text = "Blanc"
        Me.BT_defaffichage.UseVisualStyleBackColor = True
        '
        'GB_CARTON
        '
        Me.GB_CARTON.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GB_CARTON.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GB_CARTON.Controls.Add(Me.GB_Contrat)
        Me.GB_CARTON.Controls.Add(Me.LBL_Info)
        Me.GB_CARTON.Controls.Add(Me.LBL_Ou)
        Me.GB_CARTON.Controls.Add(Me.BT_textcarton)
        Me.GB_CARTON.Controls.Add(Me.BT_fondcarton)
        Me.GB_CARTON.Controls.Add(Me.RadioButton1)
        Me.GB_CARTON.Controls.Add(Me.RadioButton2)
        Me.GB_CARTON.Controls.Add(Me.BT_defcarton)
        Me.GB_CARTON.Location = New System.Drawing.Point(305, 412)
        Me.GB_CARTON.Name = "GB_CARTON"
        Me.GB_CARTON.Size = New System.Drawing.Size(380, 135)
        Me.GB_CARTON.TabIndex = 11
        Me.GB_CARTON.TabStop = False
        Me.GB_CARTON.Text = "Contrat"
        '
        'GB_Contrat
        '
        Me.GB_Contrat.BackColor = System.Drawing.Color.Transparent
        Me.GB_Contrat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GB_Contrat.Controls.Add(Me.LBL_Contrat)
        Me.GB_Contrat.Controls.Add(Me.RB_CP)
        Me.GB_Contrat.Controls.Add(Me.RB_2L)
        Me.GB_Contrat.Controls.Add(Me.RB_0)
        Me.GB_Contrat.Controls.Add(Me.RB_1L)
        Me.GB_Contrat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GB_Contrat.Location = New System.Drawing.Point(3, 102)
        Me.GB_Contrat.Name = "GB_Contrat"
        Me.GB_Contrat.Size = New System.Drawing.Size(374, 30)
        Me.GB_Contrat.TabIndex = 35
        Me.GB_Contrat.TabStop = False
        '
        'LBL_Contrat
        '
        Me.LBL_Contrat.AutoSize = True
        Me.LBL_Contrat.Location = New System.Drawing.Point(5, 10)
        Me.LBL_Contrat.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LBL_Contrat.Name = "LBL_Contrat"
        Me.LBL_Contrat.Size = New System.Drawing.Size(70, 13)
        Me.LBL_Contrat.TabIndex = 30
        Me.LBL_Contrat.Text = "Démarrer sur:"
        '
        'LBL_Info
        '
        Me.LBL_Info.BackColor = System.Drawing.Color.OrangeRed
        Me.LBL_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Info.Location = New System.Drawing.Point(19, 25)
        Me.LBL_Info.Name = "LBL_Info"
        Me.LBL_Info.Size = New System.Drawing.Size(160, 45)
        Me.LBL_Info.TabIndex = 27
        Me.LBL_Info.Text = "Afficher le contrat " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pour modifier les couleurs !"
        Me.LBL_Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Ou
        '
        Me.LBL_Ou.Location = New System.Drawing.Point(246, 48)
        Me.LBL_Ou.Name = "LBL_Ou"
        Me.LBL_Ou.Size = New System.Drawing.Size(19, 11)
        Me.LBL_Ou.TabIndex = 29
        Me.LBL_Ou.Text = "ou"
        '
        'BT_defcarton
        '
        Me.BT_defcarton.Location = New System.Drawing.Point(28, 78)
        Me.BT_defcarton.Name = "BT_defcarton"
        Me.BT_defcarton.Size = New System.Drawing.Size(75, 23)
        Me.BT_defcarton.TabIndex = 8
        Me.BT_defcarton.Text = "Blanc"
        Me.BT_defcarton.UseVisualStyleBackColor = True
        '
        'FontDialog1
        '
        Me.FontDialog1.AllowScriptChange = False
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontDialog1.MaxSize = 22
        Me.FontDialog1.MinSize = 12
        Me.FontDialog1.ShowApply = True
        Me.FontDialog1.ShowEffects = False
        '
        'GB_Nom
        '
        Me.GB_Nom.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GB_Nom.Controls.Add(Me.TextNom3)
        Me.GB_Nom.Controls.Add(Me.TextNom2)
        Me.GB_Nom.Controls.Add(Me.BT_vide)
        Me.GB_Nom.Controls.Add(Me.PNL_Color)
        Me.GB_Nom.Controls.Add(Me.PNL_Font)
        Me.GB_Nom.Controls.Add(Me.TextNom)
        Me.GB_Nom.Location = New System.Drawing.Point(23, 556)
        Me.GB_Nom.Name = "GB_Nom"
        Me.GB_Nom.Size = New System.Drawing.Size(479, 140)
        Me.GB_Nom.TabIndex = 19
        Me.GB_Nom.TabStop = False
        Me.GB_Nom.Text = "Entrer le nom de vôtre association"
        '
        'BT_vide
        '
        Me.BT_vide.Location = New System.Drawing.Point(437, 99)
        Me.BT_vide.Name = "BT_vide"
        Me.BT_vide.Size = New System.Drawing.Size(38, 23)
        Me.BT_vide.TabIndex = 18
        Me.BT_vide.Text = "vider"
        Me.BT_vide.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_vide.UseVisualStyleBackColor = True
        '
        'PNL_Color
        '
        Me.PNL_Color.BackColor = System.Drawing.Color.White
        Me.PNL_Color.BackgroundImage = My.Resources.Resources.fontcolor
        Me.PNL_Color.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_Color.Location = New System.Drawing.Point(442, 59)
        Me.PNL_Color.Name = "PNL_Color"
        Me.PNL_Color.Size = New System.Drawing.Size(21, 30)
        Me.PNL_Color.TabIndex = 17
        '
        'PNL_Font
        '
        Me.PNL_Font.BackColor = System.Drawing.Color.White
        Me.PNL_Font.BackgroundImage = My.Resources.Resources.font1
        Me.PNL_Font.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_Font.Location = New System.Drawing.Point(442, 18)
        Me.PNL_Font.Name = "PNL_Font"
        Me.PNL_Font.Size = New System.Drawing.Size(21, 30)
        Me.PNL_Font.TabIndex = 16
        '
        'Siteinternet
        '
        Me.Siteinternet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Siteinternet.Location = New System.Drawing.Point(512, 591)
        Me.Siteinternet.Name = "Siteinternet"
        Me.Siteinternet.Size = New System.Drawing.Size(165, 23)
        Me.Siteinternet.TabIndex = 20
        Me.Siteinternet.Text = "Site internet"
        Me.Siteinternet.UseVisualStyleBackColor = True
        '
        'FontDialog2
        '
        Me.FontDialog2.AllowScriptChange = False
        Me.FontDialog2.AllowVerticalFonts = False
        Me.FontDialog2.Font = New System.Drawing.Font("Microsoft Sans Serif", 200.0!, System.Drawing.FontStyle.Bold)
        Me.FontDialog2.MaxSize = 230
        Me.FontDialog2.MinSize = 100
        Me.FontDialog2.ScriptsOnly = True
        Me.FontDialog2.ShowApply = True
        Me.FontDialog2.ShowEffects = False
        '
        'BT_tailleaffichage
        '
        Me.BT_tailleaffichage.Location = New System.Drawing.Point(27, 47)
        Me.BT_tailleaffichage.Name = "BT_tailleaffichage"
        Me.BT_tailleaffichage.Size = New System.Drawing.Size(171, 23)
        Me.BT_tailleaffichage.TabIndex = 8
        Me.BT_tailleaffichage.Text = "Taille affichage numéro"
        Me.BT_tailleaffichage.UseVisualStyleBackColor = True
        '
        'TextNom3
        '
        Me.TextNom3.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "FontNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom3.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Nom3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom3.Font = My.MySettings.Default.FontNom
        Me.TextNom3.ForeColor = My.MySettings.Default.ColorNom
        Me.TextNom3.Location = New System.Drawing.Point(11, 94)
        Me.TextNom3.MaximumSize = New System.Drawing.Size(425, 38)
        Me.TextNom3.MaxLength = 30
        Me.TextNom3.MinimumSize = New System.Drawing.Size(425, 38)
        Me.TextNom3.Name = "TextNom3"
        Me.TextNom3.Size = New System.Drawing.Size(425, 38)
        Me.TextNom3.TabIndex = 20
        Me.TextNom3.Text = My.MySettings.Default.Nom3
        Me.TextNom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextNom2
        '
        Me.TextNom2.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "FontNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Nom2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom2.Font = My.MySettings.Default.FontNom
        Me.TextNom2.ForeColor = My.MySettings.Default.ColorNom
        Me.TextNom2.Location = New System.Drawing.Point(11, 54)
        Me.TextNom2.MaximumSize = New System.Drawing.Size(425, 38)
        Me.TextNom2.MaxLength = 30
        Me.TextNom2.MinimumSize = New System.Drawing.Size(425, 38)
        Me.TextNom2.Name = "TextNom2"
        Me.TextNom2.Size = New System.Drawing.Size(425, 38)
        Me.TextNom2.TabIndex = 19
        Me.TextNom2.Text = My.MySettings.Default.Nom2
        Me.TextNom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextNom
        '
        Me.TextNom.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Nom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "FontNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextNom.Font = My.MySettings.Default.FontNom
        Me.TextNom.ForeColor = My.MySettings.Default.ColorNom
        Me.TextNom.Location = New System.Drawing.Point(11, 15)
        Me.TextNom.MaximumSize = New System.Drawing.Size(425, 38)
        Me.TextNom.MaxLength = 30
        Me.TextNom.MinimumSize = New System.Drawing.Size(425, 38)
        Me.TextNom.Name = "TextNom"
        Me.TextNom.Size = New System.Drawing.Size(425, 38)
        Me.TextNom.TabIndex = 15
        Me.TextNom.Text = My.MySettings.Default.Nom
        Me.TextNom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_PLEINECRAN
        '
        Me.CB_PLEINECRAN.BackColor = System.Drawing.Color.Transparent
        Me.CB_PLEINECRAN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CB_PLEINECRAN.Checked = My.MySettings.Default.pleinecr
        Me.CB_PLEINECRAN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_PLEINECRAN.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "pleinecr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_PLEINECRAN.Location = New System.Drawing.Point(590, 630)
        Me.CB_PLEINECRAN.Name = "CB_PLEINECRAN"
        Me.CB_PLEINECRAN.Size = New System.Drawing.Size(79, 25)
        Me.CB_PLEINECRAN.TabIndex = 14
        Me.CB_PLEINECRAN.Text = "Plein écran"
        Me.CB_PLEINECRAN.UseVisualStyleBackColor = False
        '
        'RB_CP
        '
        Me.RB_CP.AutoSize = True
        Me.RB_CP.Checked = My.MySettings.Default.contratcp
        Me.RB_CP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "contratcp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RB_CP.Location = New System.Drawing.Point(289, 10)
        Me.RB_CP.Name = "RB_CP"
        Me.RB_CP.Size = New System.Drawing.Size(81, 17)
        Me.RB_CP.TabIndex = 34
        Me.RB_CP.Text = "Carton plein"
        Me.RB_CP.UseVisualStyleBackColor = True
        '
        'RB_2L
        '
        Me.RB_2L.AutoSize = True
        Me.RB_2L.Checked = My.MySettings.Default.contrat2
        Me.RB_2L.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "contrat2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RB_2L.Location = New System.Drawing.Point(189, 10)
        Me.RB_2L.Name = "RB_2L"
        Me.RB_2L.Size = New System.Drawing.Size(80, 17)
        Me.RB_2L.TabIndex = 33
        Me.RB_2L.Text = "Deux lignes"
        Me.RB_2L.UseVisualStyleBackColor = True
        '
        'RB_0
        '
        Me.RB_0.AutoSize = True
        Me.RB_0.Checked = My.MySettings.Default.contrat0
        Me.RB_0.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "contrat0", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RB_0.Location = New System.Drawing.Point(76, 10)
        Me.RB_0.Name = "RB_0"
        Me.RB_0.Size = New System.Drawing.Size(31, 17)
        Me.RB_0.TabIndex = 31
        Me.RB_0.Text = "0"
        Me.RB_0.UseVisualStyleBackColor = True
        '
        'RB_1L
        '
        Me.RB_1L.AutoSize = True
        Me.RB_1L.Checked = My.MySettings.Default.contrat1
        Me.RB_1L.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "contrat1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RB_1L.Location = New System.Drawing.Point(113, 10)
        Me.RB_1L.Name = "RB_1L"
        Me.RB_1L.Size = New System.Drawing.Size(70, 17)
        Me.RB_1L.TabIndex = 32
        Me.RB_1L.TabStop = True
        Me.RB_1L.Text = "Une ligne"
        Me.RB_1L.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.BackColor = System.Drawing.Color.White
        Me.RadioButton1.Checked = My.MySettings.Default.ligne
        Me.RadioButton1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ligne", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(237, 14)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 34)
        Me.RadioButton1.TabIndex = 27
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Une ligne" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deux lignes"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.BackColor = System.Drawing.Color.White
        Me.RadioButton2.Checked = My.MySettings.Default.quine
        Me.RadioButton2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "quine", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(236, 63)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2.Size = New System.Drawing.Size(90, 34)
        Me.RadioButton2.TabIndex = 28
        Me.RadioButton2.Text = "Quine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double quine"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Lbl_color_text
        '
        Me.Lbl_color_text.BackColor = My.MySettings.Default.Colortextsponsors
        Me.Lbl_color_text.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Lbl_color_text.Location = New System.Drawing.Point(148, 127)
        Me.Lbl_color_text.Name = "Lbl_color_text"
        Me.Lbl_color_text.Size = New System.Drawing.Size(18, 18)
        Me.Lbl_color_text.TabIndex = 8
        '
        'Lbl_fond_text
        '
        Me.Lbl_fond_text.BackColor = My.MySettings.Default.Colorfondtext
        Me.Lbl_fond_text.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Lbl_fond_text.Location = New System.Drawing.Point(148, 98)
        Me.Lbl_fond_text.Name = "Lbl_fond_text"
        Me.Lbl_fond_text.Size = New System.Drawing.Size(18, 18)
        Me.Lbl_fond_text.TabIndex = 7
        '
        'Lbl_fond_spon
        '
        Me.Lbl_fond_spon.BackColor = My.MySettings.Default.Colorsponsors
        Me.Lbl_fond_spon.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "Colorsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Lbl_fond_spon.Location = New System.Drawing.Point(148, 68)
        Me.Lbl_fond_spon.Name = "Lbl_fond_spon"
        Me.Lbl_fond_spon.Size = New System.Drawing.Size(18, 18)
        Me.Lbl_fond_spon.TabIndex = 6
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "merci_sponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(5, 169)
        Me.TextBox1.MaxLength = 70
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(172, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = My.MySettings.Default.merci_sponsors
        '
        'CB_Aucune
        '
        Me.CB_Aucune.AutoSize = True
        Me.CB_Aucune.Checked = My.MySettings.Default.affichboule
        Me.CB_Aucune.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "affichboule", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_Aucune.ForeColor = System.Drawing.Color.Red
        Me.CB_Aucune.Location = New System.Drawing.Point(14, 58)
        Me.CB_Aucune.Name = "CB_Aucune"
        Me.CB_Aucune.Size = New System.Drawing.Size(63, 17)
        Me.CB_Aucune.TabIndex = 27
        Me.CB_Aucune.Text = "Aucune"
        '
        'PNL_boule_affich
        '
        Me.PNL_boule_affich.BackgroundImage = My.Resources.Resources.bluesphere
        Me.PNL_boule_affich.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_boule_affich.Controls.Add(Me.Label1)
        Me.PNL_boule_affich.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "affich3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PNL_boule_affich.Location = New System.Drawing.Point(82, 50)
        Me.PNL_boule_affich.Name = "PNL_boule_affich"
        Me.PNL_boule_affich.Size = New System.Drawing.Size(81, 81)
        Me.PNL_boule_affich.TabIndex = 25
        Me.PNL_boule_affich.Tag = ""
        Me.PNL_boule_affich.Text = My.MySettings.Default.affich3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(20, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 25)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Aff"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PNL_manu2
        '
        Me.PNL_manu2.BackgroundImage = My.Resources.Resources.aquajaune
        Me.PNL_manu2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_manu2.Controls.Add(Me.LBL_colortext2)
        Me.PNL_manu2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "boul2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PNL_manu2.Location = New System.Drawing.Point(176, 87)
        Me.PNL_manu2.Name = "PNL_manu2"
        Me.PNL_manu2.Size = New System.Drawing.Size(38, 38)
        Me.PNL_manu2.TabIndex = 10
        Me.PNL_manu2.Tag = ""
        Me.PNL_manu2.Text = My.MySettings.Default.boul2
        '
        'LBL_colortext2
        '
        Me.LBL_colortext2.AutoSize = True
        Me.LBL_colortext2.BackColor = System.Drawing.Color.Transparent
        Me.LBL_colortext2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "colortext2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_colortext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_colortext2.ForeColor = My.MySettings.Default.colortext2
        Me.LBL_colortext2.Location = New System.Drawing.Point(11, 12)
        Me.LBL_colortext2.Name = "LBL_colortext2"
        Me.LBL_colortext2.Size = New System.Drawing.Size(16, 16)
        Me.LBL_colortext2.TabIndex = 27
        Me.LBL_colortext2.Text = "2"
        Me.LBL_colortext2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PNL_manu1
        '
        Me.PNL_manu1.BackgroundImage = My.Resources.Resources.vertvif
        Me.PNL_manu1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_manu1.Controls.Add(Me.LBL_colortext1)
        Me.PNL_manu1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "boul1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PNL_manu1.Location = New System.Drawing.Point(176, 19)
        Me.PNL_manu1.Name = "PNL_manu1"
        Me.PNL_manu1.Size = New System.Drawing.Size(38, 38)
        Me.PNL_manu1.TabIndex = 9
        Me.PNL_manu1.Tag = ""
        Me.PNL_manu1.Text = My.MySettings.Default.boul1
        '
        'LBL_colortext1
        '
        Me.LBL_colortext1.AutoSize = True
        Me.LBL_colortext1.BackColor = System.Drawing.Color.Transparent
        Me.LBL_colortext1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "colortext1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_colortext1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_colortext1.ForeColor = My.MySettings.Default.colortext1
        Me.LBL_colortext1.Location = New System.Drawing.Point(11, 11)
        Me.LBL_colortext1.Name = "LBL_colortext1"
        Me.LBL_colortext1.Size = New System.Drawing.Size(16, 16)
        Me.LBL_colortext1.TabIndex = 26
        Me.LBL_colortext1.Text = "1"
        Me.LBL_colortext1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_AUTO
        '
        Me.RB_AUTO.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_AUTO.BackColor = System.Drawing.Color.White
        Me.RB_AUTO.Checked = My.MySettings.Default.auto1
        Me.RB_AUTO.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "auto1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RB_AUTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_AUTO.Location = New System.Drawing.Point(28, 204)
        Me.RB_AUTO.Name = "RB_AUTO"
        Me.RB_AUTO.Size = New System.Drawing.Size(227, 29)
        Me.RB_AUTO.TabIndex = 5
        Me.RB_AUTO.Text = "Tirage automatique (sans boulier)"
        Me.RB_AUTO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB_AUTO.UseVisualStyleBackColor = False
        '
        'PNL_bouton
        '
        Me.PNL_bouton.BackColor = System.Drawing.Color.Transparent
        Me.PNL_bouton.BackgroundImage = My.Resources.Resources.bouton_green
        Me.PNL_bouton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_bouton.Controls.Add(Me.LBL_colortextbouton)
        Me.PNL_bouton.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "bouton", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PNL_bouton.Location = New System.Drawing.Point(179, 86)
        Me.PNL_bouton.Name = "PNL_bouton"
        Me.PNL_bouton.Size = New System.Drawing.Size(38, 38)
        Me.PNL_bouton.TabIndex = 22
        Me.PNL_bouton.Text = My.MySettings.Default.bouton
        '
        'LBL_colortextbouton
        '
        Me.LBL_colortextbouton.AutoSize = True
        Me.LBL_colortextbouton.BackColor = System.Drawing.Color.Transparent
        Me.LBL_colortextbouton.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "colortextbouton", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_colortextbouton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_colortextbouton.ForeColor = My.MySettings.Default.colortextbouton
        Me.LBL_colortextbouton.Location = New System.Drawing.Point(10, 11)
        Me.LBL_colortextbouton.Name = "LBL_colortextbouton"
        Me.LBL_colortextbouton.Size = New System.Drawing.Size(18, 16)
        Me.LBL_colortextbouton.TabIndex = 28
        Me.LBL_colortextbouton.Text = "C"
        Me.LBL_colortextbouton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PNL_auto
        '
        Me.PNL_auto.BackgroundImage = My.Resources.Resources.ROSE
        Me.PNL_auto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_auto.Controls.Add(Me.LBL_colortextauto)
        Me.PNL_auto.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "boul3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PNL_auto.Location = New System.Drawing.Point(179, 16)
        Me.PNL_auto.Name = "PNL_auto"
        Me.PNL_auto.Size = New System.Drawing.Size(38, 38)
        Me.PNL_auto.TabIndex = 8
        Me.PNL_auto.Text = My.MySettings.Default.boul3
        '
        'LBL_colortextauto
        '
        Me.LBL_colortextauto.AutoSize = True
        Me.LBL_colortextauto.BackColor = System.Drawing.Color.Transparent
        Me.LBL_colortextauto.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "colortextauto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_colortextauto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_colortextauto.ForeColor = My.MySettings.Default.colortextauto
        Me.LBL_colortextauto.Location = New System.Drawing.Point(11, 11)
        Me.LBL_colortextauto.Name = "LBL_colortextauto"
        Me.LBL_colortextauto.Size = New System.Drawing.Size(18, 16)
        Me.LBL_colortextauto.TabIndex = 27
        Me.LBL_colortextauto.Text = "A"
        Me.LBL_colortextauto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_MANU
        '
        Me.RB_MANU.Appearance = System.Windows.Forms.Appearance.Button
        Me.RB_MANU.BackColor = System.Drawing.Color.White
        Me.RB_MANU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RB_MANU.Checked = My.MySettings.Default.manu1
        Me.RB_MANU.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "manu1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RB_MANU.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RB_MANU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.RB_MANU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.RB_MANU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_MANU.Location = New System.Drawing.Point(28, 16)
        Me.RB_MANU.Name = "RB_MANU"
        Me.RB_MANU.Size = New System.Drawing.Size(228, 29)
        Me.RB_MANU.TabIndex = 4
        Me.RB_MANU.TabStop = True
        Me.RB_MANU.Text = "Tirage manuel (avec boulier)"
        Me.RB_MANU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RB_MANU.UseVisualStyleBackColor = False
        '
        'Frm_Param
        '
        Me.AcceptButton = Me.BT_APPLIQUER
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.BT_APPLIQUER
        Me.ClientSize = New System.Drawing.Size(710, 711)
        Me.ControlBox = False
        Me.Controls.Add(Me.Siteinternet)
        Me.Controls.Add(Me.GB_Nom)
        Me.Controls.Add(Me.CB_PLEINECRAN)
        Me.Controls.Add(Me.BT_fondtableau)
        Me.Controls.Add(Me.GB_CARTON)
        Me.Controls.Add(Me.GB_AFFICHAGE)
        Me.Controls.Add(Me.BT_APPLIQUER)
        Me.Controls.Add(Me.GB_BOULES)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Location = New System.Drawing.Point(10, 20)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Param"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Paramètres"
        Me.GB_BOULES.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GB_affichage_boule.ResumeLayout(False)
        Me.GB_affichage_boule.PerformLayout()
        Me.Panbouton.ResumeLayout(False)
        Me.Panboules.ResumeLayout(False)
        Me.GB_MANU.ResumeLayout(False)
        Me.GB_AUTO.ResumeLayout(False)
        Me.GB_AFFICHAGE.ResumeLayout(False)
        Me.GB_CARTON.ResumeLayout(False)
        Me.GB_Contrat.ResumeLayout(False)
        Me.GB_Contrat.PerformLayout()
        Me.GB_Nom.ResumeLayout(False)
        Me.GB_Nom.PerformLayout()
        Me.PNL_boule_affich.ResumeLayout(False)
        Me.PNL_boule_affich.PerformLayout()
        Me.PNL_manu2.ResumeLayout(False)
        Me.PNL_manu2.PerformLayout()
        Me.PNL_manu1.ResumeLayout(False)
        Me.PNL_manu1.PerformLayout()
        Me.PNL_bouton.ResumeLayout(False)
        Me.PNL_bouton.PerformLayout()
        Me.PNL_auto.ResumeLayout(False)
        Me.PNL_auto.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BT_APPLIQUER As System.Windows.Forms.Button
    Friend WithEvents BT_textcarton As System.Windows.Forms.Button
    Friend WithEvents BT_fondcarton As System.Windows.Forms.Button
    Friend WithEvents CD1 As System.Windows.Forms.ColorDialog
    Friend WithEvents BT_textaffichage As System.Windows.Forms.Button
    Friend WithEvents BT_fondaffichage As System.Windows.Forms.Button
    Friend WithEvents GB_BOULES As System.Windows.Forms.GroupBox
    Friend WithEvents GB_AFFICHAGE As System.Windows.Forms.GroupBox
    Friend WithEvents GB_CARTON As System.Windows.Forms.GroupBox
    Friend WithEvents BT_fondtableau As System.Windows.Forms.Button
    Friend WithEvents GB_MANU As System.Windows.Forms.GroupBox
    Friend WithEvents RB_AUTO As System.Windows.Forms.RadioButton
    Friend WithEvents RB_MANU As System.Windows.Forms.RadioButton
    Friend WithEvents PNL_auto As System.Windows.Forms.Panel
    Friend WithEvents CB_PLEINECRAN As System.Windows.Forms.CheckBox
    Friend WithEvents BT_manu1 As System.Windows.Forms.Button
    Friend WithEvents PNL_manu2 As System.Windows.Forms.Panel
    Friend WithEvents PNL_manu1 As System.Windows.Forms.Panel
    Friend WithEvents BT_manu2 As System.Windows.Forms.Button
    Friend WithEvents BT_auto As System.Windows.Forms.Button
    Friend WithEvents PNL_I As System.Windows.Forms.Panel
    Friend WithEvents PNL_H As System.Windows.Forms.Panel
    Friend WithEvents PNL_G As System.Windows.Forms.Panel
    Friend WithEvents PNL_F As System.Windows.Forms.Panel
    Friend WithEvents PNL_E As System.Windows.Forms.Panel
    Friend WithEvents PNL_D As System.Windows.Forms.Panel
    Friend WithEvents PNL_C As System.Windows.Forms.Panel
    Friend WithEvents PNL_B As System.Windows.Forms.Panel
    Friend WithEvents PNL_A As System.Windows.Forms.Panel
    Friend WithEvents Panboules As System.Windows.Forms.Panel
    Friend WithEvents Panbouton As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton1 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton9 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton2 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton8 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton3 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton4 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton7 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton5 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton6 As System.Windows.Forms.Panel
    Friend WithEvents PNL_bouton As System.Windows.Forms.Panel
    Friend WithEvents BT_choixbouton As System.Windows.Forms.Button
    Friend WithEvents LBL_colortext2 As System.Windows.Forms.Label
    Friend WithEvents LBL_colortext1 As System.Windows.Forms.Label
    Friend WithEvents BT_colortext2 As System.Windows.Forms.Button
    Friend WithEvents BT_colortext1 As System.Windows.Forms.Button
    Friend WithEvents BT_colortextauto As System.Windows.Forms.Button
    Friend WithEvents LBL_colortextauto As System.Windows.Forms.Label
    Friend WithEvents LBL_colortextbouton As System.Windows.Forms.Label
    Friend WithEvents GB_AUTO As System.Windows.Forms.GroupBox
    Friend WithEvents BT_colortextbouton As System.Windows.Forms.Button
    Friend WithEvents BT_boule_affich As System.Windows.Forms.Button
    Friend WithEvents PNL_boule_affich As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GB_affichage_boule As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Aucune As System.Windows.Forms.CheckBox
    Friend WithEvents PNL_L As System.Windows.Forms.Panel
    Friend WithEvents PNL_K As System.Windows.Forms.Panel
    Friend WithEvents PNL_J As System.Windows.Forms.Panel
    Friend WithEvents PNL_P As System.Windows.Forms.Panel
    Friend WithEvents PNL_O As System.Windows.Forms.Panel
    Friend WithEvents PNL_N As System.Windows.Forms.Panel
    Friend WithEvents PNL_M As System.Windows.Forms.Panel
    Friend WithEvents TextNom As System.Windows.Forms.TextBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents GB_Nom As System.Windows.Forms.GroupBox
    Friend WithEvents PNL_Color As System.Windows.Forms.Panel
    Friend WithEvents PNL_Font As System.Windows.Forms.Panel
    Friend WithEvents BT_vide As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents LBL_Ou As System.Windows.Forms.Label
    Friend WithEvents BT_defaffichage As System.Windows.Forms.Button
    Friend WithEvents BT_defcarton As System.Windows.Forms.Button
    Friend WithEvents TextNom3 As System.Windows.Forms.TextBox
    Friend WithEvents TextNom2 As System.Windows.Forms.TextBox
    Friend WithEvents LBL_Info As System.Windows.Forms.Label
    Friend WithEvents RB_CP As System.Windows.Forms.RadioButton
    Friend WithEvents RB_2L As System.Windows.Forms.RadioButton
    Friend WithEvents RB_1L As System.Windows.Forms.RadioButton
    Friend WithEvents RB_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LBL_Contrat As System.Windows.Forms.Label
    Friend WithEvents GB_Contrat As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BT_Sponsors As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Siteinternet As System.Windows.Forms.Button
    Friend WithEvents Lbl_color_text As System.Windows.Forms.Label
    Friend WithEvents Lbl_fond_text As System.Windows.Forms.Label
    Friend WithEvents Lbl_fond_spon As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BT_vider As System.Windows.Forms.Button
    Friend WithEvents FontDialog2 As System.Windows.Forms.FontDialog
    Friend WithEvents BT_tailleaffichage As System.Windows.Forms.Button
End Class
