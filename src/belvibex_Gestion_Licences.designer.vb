Partial Class belvibex_Gestion_Licences
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence = New System.Windows.Forms.TextBox()
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence = New System.Windows.Forms.Button()
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence = New System.Windows.Forms.Button()
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence = New System.Windows.Forms.Button()
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBox0 = New System.Windows.Forms.TextBox()
        Me.Button_Fermer = New System.Windows.Forms.Button()
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence = New System.Windows.Forms.TextBox()
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence = New System.Windows.Forms.TextBox()
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence = New System.Windows.Forms.TextBox()
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence = New System.Windows.Forms.TextBox()
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence = New System.Windows.Forms.TextBox()
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence = New System.Windows.Forms.TextBox()
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence = New System.Windows.Forms.TextBox()
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox_BELVIBEX_SIMPLIS_LFMN_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Location = New System.Drawing.Point(302, 8)
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Name = "TextBox_BELVIBEX_SIMPLIS_LFMN_Licence"
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(284, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Liasse Fiscal Modèle Normal et Simplifié"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(284, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Déclaration des Rémunérations Versées à des Tiers"
        '
        'TextBox_BELVIBEX_SIMPLIS_DRVT_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Location = New System.Drawing.Point(302, 41)
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Name = "TextBox_BELVIBEX_SIMPLIS_DRVT_Licence"
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(12, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(284, 29)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "IR - Déclaration des Traitements et Salaires" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox_BELVIBEX_SIMPLIR_DTS_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Location = New System.Drawing.Point(302, 206)
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Name = "TextBox_BELVIBEX_SIMPLIR_DTS_Licence"
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(12, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(284, 29)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Déclaration des Rémunérations Versées à des Personnes Non Résidentes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Location = New System.Drawing.Point(302, 74)
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Name = "TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence"
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.TabIndex = 5
        '
        'ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Location = New System.Drawing.Point(583, 8)
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.TabIndex = 2
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.UseVisualStyleBackColor = True
        '
        'ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Location = New System.Drawing.Point(583, 41)
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.TabIndex = 4
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.UseVisualStyleBackColor = True
        '
        'ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Location = New System.Drawing.Point(583, 74)
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.TabIndex = 6
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.UseVisualStyleBackColor = True
        '
        'ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Location = New System.Drawing.Point(583, 206)
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.TabIndex = 14
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(14, 425)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(562, 13)
        Me.ProgressBar1.TabIndex = 22
        Me.ProgressBar1.Visible = False
        '
        'TextBox0
        '
        Me.TextBox0.Location = New System.Drawing.Point(0, 0)
        Me.TextBox0.Multiline = True
        Me.TextBox0.Name = "TextBox0"
        Me.TextBox0.ReadOnly = True
        Me.TextBox0.Size = New System.Drawing.Size(1, 1)
        Me.TextBox0.TabIndex = 0
        '
        'Button_Fermer
        '
        Me.Button_Fermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Fermer.Location = New System.Drawing.Point(583, 411)
        Me.Button_Fermer.Name = "Button_Fermer"
        Me.Button_Fermer.Size = New System.Drawing.Size(74, 29)
        Me.Button_Fermer.TabIndex = 25
        Me.Button_Fermer.Text = "Fermer"
        Me.Button_Fermer.UseVisualStyleBackColor = True
        '
        'ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Location = New System.Drawing.Point(583, 338)
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Name = "ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.TabIndex = 22
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(12, 338)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(284, 29)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "TVA - Relevé des Déductions"
        '
        'TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Location = New System.Drawing.Point(302, 338)
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Name = "TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence"
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.TabIndex = 21
        '
        'ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Location = New System.Drawing.Point(583, 107)
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.TabIndex = 8
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(12, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(284, 29)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Déclaration des Produits des Actions, Parts Sociales et Assimilés" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Location = New System.Drawing.Point(302, 107)
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Name = "TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence"
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.TabIndex = 7
        '
        'ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Location = New System.Drawing.Point(583, 140)
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.TabIndex = 10
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(12, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(284, 29)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Déclaration des Produits de Placement à Revenu Fixe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Location = New System.Drawing.Point(302, 140)
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Name = "TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence"
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.TabIndex = 9
        '
        'ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Location = New System.Drawing.Point(583, 272)
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.TabIndex = 18
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(12, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(284, 29)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "IR - Retenues à la source au titre des Revenus Fonciers"
        '
        'TextBox_BELVIBEX_SIMPLIR_RASRF_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Location = New System.Drawing.Point(302, 272)
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Name = "TextBox_BELVIBEX_SIMPLIR_RASRF_Licence"
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.TabIndex = 17
        '
        'ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Location = New System.Drawing.Point(583, 239)
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.TabIndex = 16
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(12, 239)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(284, 29)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "IR - Déclaration des Pensions"
        '
        'TextBox_BELVIBEX_SIMPLIR_DPNS_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Location = New System.Drawing.Point(302, 239)
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Name = "TextBox_BELVIBEX_SIMPLIR_DPNS_Licence"
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.TabIndex = 15
        '
        'ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Location = New System.Drawing.Point(583, 305)
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.TabIndex = 20
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(12, 305)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(284, 29)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "IR - Déclaration Annuelle des Revenus Fonciers Versés à des Personnes Physiques"
        '
        'TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Location = New System.Drawing.Point(302, 305)
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Name = "TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence"
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.TabIndex = 19
        '
        'ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Location = New System.Drawing.Point(583, 173)
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Name = "ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence"
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.TabIndex = 12
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(12, 173)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(284, 29)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Etat des Ventes par Client" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence
        '
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Location = New System.Drawing.Point(302, 173)
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Name = "TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence"
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.TabIndex = 11
        '
        'ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence
        '
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Enabled = False
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Location = New System.Drawing.Point(583, 371)
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Name = "ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence"
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Size = New System.Drawing.Size(74, 29)
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.TabIndex = 38
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Text = "..."
        Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(12, 371)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(284, 29)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "SIMPL Connect"
        '
        'TextBox_BELVIBEX_SIMPL_CONNECT_Licence
        '
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Location = New System.Drawing.Point(302, 371)
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Multiline = True
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Name = "TextBox_BELVIBEX_SIMPL_CONNECT_Licence"
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ReadOnly = True
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Size = New System.Drawing.Size(276, 30)
        Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.TabIndex = 37
        '
        'belvibex_Gestion_Licences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 452)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence)
        Me.Controls.Add(Me.Button_Fermer)
        Me.Controls.Add(Me.TextBox0)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence)
        Me.Controls.Add(Me.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "belvibex_Gestion_Licences"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " belviBex - Gestion des Licences"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
