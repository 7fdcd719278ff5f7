<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TSM_Unelign = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM_Deuxlign = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM_Cartonplein = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM_RAZ = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM_Fenetre = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM_Param = New System.Windows.Forms.ToolStripMenuItem
        Me.LBLNom = New System.Windows.Forms.Label
        Me.LBLNom2 = New System.Windows.Forms.Label
        Me.LBLNom3 = New System.Windows.Forms.Label
        Me.LBL_CARTON = New System.Windows.Forms.Label
        Me.PanelAffich = New System.Windows.Forms.Panel
        Me.LBL_AFFICH = New System.Windows.Forms.Label
        Me.PNL_TIR = New System.Windows.Forms.Panel
        Me.LBL_TIR = New System.Windows.Forms.Label
        Me.txtGrille = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.PanelAffich.SuspendLayout()
        Me.PNL_TIR.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSM_Unelign, Me.TSM_Deuxlign, Me.TSM_Cartonplein, Me.TSM_RAZ, Me.TSM_Fenetre, Me.TSM_Param})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1260, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'TSM_Unelign
        '
        Me.TSM_Unelign.Name = "TSM_Unelign"
        Me.TSM_Unelign.Text = "Une ligne"
        '
        'TSM_Deuxlign
        '
        Me.TSM_Deuxlign.Name = "TSM_Deuxlign"
        Me.TSM_Deuxlign.Text = "Deux lignes"
        '
        'TSM_Cartonplein
        '
        Me.TSM_Cartonplein.Name = "TSM_Cartonplein"
        Me.TSM_Cartonplein.Text = "Carton plein"
        '
        'TSM_RAZ
        '
        Me.TSM_RAZ.Name = "TSM_RAZ"
        Me.TSM_RAZ.Text = "RAZ"
        '
        'TSM_Fenetre
        '
        Me.TSM_Fenetre.Name = "TSM_Fenetre"
        Me.TSM_Fenetre.Text = "Plein écran"
        '
        'TSM_Param
        '
        Me.TSM_Param.Name = "TSM_Param"
        Me.TSM_Param.Text = "Paramètres"
        '
        'LBLNom
        '
        Me.LBLNom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLNom.BackColor = System.Drawing.Color.Transparent
        Me.LBLNom.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "FontNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBLNom.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBLNom.Font = My.MySettings.Default.FontNom
        Me.LBLNom.ForeColor = My.MySettings.Default.ColorNom
        Me.LBLNom.Location = New System.Drawing.Point(0, 30)
        Me.LBLNom.Name = "LBLNom"
        Me.LBLNom.Size = New System.Drawing.Size(1260, 40)
        Me.LBLNom.Text = My.MySettings.Default.Nom
        Me.LBLNom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLNom2
        '
        Me.LBLNom2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLNom2.BackColor = System.Drawing.Color.Transparent
        Me.LBLNom2.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "FontNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBLNom2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBLNom2.Font = My.MySettings.Default.FontNom
        Me.LBLNom2.ForeColor = My.MySettings.Default.ColorNom
        Me.LBLNom2.Location = New System.Drawing.Point(0, 72)
        Me.LBLNom2.Name = "LBLNom2"
        Me.LBLNom2.Size = New System.Drawing.Size(1260, 40)
        Me.LBLNom2.Text = My.MySettings.Default.Nom2
        Me.LBLNom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBLNom3
        '
        Me.LBLNom3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBLNom3.BackColor = System.Drawing.Color.Transparent
        Me.LBLNom3.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "FontNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBLNom3.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "ColorNom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBLNom3.Font = My.MySettings.Default.FontNom
        Me.LBLNom3.ForeColor = My.MySettings.Default.ColorNom
        Me.LBLNom3.Location = New System.Drawing.Point(0, 114)
        Me.LBLNom3.Name = "LBLNom3"
        Me.LBLNom3.Size = New System.Drawing.Size(1260, 40)
        Me.LBLNom3.Text = My.MySettings.Default.Nom3
        Me.LBLNom3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label : the board, 9 rows of 10 numbers, Label(0) showing 1 and Label(89) showing 90
        '
        For i As Integer = 0 To 89
            Me.Label(i) = New System.Windows.Forms.Label
            Me.Label(i).BackColor = System.Drawing.Color.Transparent
            Me.Label(i).BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
            Me.Label(i).Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold)
            Me.Label(i).Location = New System.Drawing.Point(20 + (i Mod 10) * 72, 165 + (i \ 10) * 72)
            Me.Label(i).Name = "Label" & (i + 1)
            Me.Label(i).Size = New System.Drawing.Size(68, 68)
            Me.Label(i).Text = CStr(i + 1)
            Me.Label(i).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            AddHandler Me.Label(i).Click, AddressOf Me.Label_Click
            Me.Controls.Add(Me.Label(i))
        Next
        '
        'LBL_CARTON
        '
        Me.LBL_CARTON.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "carton1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_CARTON.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "carton2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_CARTON.BackColor = My.MySettings.Default.carton1
        Me.LBL_CARTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.LBL_CARTON.ForeColor = My.MySettings.Default.carton2
        Me.LBL_CARTON.Location = New System.Drawing.Point(770, 165)
        Me.LBL_CARTON.Name = "LBL_CARTON"
        Me.LBL_CARTON.Size = New System.Drawing.Size(470, 70)
        Me.LBL_CARTON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelAffich
        '
        Me.PanelAffich.BackColor = System.Drawing.Color.Transparent
        Me.PanelAffich.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PanelAffich.Controls.Add(Me.LBL_AFFICH)
        Me.PanelAffich.Location = New System.Drawing.Point(770, 245)
        Me.PanelAffich.Name = "PanelAffich"
        Me.PanelAffich.Size = New System.Drawing.Size(470, 420)
        '
        'LBL_AFFICH
        '
        Me.LBL_AFFICH.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "affich1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_AFFICH.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "affich2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_AFFICH.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "Fontaffich3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LBL_AFFICH.BackColor = My.MySettings.Default.affich2
        Me.LBL_AFFICH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBL_AFFICH.Font = My.MySettings.Default.Fontaffich3
        Me.LBL_AFFICH.ForeColor = My.MySettings.Default.affich1
        Me.LBL_AFFICH.Name = "LBL_AFFICH"
        Me.LBL_AFFICH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PNL_TIR
        '
        Me.PNL_TIR.BackColor = System.Drawing.Color.Transparent
        Me.PNL_TIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PNL_TIR.Controls.Add(Me.LBL_TIR)
        Me.PNL_TIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PNL_TIR.Location = New System.Drawing.Point(935, 680)
        Me.PNL_TIR.Name = "PNL_TIR"
        Me.PNL_TIR.Size = New System.Drawing.Size(140, 140)
        '
        'LBL_TIR
        '
        Me.LBL_TIR.BackColor = System.Drawing.Color.Transparent
        Me.LBL_TIR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBL_TIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.LBL_TIR.Name = "LBL_TIR"
        Me.LBL_TIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtGrille : the draw order of TirageAuto, one number a line
        '
        Me.txtGrille.Multiline = True
        Me.txtGrille.Name = "txtGrille"
        Me.txtGrille.Visible = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "tableau1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BackColor = My.MySettings.Default.tableau1
        Me.ClientSize = New System.Drawing.Size(1260, 900)
        Me.Controls.Add(Me.txtGrille)
        Me.Controls.Add(Me.PNL_TIR)
        Me.Controls.Add(Me.PanelAffich)
        Me.Controls.Add(Me.LBL_CARTON)
        Me.Controls.Add(Me.LBLNom3)
        Me.Controls.Add(Me.LBLNom2)
        Me.Controls.Add(Me.LBLNom)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loto associatif"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanelAffich.ResumeLayout(False)
        Me.PNL_TIR.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TSM_Unelign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_Deuxlign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_Cartonplein As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_RAZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_Fenetre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_Param As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LBLNom As System.Windows.Forms.Label
    Friend WithEvents LBLNom2 As System.Windows.Forms.Label
    Friend WithEvents LBLNom3 As System.Windows.Forms.Label
    Friend Label(89) As System.Windows.Forms.Label
    Friend WithEvents LBL_CARTON As System.Windows.Forms.Label
    Friend WithEvents PanelAffich As System.Windows.Forms.Panel
    Friend WithEvents LBL_AFFICH As System.Windows.Forms.Label
    Friend WithEvents PNL_TIR As System.Windows.Forms.Panel
    Friend WithEvents LBL_TIR As System.Windows.Forms.Label
    Friend WithEvents txtGrille As System.Windows.Forms.TextBox
End Class
