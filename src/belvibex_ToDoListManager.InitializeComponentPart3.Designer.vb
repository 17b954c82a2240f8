Partial Class belvibex_ToDoListManager
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.TabPage_Tasks.Name = "TabPage_Tasks"
        Me.TabPage_Tasks.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Tasks.Size = New System.Drawing.Size(1064, 399)
        Me.TabPage_Tasks.TabIndex = 3
        Me.TabPage_Tasks.Text = " Tâches "
        Me.TabPage_Tasks.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.SplitContainer_Main_Parameters)
        Me.TabPage10.Location = New System.Drawing.Point(34, 4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1016, 616)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = " Paramètres "
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'SplitContainer_Main_Parameters
        '
        Me.SplitContainer_Main_Parameters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Main_Parameters.IsSplitterFixed = True
        Me.SplitContainer_Main_Parameters.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer_Main_Parameters.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer_Main_Parameters.Name = "SplitContainer_Main_Parameters"
        Me.SplitContainer_Main_Parameters.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Main_Parameters.Panel1
        '
        Me.SplitContainer_Main_Parameters.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer_Main_Parameters.Panel2
        '
        Me.SplitContainer_Main_Parameters.Panel2.Controls.Add(Me.TabControl_Parameters)
        Me.SplitContainer_Main_Parameters.Size = New System.Drawing.Size(1010, 610)
        Me.SplitContainer_Main_Parameters.SplitterDistance = 25
        Me.SplitContainer_Main_Parameters.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Paramètres"
        '
        'TabControl_Parameters
        '
        Me.TabControl_Parameters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Parameters.Controls.Add(Me.TabPage1)
        Me.TabControl_Parameters.Controls.Add(Me.TabPage2)
        Me.TabControl_Parameters.Controls.Add(Me.TabPage5)
        Me.TabControl_Parameters.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl_Parameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_Parameters.ItemSize = New System.Drawing.Size(150, 30)
        Me.TabControl_Parameters.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Parameters.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_Parameters.Name = "TabControl_Parameters"
        Me.TabControl_Parameters.SelectedIndex = 0
        Me.TabControl_Parameters.Size = New System.Drawing.Size(1010, 581)
        Me.TabControl_Parameters.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl_Parameters.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer6)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1002, 543)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " Dossiers "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.ADGV_DossiersTemplates)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.ADGV_DossiersTemplates_Tasks)
        Me.SplitContainer6.Size = New System.Drawing.Size(996, 537)
        Me.SplitContainer6.SplitterDistance = 268
        Me.SplitContainer6.TabIndex = 0
        '
        'ADGV_DossiersTemplates
        '
        Me.ADGV_DossiersTemplates.AutoGenerateColumns = False
        Me.ADGV_DossiersTemplates.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_DossiersTemplates.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL105FLD002Column, Me.TBL105FLD005Column, Me.TBL105FLD007Column, Me.TBL105FLD008Column, Me.TBL105FLD011Column, Me.TBL105FLD001Column, Me.TBL105FLD003Column, Me.TBL105FLD004Column, Me.TBL105FLD006Column, Me.TBL105FLD009Column, Me.TBL105FLD010Column, Me.TBL105FLD012Column, Me.TBL105FLD013Column, Me.TBL105FLD014Column})
        Me.ADGV_DossiersTemplates.DataSource = Me.TBL105BindingSource
        Me.ADGV_DossiersTemplates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADGV_DossiersTemplates.FilterAndSortEnabled = True
        Me.ADGV_DossiersTemplates.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_DossiersTemplates.Location = New System.Drawing.Point(0, 0)
        Me.ADGV_DossiersTemplates.Name = "ADGV_DossiersTemplates"
        Me.ADGV_DossiersTemplates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_DossiersTemplates.Size = New System.Drawing.Size(996, 268)
        Me.ADGV_DossiersTemplates.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_DossiersTemplates.TabIndex = 0
        '
        'TBL105FLD002Column
        '
        Me.TBL105FLD002Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD002Column.DataPropertyName = "TBL105FLD002"
        Me.TBL105FLD002Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL105FLD002Column.HeaderText = "Groupe"
        Me.TBL105FLD002Column.MinimumWidth = 22
        Me.TBL105FLD002Column.Name = "TBL105FLD002Column"
        Me.TBL105FLD002Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL105FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD002Column.Width = 80
        '
        'TBL105FLD005Column
        '
        Me.TBL105FLD005Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD005Column.DataPropertyName = "TBL105FLD005"
        Me.TBL105FLD005Column.DataSource = Me.TBL103EXERCTYPEBindingSource
        Me.TBL105FLD005Column.DisplayMember = "TBL103FLD003"
        Me.TBL105FLD005Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL105FLD005Column.HeaderText = "Exercice"
        Me.TBL105FLD005Column.MinimumWidth = 22
        Me.TBL105FLD005Column.Name = "TBL105FLD005Column"
        Me.TBL105FLD005Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL105FLD005Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD005Column.ValueMember = "TBL103FLD002"
        Me.TBL105FLD005Column.Width = 90
        '
        'TBL103EXERCTYPEBindingSource
        '
        Me.TBL103EXERCTYPEBindingSource.DataMember = "TBL103_EXERCTYPE"
        Me.TBL103EXERCTYPEBindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'TBL105FLD007Column
        '
        Me.TBL105FLD007Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD007Column.DataPropertyName = "TBL105FLD007"
        Me.TBL105FLD007Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL105FLD007Column.HeaderText = "Intervenant"
        Me.TBL105FLD007Column.MinimumWidth = 22
        Me.TBL105FLD007Column.Name = "TBL105FLD007Column"
        Me.TBL105FLD007Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL105FLD007Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD007Column.Width = 98
        '
        'TBL105FLD008Column
        '
        Me.TBL105FLD008Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD008Column.DataPropertyName = "TBL105FLD008"
        Me.TBL105FLD008Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL105FLD008Column.HeaderText = "Superviseur"
        Me.TBL105FLD008Column.MinimumWidth = 22
        Me.TBL105FLD008Column.Name = "TBL105FLD008Column"
        Me.TBL105FLD008Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL105FLD008Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD008Column.Width = 105
        '
        'TBL105FLD011Column
        '
        Me.TBL105FLD011Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD011Column.DataPropertyName = "TBL105FLD011"
        Me.TBL105FLD011Column.HeaderText = "Clos"
        Me.TBL105FLD011Column.MinimumWidth = 22
        Me.TBL105FLD011Column.Name = "TBL105FLD011Column"
        Me.TBL105FLD011Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD011Column.Width = 60
        '
        'TBL105FLD001Column
        '
        Me.TBL105FLD001Column.DataPropertyName = "TBL105FLD001"
        Me.TBL105FLD001Column.HeaderText = "ID"
        Me.TBL105FLD001Column.MinimumWidth = 22
        Me.TBL105FLD001Column.Name = "TBL105FLD001Column"
        Me.TBL105FLD001Column.ReadOnly = True
        Me.TBL105FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD001Column.Visible = False
        '
        'TBL105FLD003Column
        '
        Me.TBL105FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD003Column.DataPropertyName = "TBL105FLD003"
        Me.TBL105FLD003Column.HeaderText = "Libellé"
        Me.TBL105FLD003Column.MinimumWidth = 22
        Me.TBL105FLD003Column.Name = "TBL105FLD003Column"
        Me.TBL105FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD003Column.Width = 73
        '
        'TBL105FLD004Column
        '
        Me.TBL105FLD004Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL105FLD004Column.DataPropertyName = "TBL105FLD004"
        Me.TBL105FLD004Column.FillWeight = 200.0!
        Me.TBL105FLD004Column.HeaderText = "Description"
        Me.TBL105FLD004Column.MinimumWidth = 22
        Me.TBL105FLD004Column.Name = "TBL105FLD004Column"
        Me.TBL105FLD004Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD004Column.Width = 200
        '
        'TBL105FLD006Column
        '
        Me.TBL105FLD006Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD006Column.DataPropertyName = "TBL105FLD006"
        Me.TBL105FLD006Column.HeaderText = "Délai"
        Me.TBL105FLD006Column.MinimumWidth = 22
        Me.TBL105FLD006Column.Name = "TBL105FLD006Column"
        Me.TBL105FLD006Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD006Column.Width = 64
        '
        'TBL105FLD009Column
        '
        Me.TBL105FLD009Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD009Column.DataPropertyName = "TBL105FLD009"
        Me.TBL105FLD009Column.HeaderText = "AjoutAuteur"
        Me.TBL105FLD009Column.MinimumWidth = 22
        Me.TBL105FLD009Column.Name = "TBL105FLD009Column"
        Me.TBL105FLD009Column.ReadOnly = True
        Me.TBL105FLD009Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD009Column.Width = 101
        '
        'TBL105FLD010Column
        '
        Me.TBL105FLD010Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD010Column.DataPropertyName = "TBL105FLD010"
        Me.TBL105FLD010Column.HeaderText = "AjoutDate"
        Me.TBL105FLD010Column.MinimumWidth = 22
        Me.TBL105FLD010Column.Name = "TBL105FLD010Column"
        Me.TBL105FLD010Column.ReadOnly = True
        Me.TBL105FLD010Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD010Column.Width = 92
        '
        'TBL105FLD012Column
        '
        Me.TBL105FLD012Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD012Column.DataPropertyName = "TBL105FLD012"
        Me.TBL105FLD012Column.HeaderText = "ClosAuteur"
        Me.TBL105FLD012Column.MinimumWidth = 22
        Me.TBL105FLD012Column.Name = "TBL105FLD012Column"
        Me.TBL105FLD012Column.ReadOnly = True
        Me.TBL105FLD012Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD012Column.Width = 98
        '
        'TBL105FLD013Column
        '
        Me.TBL105FLD013Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD013Column.DataPropertyName = "TBL105FLD013"
        Me.TBL105FLD013Column.HeaderText = "ClosDate"
        Me.TBL105FLD013Column.MinimumWidth = 22
        Me.TBL105FLD013Column.Name = "TBL105FLD013Column"
        Me.TBL105FLD013Column.ReadOnly = True
        Me.TBL105FLD013Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD013Column.Width = 89
        '
        'TBL105FLD014Column
        '
        Me.TBL105FLD014Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL105FLD014Column.DataPropertyName = "TBL105FLD014"
        Me.TBL105FLD014Column.DataSource = Me.TBL103PERFIXEBindingSource
        Me.TBL105FLD014Column.DisplayMember = "TBL103FLD003"
        Me.TBL105FLD014Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL105FLD014Column.HeaderText = "Période"
        Me.TBL105FLD014Column.MinimumWidth = 22
        Me.TBL105FLD014Column.Name = "TBL105FLD014Column"
        Me.TBL105FLD014Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL105FLD014Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL105FLD014Column.ValueMember = "TBL103FLD002"
        Me.TBL105FLD014Column.Width = 80
        '
        'TBL105BindingSource
        '
        Me.TBL105BindingSource.DataMember = "TBL105"
        Me.TBL105BindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'ADGV_DossiersTemplates_Tasks
        '
        Me.ADGV_DossiersTemplates_Tasks.AutoGenerateColumns = False
        Me.ADGV_DossiersTemplates_Tasks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_DossiersTemplates_Tasks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL106FLD001Column, Me.TBL106FLD002Column, Me.TBL106FLD003Column, Me.TBL106FLD004Column, Me.TBL106FLD005Column, Me.TBL106FLD006Column})
        Me.ADGV_DossiersTemplates_Tasks.DataSource = Me.FKTBL105TBL106BindingSource
        Me.ADGV_DossiersTemplates_Tasks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADGV_DossiersTemplates_Tasks.FilterAndSortEnabled = True
        Me.ADGV_DossiersTemplates_Tasks.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_DossiersTemplates_Tasks.Location = New System.Drawing.Point(0, 0)
        Me.ADGV_DossiersTemplates_Tasks.Name = "ADGV_DossiersTemplates_Tasks"
        Me.ADGV_DossiersTemplates_Tasks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_DossiersTemplates_Tasks.Size = New System.Drawing.Size(996, 265)
        Me.ADGV_DossiersTemplates_Tasks.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_DossiersTemplates_Tasks.TabIndex = 0
        '
        'TBL106FLD001Column
        '
        Me.TBL106FLD001Column.DataPropertyName = "TBL106FLD001"
        Me.TBL106FLD001Column.HeaderText = "Dossier"
        Me.TBL106FLD001Column.MinimumWidth = 22
        Me.TBL106FLD001Column.Name = "TBL106FLD001Column"
        Me.TBL106FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL106FLD001Column.Visible = False
        '
        'TBL106FLD002Column
        '
        Me.TBL106FLD002Column.DataPropertyName = "TBL106FLD002"
        Me.TBL106FLD002Column.HeaderText = "ID"
        Me.TBL106FLD002Column.MinimumWidth = 22
        Me.TBL106FLD002Column.Name = "TBL106FLD002Column"
        Me.TBL106FLD002Column.ReadOnly = True
        Me.TBL106FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL106FLD002Column.Visible = False
        '
        'TBL106FLD003Column
        '
        Me.TBL106FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL106FLD003Column.DataPropertyName = "TBL106FLD003"
        Me.TBL106FLD003Column.FillWeight = 200.0!
        Me.TBL106FLD003Column.HeaderText = "Libellé"
        Me.TBL106FLD003Column.MinimumWidth = 22
        Me.TBL106FLD003Column.Name = "TBL106FLD003Column"
        Me.TBL106FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL106FLD003Column.Width = 200
        '
        'TBL106FLD004Column
        '
        Me.TBL106FLD004Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL106FLD004Column.DataPropertyName = "TBL106FLD004"
        Me.TBL106FLD004Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL106FLD004Column.HeaderText = "DateDeb"
        Me.TBL106FLD004Column.MinimumWidth = 22
        Me.TBL106FLD004Column.Name = "TBL106FLD004Column"
        Me.TBL106FLD004Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL106FLD004Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL106FLD004Column.Width = 88
        '
        'TBL106FLD005Column
        '
        Me.TBL106FLD005Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL106FLD005Column.DataPropertyName = "TBL106FLD005"
        Me.TBL106FLD005Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL106FLD005Column.HeaderText = "DateFin"
        Me.TBL106FLD005Column.MinimumWidth = 22
        Me.TBL106FLD005Column.Name = "TBL106FLD005Column"
        Me.TBL106FLD005Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL106FLD005Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL106FLD005Column.Width = 80
        '
        'TBL106FLD006Column
        '
        Me.TBL106FLD006Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL106FLD006Column.DataPropertyName = "TBL106FLD006"
        Me.TBL106FLD006Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL106FLD006Column.HeaderText = "Echéance"
        Me.TBL106FLD006Column.MinimumWidth = 22
        Me.TBL106FLD006Column.Name = "TBL106FLD006Column"
        Me.TBL106FLD006Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL106FLD006Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL106FLD006Column.Width = 94
        '
        'FKTBL105TBL106BindingSource
        '
        ' DataSource first: Mono's BindingSource drops a relation DataMember given before its DataSource.
        Me.FKTBL105TBL106BindingSource.DataSource = Me.TBL105BindingSource
        Me.FKTBL105TBL106BindingSource.DataMember = "FK_TBL105_TBL106"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ADGV_Users)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1002, 543)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " Utilisateurs "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ADGV_Users
        '
        Me.ADGV_Users.AutoGenerateColumns = False
        Me.ADGV_Users.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Users.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL101FLD006Column, Me.TBL101FLD001Column, Me.TBL101FLD002Column, Me.TBL101FLD003Column, Me.TBL101FLD004Column, Me.TBL101FLD005Column, Me.TBL101FLD007Column})
        Me.ADGV_Users.DataSource = Me.TBL101BindingSource
        Me.ADGV_Users.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADGV_Users.FilterAndSortEnabled = True
        Me.ADGV_Users.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Users.Location = New System.Drawing.Point(3, 3)
        Me.ADGV_Users.Name = "ADGV_Users"
        Me.ADGV_Users.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Users.Size = New System.Drawing.Size(996, 537)
        Me.ADGV_Users.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Users.TabIndex = 0
        '
        'TBL101FLD006Column
        '
        Me.TBL101FLD006Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL101FLD006Column.DataPropertyName = "TBL101FLD006"
        Me.TBL101FLD006Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL101FLD006Column.HeaderText = "Profil"
        Me.TBL101FLD006Column.MinimumWidth = 22
        Me.TBL101FLD006Column.Name = "TBL101FLD006Column"
        Me.TBL101FLD006Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL101FLD006Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL101FLD006Column.Width = 80
        '
        'TBL101FLD001Column
        '
        Me.TBL101FLD001Column.DataPropertyName = "TBL101FLD001"
        Me.TBL101FLD001Column.HeaderText = "ID"
        Me.TBL101FLD001Column.MinimumWidth = 22
        Me.TBL101FLD001Column.Name = "TBL101FLD001Column"
        Me.TBL101FLD001Column.ReadOnly = True
        Me.TBL101FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL101FLD001Column.Visible = False
        '
        'TBL101FLD002Column
        '
        Me.TBL101FLD002Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL101FLD002Column.DataPropertyName = "TBL101FLD002"
        Me.TBL101FLD002Column.HeaderText = "Nom"
        Me.TBL101FLD002Column.MinimumWidth = 22
        Me.TBL101FLD002Column.Name = "TBL101FLD002Column"
        Me.TBL101FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL101FLD002Column.Width = 62
        '
        'TBL101FLD003Column
        '
        Me.TBL101FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL101FLD003Column.DataPropertyName = "TBL101FLD003"
        Me.TBL101FLD003Column.HeaderText = "TBL101FLD003"
        Me.TBL101FLD003Column.MinimumWidth = 22
        Me.TBL101FLD003Column.Name = "TBL101FLD003Column"
        Me.TBL101FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL101FLD003Column.Width = 125
        '
        'TBL101FLD004Column
        '
        Me.TBL101FLD004Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL101FLD004Column.DataPropertyName = "TBL101FLD004"
        Me.TBL101FLD004Column.HeaderText = "TBL101FLD004"
        Me.TBL101FLD004Column.MinimumWidth = 22
        Me.TBL101FLD004Column.Name = "TBL101FLD004Column"
        Me.TBL101FLD004Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL101FLD004Column.Width = 125
        '
        'TBL101FLD005Column
        '
        Me.TBL101FLD005Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL101FLD005Column.DataPropertyName = "TBL101FLD005"
        Me.TBL101FLD005Column.HeaderText = "TBL101FLD005"
        Me.TBL101FLD005Column.MinimumWidth = 22
        Me.TBL101FLD005Column.Name = "TBL101FLD005Column"
        Me.TBL101FLD005Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL101FLD005Column.Width = 125
        '
        'TBL101FLD007Column
        '
        Me.TBL101FLD007Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL101FLD007Column.DataPropertyName = "TBL101FLD007"
        Me.TBL101FLD007Column.HeaderText = "TBL101FLD007"
        Me.TBL101FLD007Column.MinimumWidth = 22
        Me.TBL101FLD007Column.Name = "TBL101FLD007Column"
        Me.TBL101FLD007Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL101FLD007Column.Width = 125
        '
        'TBL101BindingSource
        '
        Me.TBL101BindingSource.DataMember = "TBL101"
        Me.TBL101BindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SplitContainer7)
        Me.TabPage5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 34)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1002, 543)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = " Listes "
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.ADGV_Pardivers)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.ADGV_Pardivers_Liste)
        Me.SplitContainer7.Size = New System.Drawing.Size(996, 537)
        Me.SplitContainer7.SplitterDistance = 330
        Me.SplitContainer7.TabIndex = 0
        '
        'ADGV_Pardivers
        '
        Me.ADGV_Pardivers.AutoGenerateColumns = False
        Me.ADGV_Pardivers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Pardivers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL102FLD001Column, Me.TBL102FLD002Column, Me.TBL102FLD003Column})
        Me.ADGV_Pardivers.DataSource = Me.TBL102BindingSource
        Me.ADGV_Pardivers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADGV_Pardivers.FilterAndSortEnabled = True
        Me.ADGV_Pardivers.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Pardivers.Location = New System.Drawing.Point(0, 0)
        Me.ADGV_Pardivers.Name = "ADGV_Pardivers"
        Me.ADGV_Pardivers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Pardivers.Size = New System.Drawing.Size(330, 537)
        Me.ADGV_Pardivers.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Pardivers.TabIndex = 0
        '
        'TBL102FLD001Column
        '
        Me.TBL102FLD001Column.DataPropertyName = "TBL102FLD001"
        Me.TBL102FLD001Column.HeaderText = "ID"
        Me.TBL102FLD001Column.MinimumWidth = 22
        Me.TBL102FLD001Column.Name = "TBL102FLD001Column"
        Me.TBL102FLD001Column.ReadOnly = True
        Me.TBL102FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL102FLD001Column.Visible = False
        '
        'TBL102FLD002Column
        '
        Me.TBL102FLD002Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL102FLD002Column.DataPropertyName = "TBL102FLD002"
        Me.TBL102FLD002Column.HeaderText = "Code"
        Me.TBL102FLD002Column.MinimumWidth = 22
        Me.TBL102FLD002Column.Name = "TBL102FLD002Column"
        Me.TBL102FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL102FLD002Column.Width = 62
        '
        'TBL102FLD003Column
        '
        Me.TBL102FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL102FLD003Column.DataPropertyName = "TBL102FLD003"
        Me.TBL102FLD003Column.HeaderText = "Libellé"
        Me.TBL102FLD003Column.MinimumWidth = 22
        Me.TBL102FLD003Column.Name = "TBL102FLD003Column"
        Me.TBL102FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL102FLD003Column.Width = 73
        '
        'TBL102BindingSource
        '
        Me.TBL102BindingSource.DataMember = "TBL102"
        Me.TBL102BindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'ADGV_Pardivers_Liste
        '
        Me.ADGV_Pardivers_Liste.AutoGenerateColumns = False
        Me.ADGV_Pardivers_Liste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Pardivers_Liste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL103FLD001Column, Me.TBL103FLD002Column, Me.TBL103FLD003Column, Me.TBL103FLD004Column, Me.TBL103FLD005Column})
        Me.ADGV_Pardivers_Liste.DataSource = Me.FKTBL102TBL103BindingSource
        Me.ADGV_Pardivers_Liste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADGV_Pardivers_Liste.FilterAndSortEnabled = True
        Me.ADGV_Pardivers_Liste.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Pardivers_Liste.Location = New System.Drawing.Point(0, 0)
        Me.ADGV_Pardivers_Liste.Name = "ADGV_Pardivers_Liste"
        Me.ADGV_Pardivers_Liste.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Pardivers_Liste.Size = New System.Drawing.Size(662, 537)
        Me.ADGV_Pardivers_Liste.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Pardivers_Liste.TabIndex = 0
        '
        'TBL103FLD001Column
        '
        Me.TBL103FLD001Column.DataPropertyName = "TBL103FLD001"
        Me.TBL103FLD001Column.HeaderText = "Groupe"
        Me.TBL103FLD001Column.MinimumWidth = 22
        Me.TBL103FLD001Column.Name = "TBL103FLD001Column"
        Me.TBL103FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL103FLD001Column.Visible = False
        '
        'TBL103FLD002Column
        '
        Me.TBL103FLD002Column.DataPropertyName = "TBL103FLD002"
        Me.TBL103FLD002Column.HeaderText = "ID"
        Me.TBL103FLD002Column.MinimumWidth = 22
        Me.TBL103FLD002Column.Name = "TBL103FLD002Column"
        Me.TBL103FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL103FLD002Column.Visible = False
        '
        'TBL103FLD003Column
        '
        Me.TBL103FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL103FLD003Column.DataPropertyName = "TBL103FLD003"
        Me.TBL103FLD003Column.HeaderText = "Libellé"
        Me.TBL103FLD003Column.MinimumWidth = 22
        Me.TBL103FLD003Column.Name = "TBL103FLD003Column"
        Me.TBL103FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL103FLD003Column.Width = 73
        '
        'TBL103FLD004Column
        '
        Me.TBL103FLD004Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL103FLD004Column.DataPropertyName = "TBL103FLD004"
        Me.TBL103FLD004Column.HeaderText = "Code"
        Me.TBL103FLD004Column.MinimumWidth = 22
        Me.TBL103FLD004Column.Name = "TBL103FLD004Column"
        Me.TBL103FLD004Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL103FLD004Column.Width = 62
        '
        'TBL103FLD005Column
        '
        Me.TBL103FLD005Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL103FLD005Column.DataPropertyName = "TBL103FLD005"
        Me.TBL103FLD005Column.HeaderText = "TBL103FLD005"
        Me.TBL103FLD005Column.MinimumWidth = 22
        Me.TBL103FLD005Column.Name = "TBL103FLD005Column"
        Me.TBL103FLD005Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL103FLD005Column.Width = 125
        '
        'FKTBL102TBL103BindingSource
        '
        ' DataSource first: Mono's BindingSource drops a relation DataMember given before its DataSource.
        Me.FKTBL102TBL103BindingSource.DataSource = Me.TBL102BindingSource
        Me.FKTBL102TBL103BindingSource.DataMember = "FK_TBL102_TBL103"
        '
        'TBL103PERFIXEBindingSource
        '
        Me.TBL103PERFIXEBindingSource.DataMember = "TBL103_PERFIXE"
        Me.TBL103PERFIXEBindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'TBL103IDTYPEBindingSource
        '
        Me.TBL103IDTYPEBindingSource.DataMember = "TBL103_IDTYPE"
        Me.TBL103IDTYPEBindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'TBL103_PERFIXETableAdapter
        '
        Me.TBL103_PERFIXETableAdapter.ClearBeforeFill = True
        '
        'TBL103_IDTYPETableAdapter
        '
        Me.TBL103_IDTYPETableAdapter.ClearBeforeFill = True
        '
        'TBL101TableAdapter
        '
        Me.TBL101TableAdapter.ClearBeforeFill = True
        '
        'TBL102TableAdapter
        '
        Me.TBL102TableAdapter.ClearBeforeFill = True
        '
        'TBL103TableAdapter
        '
        Me.TBL103TableAdapter.ClearBeforeFill = True
        '
        'TBL105TableAdapter
        '
        Me.TBL105TableAdapter.ClearBeforeFill = True
        '
        'TBL106TableAdapter
        '
        Me.TBL106TableAdapter.ClearBeforeFill = True
        '
        'TBL110TableAdapter
        '
        Me.TBL110TableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1058, 393)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 22)
        Me.TextBox1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.AdvancedDataGridView3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.AdvancedDataGridView2)
        Me.SplitContainer2.Size = New System.Drawing.Size(1058, 364)
        Me.SplitContainer2.SplitterDistance = 180
        Me.SplitContainer2.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(3, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 22)
        Me.TextBox2.TabIndex = 0
        '
        'AdvancedDataGridView3
        '
        Me.AdvancedDataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdvancedDataGridView3.AutoGenerateColumns = False
        Me.AdvancedDataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdvancedDataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL113FLD001, Me.TBL113FLD002, Me.TBL113FLD003, Me.TBL113FLD004, Me.TBL113FLD005, Me.TBL113FLD006, Me.TBL113FLD007, Me.TBL113FLD008, Me.TBL113FLD009, Me.TBL113FLD010, Me.TBL113FLD011, Me.TBL113FLD012, Me.TBL113FLD013, Me.TBL113FLD014, Me.TBL113FLD015})
        Me.AdvancedDataGridView3.DataSource = Me.FKTBL110TBL113BindingSource
        Me.AdvancedDataGridView3.FilterAndSortEnabled = True
        Me.AdvancedDataGridView3.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.AdvancedDataGridView3.Location = New System.Drawing.Point(3, 31)
        Me.AdvancedDataGridView3.Name = "AdvancedDataGridView3"
        Me.AdvancedDataGridView3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdvancedDataGridView3.Size = New System.Drawing.Size(1052, 146)
        Me.AdvancedDataGridView3.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.AdvancedDataGridView3.TabIndex = 1
        '
        'TBL113FLD001
        '
        Me.TBL113FLD001.DataPropertyName = "TBL113FLD001"
        Me.TBL113FLD001.HeaderText = "TBL113FLD001"
        Me.TBL113FLD001.MinimumWidth = 22
        Me.TBL113FLD001.Name = "TBL113FLD001"
        Me.TBL113FLD001.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD002
        '
        Me.TBL113FLD002.DataPropertyName = "TBL113FLD002"
        Me.TBL113FLD002.HeaderText = "TBL113FLD002"
        Me.TBL113FLD002.MinimumWidth = 22
        Me.TBL113FLD002.Name = "TBL113FLD002"
        Me.TBL113FLD002.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD003
        '
        Me.TBL113FLD003.DataPropertyName = "TBL113FLD003"
        Me.TBL113FLD003.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD003.HeaderText = "TBL113FLD003"
        Me.TBL113FLD003.MinimumWidth = 22
        Me.TBL113FLD003.Name = "TBL113FLD003"
        Me.TBL113FLD003.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD003.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD004
        '
        Me.TBL113FLD004.DataPropertyName = "TBL113FLD004"
        Me.TBL113FLD004.HeaderText = "TBL113FLD004"
        Me.TBL113FLD004.MinimumWidth = 22
        Me.TBL113FLD004.Name = "TBL113FLD004"
        Me.TBL113FLD004.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD005
        '
        Me.TBL113FLD005.DataPropertyName = "TBL113FLD005"
        Me.TBL113FLD005.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD005.HeaderText = "TBL113FLD005"
        Me.TBL113FLD005.MinimumWidth = 22
        Me.TBL113FLD005.Name = "TBL113FLD005"
        Me.TBL113FLD005.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD005.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD006
        '
        Me.TBL113FLD006.DataPropertyName = "TBL113FLD006"
        Me.TBL113FLD006.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD006.HeaderText = "TBL113FLD006"
        Me.TBL113FLD006.MinimumWidth = 22
        Me.TBL113FLD006.Name = "TBL113FLD006"
        Me.TBL113FLD006.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD006.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD007
        '
        Me.TBL113FLD007.DataPropertyName = "TBL113FLD007"
        Me.TBL113FLD007.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD007.HeaderText = "TBL113FLD007"
        Me.TBL113FLD007.MinimumWidth = 22
        Me.TBL113FLD007.Name = "TBL113FLD007"
        Me.TBL113FLD007.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD007.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD008
        '
        Me.TBL113FLD008.DataPropertyName = "TBL113FLD008"
        Me.TBL113FLD008.HeaderText = "TBL113FLD008"
        Me.TBL113FLD008.MinimumWidth = 22
        Me.TBL113FLD008.Name = "TBL113FLD008"
        Me.TBL113FLD008.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD009
        '
        Me.TBL113FLD009.DataPropertyName = "TBL113FLD009"
        Me.TBL113FLD009.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD009.HeaderText = "TBL113FLD009"
        Me.TBL113FLD009.MinimumWidth = 22
        Me.TBL113FLD009.Name = "TBL113FLD009"
        Me.TBL113FLD009.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD009.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD010
        '
        Me.TBL113FLD010.DataPropertyName = "TBL113FLD010"
        Me.TBL113FLD010.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD010.HeaderText = "TBL113FLD010"
        Me.TBL113FLD010.MinimumWidth = 22
        Me.TBL113FLD010.Name = "TBL113FLD010"
        Me.TBL113FLD010.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD010.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD011
        '
        Me.TBL113FLD011.DataPropertyName = "TBL113FLD011"
        Me.TBL113FLD011.HeaderText = "TBL113FLD011"
        Me.TBL113FLD011.MinimumWidth = 22
        Me.TBL113FLD011.Name = "TBL113FLD011"
        Me.TBL113FLD011.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD012
        '
        Me.TBL113FLD012.DataPropertyName = "TBL113FLD012"
        Me.TBL113FLD012.HeaderText = "TBL113FLD012"
        Me.TBL113FLD012.MinimumWidth = 22
        Me.TBL113FLD012.Name = "TBL113FLD012"
        Me.TBL113FLD012.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD013
        '
        Me.TBL113FLD013.DataPropertyName = "TBL113FLD013"
        Me.TBL113FLD013.HeaderText = "TBL113FLD013"
        Me.TBL113FLD013.MinimumWidth = 22
        Me.TBL113FLD013.Name = "TBL113FLD013"
        Me.TBL113FLD013.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD014
        '
        Me.TBL113FLD014.DataPropertyName = "TBL113FLD014"
        Me.TBL113FLD014.HeaderText = "TBL113FLD014"
        Me.TBL113FLD014.MinimumWidth = 22
        Me.TBL113FLD014.Name = "TBL113FLD014"
        Me.TBL113FLD014.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL113FLD015
        '
        Me.TBL113FLD015.DataPropertyName = "TBL113FLD015"
        Me.TBL113FLD015.HeaderText = "TBL113FLD015"
        Me.TBL113FLD015.MinimumWidth = 22
        Me.TBL113FLD015.Name = "TBL113FLD015"
        Me.TBL113FLD015.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'AdvancedDataGridView2
        '
        Me.AdvancedDataGridView2.AutoGenerateColumns = False
        Me.AdvancedDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdvancedDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL120FLD001, Me.TBL120FLD002, Me.TBL120FLD003, Me.TBL120FLD004, Me.TBL120FLD005, Me.TBL120FLD006, Me.TBL120FLD007, Me.TBL120FLD008, Me.TBL120FLD009, Me.TBL120FLD010, Me.TBL120FLD011})
        Me.AdvancedDataGridView2.DataSource = Me.FKTBL110TBL120BindingSource
        Me.AdvancedDataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvancedDataGridView2.FilterAndSortEnabled = True
        Me.AdvancedDataGridView2.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.AdvancedDataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedDataGridView2.Name = "AdvancedDataGridView2"
        Me.AdvancedDataGridView2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdvancedDataGridView2.Size = New System.Drawing.Size(1058, 180)
        Me.AdvancedDataGridView2.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.AdvancedDataGridView2.TabIndex = 0
        '
        'TBL120FLD001
        '
        Me.TBL120FLD001.DataPropertyName = "TBL120FLD001"
        Me.TBL120FLD001.HeaderText = "TBL120FLD001"
        Me.TBL120FLD001.MinimumWidth = 22
        Me.TBL120FLD001.Name = "TBL120FLD001"
        Me.TBL120FLD001.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD002
        '
        Me.TBL120FLD002.DataPropertyName = "TBL120FLD002"
        Me.TBL120FLD002.HeaderText = "TBL120FLD002"
        Me.TBL120FLD002.MinimumWidth = 22
        Me.TBL120FLD002.Name = "TBL120FLD002"
        Me.TBL120FLD002.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD003
        '
        Me.TBL120FLD003.DataPropertyName = "TBL120FLD003"
        Me.TBL120FLD003.HeaderText = "TBL120FLD003"
        Me.TBL120FLD003.MinimumWidth = 22
        Me.TBL120FLD003.Name = "TBL120FLD003"
        Me.TBL120FLD003.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD004
        '
        Me.TBL120FLD004.DataPropertyName = "TBL120FLD004"
        Me.TBL120FLD004.HeaderText = "TBL120FLD004"
        Me.TBL120FLD004.MinimumWidth = 22
        Me.TBL120FLD004.Name = "TBL120FLD004"
        Me.TBL120FLD004.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD005
        '
        Me.TBL120FLD005.DataPropertyName = "TBL120FLD005"
        Me.TBL120FLD005.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL120FLD005.HeaderText = "TBL120FLD005"
        Me.TBL120FLD005.MinimumWidth = 22
        Me.TBL120FLD005.Name = "TBL120FLD005"
        Me.TBL120FLD005.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL120FLD005.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD006
        '
        Me.TBL120FLD006.DataPropertyName = "TBL120FLD006"
        Me.TBL120FLD006.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL120FLD006.HeaderText = "TBL120FLD006"
        Me.TBL120FLD006.MinimumWidth = 22
        Me.TBL120FLD006.Name = "TBL120FLD006"
        Me.TBL120FLD006.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL120FLD006.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD007
        '
        Me.TBL120FLD007.DataPropertyName = "TBL120FLD007"
        Me.TBL120FLD007.HeaderText = "TBL120FLD007"
        Me.TBL120FLD007.MinimumWidth = 22
        Me.TBL120FLD007.Name = "TBL120FLD007"
        Me.TBL120FLD007.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD008
        '
        Me.TBL120FLD008.DataPropertyName = "TBL120FLD008"
        Me.TBL120FLD008.HeaderText = "TBL120FLD008"
        Me.TBL120FLD008.MinimumWidth = 22
        Me.TBL120FLD008.Name = "TBL120FLD008"
        Me.TBL120FLD008.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD009
        '
        Me.TBL120FLD009.DataPropertyName = "TBL120FLD009"
        Me.TBL120FLD009.HeaderText = "TBL120FLD009"
        Me.TBL120FLD009.MinimumWidth = 22
        Me.TBL120FLD009.Name = "TBL120FLD009"
        Me.TBL120FLD009.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD010
        '
        Me.TBL120FLD010.DataPropertyName = "TBL120FLD010"
        Me.TBL120FLD010.HeaderText = "TBL120FLD010"
        Me.TBL120FLD010.MinimumWidth = 22
        Me.TBL120FLD010.Name = "TBL120FLD010"
        Me.TBL120FLD010.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD011
        '
        Me.TBL120FLD011.DataPropertyName = "TBL120FLD011"
        Me.TBL120FLD011.HeaderText = "TBL120FLD011"
        Me.TBL120FLD011.MinimumWidth = 22
        Me.TBL120FLD011.Name = "TBL120FLD011"
        Me.TBL120FLD011.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120TableAdapter
        '
        Me.TBL120TableAdapter.ClearBeforeFill = True
        '
        'TBL113TableAdapter
        '
        Me.TBL113TableAdapter.ClearBeforeFill = True
    End Sub

End Class
