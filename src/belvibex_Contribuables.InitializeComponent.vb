Partial Class belvibex_Contribuables
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components holds the items created with it, here the binding source and the navigator;
        ' the Finally makes sure the base Form disposal, which frees the controls, still runs if
        ' that throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Contribuables = New belviBex.Contribuales()
        Me.ContribuablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAccessXmlFile = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorImportExcel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorExportExcel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorClose = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New Zuby.ADGV.AdvancedDataGridView()
        Me.TypeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.IFNumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RaisonSocialeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrenomDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdresseDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VilleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommuneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ActiviteDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegimeTVADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PeriodiciteTVADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ICENumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCNumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCVilleDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNSSNumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TPNumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CINNumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDSNumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelephoneDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateCreationDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExerciceDebutDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExerciceFinDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoginDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasswordDataGridViewTextBoxColumn1 = New belviBex.DataGridViewPasswordTextBoxColumn()
        Me.RepertoireDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.Contribuables, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContribuablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Contribuables
        '
        Me.Contribuables.DataSetName = "Contribuales"
        Me.Contribuables.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ContribuablesBindingSource
        '
        Me.ContribuablesBindingSource.DataMember = "Contribuables"
        Me.ContribuablesBindingSource.DataSource = Me.Contribuables
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.ContribuablesBindingSource
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSave, Me.ToolStripSeparator1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.BindingNavigatorAccessXmlFile, Me.ToolStripSeparator3, Me.BindingNavigatorImportExcel, Me.ToolStripSeparator4, Me.BindingNavigatorExportExcel, Me.ToolStripSeparator5, Me.BindingNavigatorClose})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(1184, 25)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorSave
        '
        Me.BindingNavigatorSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorSave.Name = "BindingNavigatorSave"
        Me.BindingNavigatorSave.Size = New System.Drawing.Size(88, 22)
        Me.BindingNavigatorSave.Text = "Enregistrer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(72, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorAccessXmlFile
        '
        Me.BindingNavigatorAccessXmlFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAccessXmlFile.Name = "BindingNavigatorAccessXmlFile"
        Me.BindingNavigatorAccessXmlFile.Size = New System.Drawing.Size(88, 22)
        Me.BindingNavigatorAccessXmlFile.Text = "Fichier XML"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorImportExcel
        '
        Me.BindingNavigatorImportExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorImportExcel.Name = "BindingNavigatorImportExcel"
        Me.BindingNavigatorImportExcel.Size = New System.Drawing.Size(112, 22)
        Me.BindingNavigatorImportExcel.Text = "Importer Excel"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorExportExcel
        '
        Me.BindingNavigatorExportExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorExportExcel.Name = "BindingNavigatorExportExcel"
        Me.BindingNavigatorExportExcel.Size = New System.Drawing.Size(112, 22)
        Me.BindingNavigatorExportExcel.Text = "Exporter Excel"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorClose
        '
        Me.BindingNavigatorClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorClose.Name = "BindingNavigatorClose"
        Me.BindingNavigatorClose.Size = New System.Drawing.Size(48, 22)
        Me.BindingNavigatorClose.Text = "Fermer"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1184, 536)
        Me.Panel1.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TypeDataGridViewTextBoxColumn1, Me.IFNumDataGridViewTextBoxColumn1, Me.RaisonSocialeDataGridViewTextBoxColumn1, Me.NomDataGridViewTextBoxColumn1, Me.PrenomDataGridViewTextBoxColumn1, Me.AdresseDataGridViewTextBoxColumn1, Me.VilleDataGridViewTextBoxColumn1, Me.CommuneDataGridViewTextBoxColumn, Me.ActiviteDataGridViewTextBoxColumn1, Me.RegimeTVADataGridViewTextBoxColumn1, Me.PeriodiciteTVADataGridViewTextBoxColumn1, Me.ICENumDataGridViewTextBoxColumn1, Me.RCNumDataGridViewTextBoxColumn1, Me.RCVilleDataGridViewTextBoxColumn1, Me.CNSSNumDataGridViewTextBoxColumn1, Me.TPNumDataGridViewTextBoxColumn1, Me.CINNumDataGridViewTextBoxColumn1, Me.CDSNumDataGridViewTextBoxColumn1, Me.TelephoneDataGridViewTextBoxColumn1, Me.FaxDataGridViewTextBoxColumn1, Me.EmailDataGridViewTextBoxColumn1, Me.DateCreationDataGridViewTextBoxColumn1, Me.ExerciceDebutDataGridViewTextBoxColumn1, Me.ExerciceFinDataGridViewTextBoxColumn1, Me.LoginDataGridViewTextBoxColumn1, Me.PasswordDataGridViewTextBoxColumn1, Me.RepertoireDataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.ContribuablesBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.FilterAndSortEnabled = True
        Me.DataGridView1.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1184, 536)
        Me.DataGridView1.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.DataGridView1.TabIndex = 0
        '
        'TypeDataGridViewTextBoxColumn1
        '
        Me.TypeDataGridViewTextBoxColumn1.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn1.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn1.Items.AddRange(New Object() {"Personne Morale", "Personne Physique"})
        Me.TypeDataGridViewTextBoxColumn1.Name = "TypeDataGridViewTextBoxColumn1"
        '
        'IFNumDataGridViewTextBoxColumn1
        '
        Me.IFNumDataGridViewTextBoxColumn1.DataPropertyName = "IF_Num"
        Me.IFNumDataGridViewTextBoxColumn1.HeaderText = "IF_Num"
        Me.IFNumDataGridViewTextBoxColumn1.Name = "IFNumDataGridViewTextBoxColumn1"
        '
        'RaisonSocialeDataGridViewTextBoxColumn1
        '
        Me.RaisonSocialeDataGridViewTextBoxColumn1.DataPropertyName = "RaisonSociale"
        Me.RaisonSocialeDataGridViewTextBoxColumn1.HeaderText = "RaisonSociale"
        Me.RaisonSocialeDataGridViewTextBoxColumn1.Name = "RaisonSocialeDataGridViewTextBoxColumn1"
        '
        'NomDataGridViewTextBoxColumn1
        '
        Me.NomDataGridViewTextBoxColumn1.DataPropertyName = "Nom"
        Me.NomDataGridViewTextBoxColumn1.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn1.Name = "NomDataGridViewTextBoxColumn1"
        '
        'PrenomDataGridViewTextBoxColumn1
        '
        Me.PrenomDataGridViewTextBoxColumn1.DataPropertyName = "Prenom"
        Me.PrenomDataGridViewTextBoxColumn1.HeaderText = "Prenom"
        Me.PrenomDataGridViewTextBoxColumn1.Name = "PrenomDataGridViewTextBoxColumn1"
        '
        'AdresseDataGridViewTextBoxColumn1
        '
        Me.AdresseDataGridViewTextBoxColumn1.DataPropertyName = "Adresse"
        Me.AdresseDataGridViewTextBoxColumn1.HeaderText = "Adresse"
        Me.AdresseDataGridViewTextBoxColumn1.Name = "AdresseDataGridViewTextBoxColumn1"
        '
        'VilleDataGridViewTextBoxColumn1
        '
        Me.VilleDataGridViewTextBoxColumn1.DataPropertyName = "Ville"
        Me.VilleDataGridViewTextBoxColumn1.HeaderText = "Ville"
        Me.VilleDataGridViewTextBoxColumn1.Name = "VilleDataGridViewTextBoxColumn1"
        '
        'CommuneDataGridViewTextBoxColumn
        '
        Me.CommuneDataGridViewTextBoxColumn.DataPropertyName = "Commune"
        Me.CommuneDataGridViewTextBoxColumn.HeaderText = "Commune"
        Me.CommuneDataGridViewTextBoxColumn.Items.AddRange(New Object() {"Agadir", "Casablanca", "Fès", "Kénitra", "Marrakech", "Meknès", "Oujda", "Rabat", "Salé", "Tanger", "Tétouan"})
        Me.CommuneDataGridViewTextBoxColumn.Name = "CommuneDataGridViewTextBoxColumn"
        '
        'ActiviteDataGridViewTextBoxColumn1
        '
        Me.ActiviteDataGridViewTextBoxColumn1.DataPropertyName = "Activite"
        Me.ActiviteDataGridViewTextBoxColumn1.HeaderText = "Activite"
        Me.ActiviteDataGridViewTextBoxColumn1.Name = "ActiviteDataGridViewTextBoxColumn1"
        '
        'RegimeTVADataGridViewTextBoxColumn1
        '
        Me.RegimeTVADataGridViewTextBoxColumn1.DataPropertyName = "RegimeTVA"
        Me.RegimeTVADataGridViewTextBoxColumn1.HeaderText = "RégimeTVA"
        Me.RegimeTVADataGridViewTextBoxColumn1.Items.AddRange(New Object() {"Encaissement", "Débit"})
        Me.RegimeTVADataGridViewTextBoxColumn1.Name = "RegimeTVADataGridViewTextBoxColumn1"
        '
        'PeriodiciteTVADataGridViewTextBoxColumn1
        '
        Me.PeriodiciteTVADataGridViewTextBoxColumn1.DataPropertyName = "PeriodiciteTVA"
        Me.PeriodiciteTVADataGridViewTextBoxColumn1.HeaderText = "PériodicitéTVA"
        Me.PeriodiciteTVADataGridViewTextBoxColumn1.Items.AddRange(New Object() {"Mois", "Trimestre"})
        Me.PeriodiciteTVADataGridViewTextBoxColumn1.Name = "PeriodiciteTVADataGridViewTextBoxColumn1"
        '
        'ICENumDataGridViewTextBoxColumn1
        '
        Me.ICENumDataGridViewTextBoxColumn1.DataPropertyName = "ICE_Num"
        Me.ICENumDataGridViewTextBoxColumn1.HeaderText = "ICE_Num"
        Me.ICENumDataGridViewTextBoxColumn1.Name = "ICENumDataGridViewTextBoxColumn1"
        '
        'RCNumDataGridViewTextBoxColumn1
        '
        Me.RCNumDataGridViewTextBoxColumn1.DataPropertyName = "RC_Num"
        Me.RCNumDataGridViewTextBoxColumn1.HeaderText = "RC_Num"
        Me.RCNumDataGridViewTextBoxColumn1.Name = "RCNumDataGridViewTextBoxColumn1"
        '
        'RCVilleDataGridViewTextBoxColumn1
        '
        Me.RCVilleDataGridViewTextBoxColumn1.DataPropertyName = "RC_Ville"
        Me.RCVilleDataGridViewTextBoxColumn1.HeaderText = "RC_Ville"
        Me.RCVilleDataGridViewTextBoxColumn1.Name = "RCVilleDataGridViewTextBoxColumn1"
        '
        'CNSSNumDataGridViewTextBoxColumn1
        '
        Me.CNSSNumDataGridViewTextBoxColumn1.DataPropertyName = "CNSS_Num"
        Me.CNSSNumDataGridViewTextBoxColumn1.HeaderText = "CNSS_Num"
        Me.CNSSNumDataGridViewTextBoxColumn1.Name = "CNSSNumDataGridViewTextBoxColumn1"
        '
        'TPNumDataGridViewTextBoxColumn1
        '
        Me.TPNumDataGridViewTextBoxColumn1.DataPropertyName = "TP_Num"
        Me.TPNumDataGridViewTextBoxColumn1.HeaderText = "TP_Num"
        Me.TPNumDataGridViewTextBoxColumn1.Name = "TPNumDataGridViewTextBoxColumn1"
        '
        'CINNumDataGridViewTextBoxColumn1
        '
        Me.CINNumDataGridViewTextBoxColumn1.DataPropertyName = "CIN_Num"
        Me.CINNumDataGridViewTextBoxColumn1.HeaderText = "CIN_Num"
        Me.CINNumDataGridViewTextBoxColumn1.Name = "CINNumDataGridViewTextBoxColumn1"
        '
        'CDSNumDataGridViewTextBoxColumn1
        '
        Me.CDSNumDataGridViewTextBoxColumn1.DataPropertyName = "CDS_Num"
        Me.CDSNumDataGridViewTextBoxColumn1.HeaderText = "CDS_Num"
        Me.CDSNumDataGridViewTextBoxColumn1.Name = "CDSNumDataGridViewTextBoxColumn1"
        '
        'TelephoneDataGridViewTextBoxColumn1
        '
        Me.TelephoneDataGridViewTextBoxColumn1.DataPropertyName = "Telephone"
        Me.TelephoneDataGridViewTextBoxColumn1.HeaderText = "Telephone"
        Me.TelephoneDataGridViewTextBoxColumn1.Name = "TelephoneDataGridViewTextBoxColumn1"
        '
        'FaxDataGridViewTextBoxColumn1
        '
        Me.FaxDataGridViewTextBoxColumn1.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn1.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn1.Name = "FaxDataGridViewTextBoxColumn1"
        '
        'EmailDataGridViewTextBoxColumn1
        '
        Me.EmailDataGridViewTextBoxColumn1.DataPropertyName = "Email"
        Me.EmailDataGridViewTextBoxColumn1.HeaderText = "Email"
        Me.EmailDataGridViewTextBoxColumn1.Name = "EmailDataGridViewTextBoxColumn1"
        '
        'DateCreationDataGridViewTextBoxColumn1
        '
        Me.DateCreationDataGridViewTextBoxColumn1.DataPropertyName = "DateCreation"
        Me.DateCreationDataGridViewTextBoxColumn1.HeaderText = "DateCreation"
        Me.DateCreationDataGridViewTextBoxColumn1.Name = "DateCreationDataGridViewTextBoxColumn1"
        '
        'ExerciceDebutDataGridViewTextBoxColumn1
        '
        Me.ExerciceDebutDataGridViewTextBoxColumn1.DataPropertyName = "ExerciceDebut"
        Me.ExerciceDebutDataGridViewTextBoxColumn1.HeaderText = "ExerciceDébut"
        Me.ExerciceDebutDataGridViewTextBoxColumn1.Name = "ExerciceDebutDataGridViewTextBoxColumn1"
        '
        'ExerciceFinDataGridViewTextBoxColumn1
        '
        Me.ExerciceFinDataGridViewTextBoxColumn1.DataPropertyName = "ExerciceFin"
        Me.ExerciceFinDataGridViewTextBoxColumn1.HeaderText = "ExerciceFin"
        Me.ExerciceFinDataGridViewTextBoxColumn1.Name = "ExerciceFinDataGridViewTextBoxColumn1"
        '
        'LoginDataGridViewTextBoxColumn1
        '
        Me.LoginDataGridViewTextBoxColumn1.DataPropertyName = "Login"
        Me.LoginDataGridViewTextBoxColumn1.HeaderText = "Login"
        Me.LoginDataGridViewTextBoxColumn1.Name = "LoginDataGridViewTextBoxColumn1"
        '
        'PasswordDataGridViewTextBoxColumn1
        '
        Me.PasswordDataGridViewTextBoxColumn1.DataPropertyName = "Password"
        Me.PasswordDataGridViewTextBoxColumn1.HeaderText = "Password"
        Me.PasswordDataGridViewTextBoxColumn1.Name = "PasswordDataGridViewTextBoxColumn1"
        '
        'RepertoireDataGridViewTextBoxColumn1
        '
        Me.RepertoireDataGridViewTextBoxColumn1.DataPropertyName = "Repertoire"
        Me.RepertoireDataGridViewTextBoxColumn1.HeaderText = "Repertoire"
        Me.RepertoireDataGridViewTextBoxColumn1.Name = "RepertoireDataGridViewTextBoxColumn1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'belvibex_Contribuables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 561)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Name = "belvibex_Contribuables"
        Me.Text = "belviBex - Contribuables"
        CType(Me.Contribuables, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContribuablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
