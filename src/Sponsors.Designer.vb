<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sponsors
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sponsors))
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.FD_Sponsors = New System.Windows.Forms.FontDialog()
        Me.SuspendLayout()
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor4
        Me.TextBox4.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox4.Location = New System.Drawing.Point(43, 162)
        Me.TextBox4.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox4.MaxLength = 100
        Me.TextBox4.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor4
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor5
        Me.TextBox5.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox5.Location = New System.Drawing.Point(42, 212)
        Me.TextBox5.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox5.MaxLength = 100
        Me.TextBox5.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor5
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor6
        Me.TextBox6.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox6.Location = New System.Drawing.Point(42, 262)
        Me.TextBox6.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox6.MaxLength = 100
        Me.TextBox6.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox6.TabIndex = 5
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor6
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor7
        Me.TextBox7.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox7.Location = New System.Drawing.Point(42, 312)
        Me.TextBox7.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox7.MaxLength = 100
        Me.TextBox7.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox7.TabIndex = 6
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor7
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor8
        Me.TextBox8.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox8.Location = New System.Drawing.Point(42, 362)
        Me.TextBox8.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox8.MaxLength = 100
        Me.TextBox8.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox8.TabIndex = 7
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor8
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor9
        Me.TextBox9.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox9.Location = New System.Drawing.Point(42, 412)
        Me.TextBox9.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox9.MaxLength = 100
        Me.TextBox9.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox9.TabIndex = 8
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor9
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox10.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor10
        Me.TextBox10.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox10.Location = New System.Drawing.Point(42, 462)
        Me.TextBox10.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox10.MaxLength = 100
        Me.TextBox10.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox10.TabIndex = 9
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor10
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox11.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor11
        Me.TextBox11.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox11.Location = New System.Drawing.Point(42, 512)
        Me.TextBox11.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox11.MaxLength = 100
        Me.TextBox11.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox11.TabIndex = 10
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor11
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor12
        Me.TextBox12.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox12.Location = New System.Drawing.Point(42, 562)
        Me.TextBox12.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox12.MaxLength = 100
        Me.TextBox12.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox12.TabIndex = 11
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor12
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor13
        Me.TextBox13.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox13.Location = New System.Drawing.Point(42, 612)
        Me.TextBox13.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox13.MaxLength = 100
        Me.TextBox13.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox13.TabIndex = 12
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor13
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox14.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor14
        Me.TextBox14.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox14.Location = New System.Drawing.Point(42, 662)
        Me.TextBox14.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox14.MaxLength = 100
        Me.TextBox14.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox14.TabIndex = 13
        Me.TextBox14.TabStop = False
        Me.TextBox14.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor14
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox15.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor15
        Me.TextBox15.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox15.Location = New System.Drawing.Point(42, 712)
        Me.TextBox15.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox15.MaxLength = 100
        Me.TextBox15.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox15.TabIndex = 14
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor15
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor3
        Me.TextBox3.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox3.Location = New System.Drawing.Point(42, 112)
        Me.TextBox3.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox3.MaxLength = 100
        Me.TextBox3.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor3
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor2
        Me.TextBox2.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox2.Location = New System.Drawing.Point(43, 62)
        Me.TextBox2.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox2.MaxLength = 100
        Me.TextBox2.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor2
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorfondtext
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", Global.Loto_associatif.My.MySettings.Default, "Colortextsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorfondtext", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Loto_associatif.My.MySettings.Default, "Sponsor1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.Loto_associatif.My.MySettings.Default, "FontSponsor1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Font = Global.Loto_associatif.My.MySettings.Default.FontSponsor1
        Me.TextBox1.ForeColor = Global.Loto_associatif.My.MySettings.Default.Colortextsponsors
        Me.TextBox1.Location = New System.Drawing.Point(43, 12)
        Me.TextBox1.MaximumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox1.MaxLength = 100
        Me.TextBox1.MinimumSize = New System.Drawing.Size(1100, 38)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(1100, 38)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = Global.Loto_associatif.My.MySettings.Default.Sponsor1
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.WordWrap = False
        '
        'FD_Sponsors
        '
        Me.FD_Sponsors.AllowScriptChange = False
        Me.FD_Sponsors.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FD_Sponsors.MaxSize = 22
        Me.FD_Sponsors.MinSize = 14
        Me.FD_Sponsors.ShowEffects = False
        '
        'Sponsors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = Global.Loto_associatif.My.MySettings.Default.Colorsponsors
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Global.Loto_associatif.My.MySettings.Default, "Colorsponsors", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Sponsors"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "                 Sponsors "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents FD_Sponsors As System.Windows.Forms.FontDialog
End Class
