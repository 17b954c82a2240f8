Partial Class belvibex_ToDoListManager
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ADGV_Periodes_C1C.DefaultCellStyle = DataGridViewCellStyle5
        Me.ADGV_Periodes_C1C.FilterAndSortEnabled = True
        Me.ADGV_Periodes_C1C.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Periodes_C1C.Location = New System.Drawing.Point(3, 26)
        Me.ADGV_Periodes_C1C.Name = "ADGV_Periodes_C1C"
        Me.ADGV_Periodes_C1C.ReadOnly = True
        Me.ADGV_Periodes_C1C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Periodes_C1C.Size = New System.Drawing.Size(989, 146)
        Me.ADGV_Periodes_C1C.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Periodes_C1C.TabIndex = 4
        '
        'TBL116FLD001C1CColumn
        '
        Me.TBL116FLD001C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL116FLD001C1CColumn.DataPropertyName = "TBL116FLD001"
        Me.TBL116FLD001C1CColumn.FillWeight = 200.0!
        Me.TBL116FLD001C1CColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL116FLD001C1CColumn.HeaderText = "Client"
        Me.TBL116FLD001C1CColumn.MinimumWidth = 22
        Me.TBL116FLD001C1CColumn.Name = "TBL116FLD001C1CColumn"
        Me.TBL116FLD001C1CColumn.ReadOnly = True
        Me.TBL116FLD001C1CColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD001C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD001C1CColumn.Width = 200
        '
        'TBL116FLD002C1CColumn
        '
        Me.TBL116FLD002C1CColumn.DataPropertyName = "TBL116FLD002"
        Me.TBL116FLD002C1CColumn.HeaderText = "Période"
        Me.TBL116FLD002C1CColumn.MinimumWidth = 22
        Me.TBL116FLD002C1CColumn.Name = "TBL116FLD002C1CColumn"
        Me.TBL116FLD002C1CColumn.ReadOnly = True
        Me.TBL116FLD002C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD002C1CColumn.Visible = False
        '
        'TBL116FLD003C1CColumn
        '
        Me.TBL116FLD003C1CColumn.DataPropertyName = "TBL116FLD003"
        Me.TBL116FLD003C1CColumn.HeaderText = "ID"
        Me.TBL116FLD003C1CColumn.MinimumWidth = 22
        Me.TBL116FLD003C1CColumn.Name = "TBL116FLD003C1CColumn"
        Me.TBL116FLD003C1CColumn.ReadOnly = True
        Me.TBL116FLD003C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD003C1CColumn.Visible = False
        '
        'TBL116FLD004C1CColumn
        '
        Me.TBL116FLD004C1CColumn.DataPropertyName = "TBL116FLD004"
        Me.TBL116FLD004C1CColumn.HeaderText = "TemplateTask"
        Me.TBL116FLD004C1CColumn.MinimumWidth = 22
        Me.TBL116FLD004C1CColumn.Name = "TBL116FLD004C1CColumn"
        Me.TBL116FLD004C1CColumn.ReadOnly = True
        Me.TBL116FLD004C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD004C1CColumn.Visible = False
        '
        'TBL116FLD005C1CColumn
        '
        Me.TBL116FLD005C1CColumn.DataPropertyName = "TBL116FLD005"
        Me.TBL116FLD005C1CColumn.HeaderText = "SpecificTask"
        Me.TBL116FLD005C1CColumn.MinimumWidth = 22
        Me.TBL116FLD005C1CColumn.Name = "TBL116FLD005C1CColumn"
        Me.TBL116FLD005C1CColumn.ReadOnly = True
        Me.TBL116FLD005C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD005C1CColumn.Visible = False
        '
        'TBL116FLD025C1CColumn
        '
        Me.TBL116FLD025C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD025C1CColumn.DataPropertyName = "TBL116FLD025"
        Me.TBL116FLD025C1CColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL116FLD025C1CColumn.HeaderText = "Catégorie"
        Me.TBL116FLD025C1CColumn.MinimumWidth = 22
        Me.TBL116FLD025C1CColumn.Name = "TBL116FLD025C1CColumn"
        Me.TBL116FLD025C1CColumn.ReadOnly = True
        Me.TBL116FLD025C1CColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD025C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD025C1CColumn.Width = 92
        '
        'TBL116FLD006C1CColumn
        '
        Me.TBL116FLD006C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD006C1CColumn.DataPropertyName = "TBL116FLD006"
        Me.TBL116FLD006C1CColumn.HeaderText = "Libellé"
        Me.TBL116FLD006C1CColumn.MinimumWidth = 22
        Me.TBL116FLD006C1CColumn.Name = "TBL116FLD006C1CColumn"
        Me.TBL116FLD006C1CColumn.ReadOnly = True
        Me.TBL116FLD006C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD006C1CColumn.Width = 73
        '
        'TBL116FLD007C1CColumn
        '
        Me.TBL116FLD007C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL116FLD007C1CColumn.DataPropertyName = "TBL116FLD007"
        Me.TBL116FLD007C1CColumn.HeaderText = "Description"
        Me.TBL116FLD007C1CColumn.MinimumWidth = 22
        Me.TBL116FLD007C1CColumn.Name = "TBL116FLD007C1CColumn"
        Me.TBL116FLD007C1CColumn.ReadOnly = True
        Me.TBL116FLD007C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL116FLD008C1CColumn
        '
        Me.TBL116FLD008C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD008C1CColumn.DataPropertyName = "TBL116FLD008"
        Me.TBL116FLD008C1CColumn.HeaderText = "DateDeb"
        Me.TBL116FLD008C1CColumn.MinimumWidth = 22
        Me.TBL116FLD008C1CColumn.Name = "TBL116FLD008C1CColumn"
        Me.TBL116FLD008C1CColumn.ReadOnly = True
        Me.TBL116FLD008C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD008C1CColumn.Width = 88
        '
        'TBL116FLD009C1CColumn
        '
        Me.TBL116FLD009C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD009C1CColumn.DataPropertyName = "TBL116FLD009"
        Me.TBL116FLD009C1CColumn.HeaderText = "DateFin"
        Me.TBL116FLD009C1CColumn.MinimumWidth = 22
        Me.TBL116FLD009C1CColumn.Name = "TBL116FLD009C1CColumn"
        Me.TBL116FLD009C1CColumn.ReadOnly = True
        Me.TBL116FLD009C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD009C1CColumn.Width = 80
        '
        'TBL116FLD010C1CColumn
        '
        Me.TBL116FLD010C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD010C1CColumn.DataPropertyName = "TBL116FLD010"
        Me.TBL116FLD010C1CColumn.HeaderText = "Echéance"
        Me.TBL116FLD010C1CColumn.MinimumWidth = 22
        Me.TBL116FLD010C1CColumn.Name = "TBL116FLD010C1CColumn"
        Me.TBL116FLD010C1CColumn.ReadOnly = True
        Me.TBL116FLD010C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD010C1CColumn.Width = 94
        '
        'TBL116FLD011C1CColumn
        '
        Me.TBL116FLD011C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD011C1CColumn.DataPropertyName = "TBL116FLD011"
        Me.TBL116FLD011C1CColumn.HeaderText = "Rappel"
        Me.TBL116FLD011C1CColumn.MinimumWidth = 22
        Me.TBL116FLD011C1CColumn.Name = "TBL116FLD011C1CColumn"
        Me.TBL116FLD011C1CColumn.ReadOnly = True
        Me.TBL116FLD011C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD011C1CColumn.Width = 78
        '
        'TBL116FLD012C1CColumn
        '
        Me.TBL116FLD012C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD012C1CColumn.DataPropertyName = "TBL116FLD012"
        Me.TBL116FLD012C1CColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL116FLD012C1CColumn.HeaderText = "Intervenant"
        Me.TBL116FLD012C1CColumn.MinimumWidth = 22
        Me.TBL116FLD012C1CColumn.Name = "TBL116FLD012C1CColumn"
        Me.TBL116FLD012C1CColumn.ReadOnly = True
        Me.TBL116FLD012C1CColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD012C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD012C1CColumn.Width = 98
        '
        'TBL116FLD013C1CColumn
        '
        Me.TBL116FLD013C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD013C1CColumn.DataPropertyName = "TBL116FLD013"
        Me.TBL116FLD013C1CColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL116FLD013C1CColumn.HeaderText = "Superviseur"
        Me.TBL116FLD013C1CColumn.MinimumWidth = 22
        Me.TBL116FLD013C1CColumn.Name = "TBL116FLD013C1CColumn"
        Me.TBL116FLD013C1CColumn.ReadOnly = True
        Me.TBL116FLD013C1CColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD013C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD013C1CColumn.Width = 105
        '
        'TBL116FLD014C1CColumn
        '
        Me.TBL116FLD014C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD014C1CColumn.DataPropertyName = "TBL116FLD014"
        Me.TBL116FLD014C1CColumn.HeaderText = "AjoutDate"
        Me.TBL116FLD014C1CColumn.MinimumWidth = 22
        Me.TBL116FLD014C1CColumn.Name = "TBL116FLD014C1CColumn"
        Me.TBL116FLD014C1CColumn.ReadOnly = True
        Me.TBL116FLD014C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD014C1CColumn.Width = 92
        '
        'TBL116FLD015C1CColumn
        '
        Me.TBL116FLD015C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD015C1CColumn.DataPropertyName = "TBL116FLD015"
        Me.TBL116FLD015C1CColumn.HeaderText = "AjoutAuteur"
        Me.TBL116FLD015C1CColumn.MinimumWidth = 22
        Me.TBL116FLD015C1CColumn.Name = "TBL116FLD015C1CColumn"
        Me.TBL116FLD015C1CColumn.ReadOnly = True
        Me.TBL116FLD015C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD015C1CColumn.Width = 101
        '
        'TBL116FLD016C1CColumn
        '
        Me.TBL116FLD016C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD016C1CColumn.DataPropertyName = "TBL116FLD016"
        Me.TBL116FLD016C1CColumn.HeaderText = "Terminé"
        Me.TBL116FLD016C1CColumn.MinimumWidth = 22
        Me.TBL116FLD016C1CColumn.Name = "TBL116FLD016C1CColumn"
        Me.TBL116FLD016C1CColumn.ReadOnly = True
        Me.TBL116FLD016C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD016C1CColumn.Width = 83
        '
        'TBL116FLD018C1CColumn
        '
        Me.TBL116FLD018C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD018C1CColumn.DataPropertyName = "TBL116FLD018"
        Me.TBL116FLD018C1CColumn.HeaderText = "TerminéAuteur"
        Me.TBL116FLD018C1CColumn.MinimumWidth = 22
        Me.TBL116FLD018C1CColumn.Name = "TBL116FLD018C1CColumn"
        Me.TBL116FLD018C1CColumn.ReadOnly = True
        Me.TBL116FLD018C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD018C1CColumn.Width = 121
        '
        'TBL116FLD017C1CColumn
        '
        Me.TBL116FLD017C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD017C1CColumn.DataPropertyName = "TBL116FLD017"
        Me.TBL116FLD017C1CColumn.HeaderText = "TerminéDate"
        Me.TBL116FLD017C1CColumn.MinimumWidth = 22
        Me.TBL116FLD017C1CColumn.Name = "TBL116FLD017C1CColumn"
        Me.TBL116FLD017C1CColumn.ReadOnly = True
        Me.TBL116FLD017C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD017C1CColumn.Width = 112
        '
        'TBL116FLD019C1CColumn
        '
        Me.TBL116FLD019C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD019C1CColumn.DataPropertyName = "TBL116FLD019"
        Me.TBL116FLD019C1CColumn.HeaderText = "Clos"
        Me.TBL116FLD019C1CColumn.MinimumWidth = 22
        Me.TBL116FLD019C1CColumn.Name = "TBL116FLD019C1CColumn"
        Me.TBL116FLD019C1CColumn.ReadOnly = True
        Me.TBL116FLD019C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD019C1CColumn.Width = 60
        '
        'TBL116FLD020C1CColumn
        '
        Me.TBL116FLD020C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD020C1CColumn.DataPropertyName = "TBL116FLD020"
        Me.TBL116FLD020C1CColumn.HeaderText = "ClosAuteur"
        Me.TBL116FLD020C1CColumn.MinimumWidth = 22
        Me.TBL116FLD020C1CColumn.Name = "TBL116FLD020C1CColumn"
        Me.TBL116FLD020C1CColumn.ReadOnly = True
        Me.TBL116FLD020C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD020C1CColumn.Width = 98
        '
        'TBL116FLD021C1CColumn
        '
        Me.TBL116FLD021C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD021C1CColumn.DataPropertyName = "TBL116FLD021"
        Me.TBL116FLD021C1CColumn.HeaderText = "ClosDate"
        Me.TBL116FLD021C1CColumn.MinimumWidth = 22
        Me.TBL116FLD021C1CColumn.Name = "TBL116FLD021C1CColumn"
        Me.TBL116FLD021C1CColumn.ReadOnly = True
        Me.TBL116FLD021C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD021C1CColumn.Width = 89
        '
        'TBL116FLD023C1CColumn
        '
        Me.TBL116FLD023C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL116FLD023C1CColumn.DataPropertyName = "TBL116FLD023"
        Me.TBL116FLD023C1CColumn.HeaderText = "FilePath"
        Me.TBL116FLD023C1CColumn.MinimumWidth = 22
        Me.TBL116FLD023C1CColumn.Name = "TBL116FLD023C1CColumn"
        Me.TBL116FLD023C1CColumn.ReadOnly = True
        Me.TBL116FLD023C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL116FLD024C1CColumn
        '
        Me.TBL116FLD024C1CColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL116FLD024C1CColumn.DataPropertyName = "TBL116FLD024"
        Me.TBL116FLD024C1CColumn.HeaderText = "File"
        Me.TBL116FLD024C1CColumn.MinimumWidth = 22
        Me.TBL116FLD024C1CColumn.Name = "TBL116FLD024C1CColumn"
        Me.TBL116FLD024C1CColumn.ReadOnly = True
        Me.TBL116FLD024C1CColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'FKTBL114TBL116C1CBindingSource
        '
        ' DataSource first: Mono's BindingSource drops a relation DataMember given before its DataSource.
        Me.FKTBL114TBL116C1CBindingSource.DataSource = Me.TBL114BindingSource
        Me.FKTBL114TBL116C1CBindingSource.DataMember = "FK_TBL114_TBL116C1C"
        '
        'TabPage_Periodes_Item2
        '
        Me.TabPage_Periodes_Item2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage_Periodes_Item2.Name = "TabPage_Periodes_Item2"
        Me.TabPage_Periodes_Item2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Periodes_Item2.Size = New System.Drawing.Size(1000, 355)
        Me.TabPage_Periodes_Item2.TabIndex = 1
        Me.TabPage_Periodes_Item2.Text = "Item2"
        Me.TabPage_Periodes_Item2.UseVisualStyleBackColor = True
        '
        'TabPage_Periodes_Item3
        '
        Me.TabPage_Periodes_Item3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage_Periodes_Item3.Name = "TabPage_Periodes_Item3"
        Me.TabPage_Periodes_Item3.Size = New System.Drawing.Size(1000, 355)
        Me.TabPage_Periodes_Item3.TabIndex = 2
        Me.TabPage_Periodes_Item3.Text = "Item3"
        Me.TabPage_Periodes_Item3.UseVisualStyleBackColor = True
        '
        'TabPage_Periodes_Item4
        '
        Me.TabPage_Periodes_Item4.Location = New System.Drawing.Point(4, 34)
        Me.TabPage_Periodes_Item4.Name = "TabPage_Periodes_Item4"
        Me.TabPage_Periodes_Item4.Size = New System.Drawing.Size(1000, 355)
        Me.TabPage_Periodes_Item4.TabIndex = 3
        Me.TabPage_Periodes_Item4.Text = "Item4"
        Me.TabPage_Periodes_Item4.UseVisualStyleBackColor = True
        '
        'TabPage_Periodes_Item5
        '
        Me.TabPage_Periodes_Item5.Location = New System.Drawing.Point(4, 34)
        Me.TabPage_Periodes_Item5.Name = "TabPage_Periodes_Item5"
        Me.TabPage_Periodes_Item5.Size = New System.Drawing.Size(1000, 355)
        Me.TabPage_Periodes_Item5.TabIndex = 4
        Me.TabPage_Periodes_Item5.Text = "Item5"
        Me.TabPage_Periodes_Item5.UseVisualStyleBackColor = True
        '
        'TabPage_Periodes_Item9
        '
        Me.TabPage_Periodes_Item9.Location = New System.Drawing.Point(4, 34)
        Me.TabPage_Periodes_Item9.Name = "TabPage_Periodes_Item9"
        Me.TabPage_Periodes_Item9.Size = New System.Drawing.Size(1000, 355)
        Me.TabPage_Periodes_Item9.TabIndex = 8
        Me.TabPage_Periodes_Item9.Text = "Item9"
        Me.TabPage_Periodes_Item9.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.SplitContainer_Main_Clients)
        Me.TabPage7.Location = New System.Drawing.Point(34, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1016, 616)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = " Clients "
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'SplitContainer_Main_Clients
        '
        Me.SplitContainer_Main_Clients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Main_Clients.IsSplitterFixed = True
        Me.SplitContainer_Main_Clients.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer_Main_Clients.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer_Main_Clients.Name = "SplitContainer_Main_Clients"
        Me.SplitContainer_Main_Clients.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Main_Clients.Panel1
        '
        Me.SplitContainer_Main_Clients.Panel1.AutoScroll = True
        Me.SplitContainer_Main_Clients.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer_Main_Clients.Panel2
        '
        Me.SplitContainer_Main_Clients.Panel2.Controls.Add(Me.SplitContainer_Main_Clients_SousClients)
        Me.SplitContainer_Main_Clients.Size = New System.Drawing.Size(1010, 610)
        Me.SplitContainer_Main_Clients.SplitterDistance = 25
        Me.SplitContainer_Main_Clients.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Clients"
        '
        'SplitContainer_Main_Clients_SousClients
        '
        Me.SplitContainer_Main_Clients_SousClients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Main_Clients_SousClients.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_Main_Clients_SousClients.Name = "SplitContainer_Main_Clients_SousClients"
        Me.SplitContainer_Main_Clients_SousClients.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Main_Clients_SousClients.Panel1
        '
        Me.SplitContainer_Main_Clients_SousClients.Panel1.Controls.Add(Me.ADGV_Clients)
        Me.SplitContainer_Main_Clients_SousClients.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SplitContainer_Main_Clients_SousClients.Panel2
        '
        Me.SplitContainer_Main_Clients_SousClients.Panel2.Controls.Add(Me.SplitContainer_Main_Clients_SousClients_Details)
        Me.SplitContainer_Main_Clients_SousClients.Size = New System.Drawing.Size(1010, 581)
        Me.SplitContainer_Main_Clients_SousClients.SplitterDistance = 142
        Me.SplitContainer_Main_Clients_SousClients.TabIndex = 1
        '
        'ADGV_Clients
        '
        Me.ADGV_Clients.AutoGenerateColumns = False
        Me.ADGV_Clients.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Clients.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL110FLD001Column, Me.TBL110FLD002Column, Me.TBL110FLD003Column, Me.TBL110FLD011Column, Me.TBL110FLD012Column, Me.TBL110FLD013Column, Me.TBL110FLD014Column, Me.TBL110FLD015Column, Me.TBL110FLD004Column, Me.TBL110FLD005Column, Me.TBL110FLD006Column, Me.TBL110FLD007Column, Me.TBL110FLD008Column, Me.TBL110FLD009Column, Me.TBL110FLD010Column, Me.TBL110FLD016Column, Me.TBL110FLD017Column, Me.TBL110FLD018Column, Me.TBL110FLD019Column, Me.TBL110FLD020Column})
        Me.ADGV_Clients.DataSource = Me.TBL110BindingSource
        Me.ADGV_Clients.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADGV_Clients.FilterAndSortEnabled = True
        Me.ADGV_Clients.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Clients.Location = New System.Drawing.Point(0, 0)
        Me.ADGV_Clients.Name = "ADGV_Clients"
        Me.ADGV_Clients.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Clients.Size = New System.Drawing.Size(1010, 142)
        Me.ADGV_Clients.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Clients.TabIndex = 0
        '
        'TBL110FLD001Column
        '
        Me.TBL110FLD001Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD001Column.DataPropertyName = "TBL110FLD001"
        Me.TBL110FLD001Column.HeaderText = "ID"
        Me.TBL110FLD001Column.MinimumWidth = 22
        Me.TBL110FLD001Column.Name = "TBL110FLD001Column"
        Me.TBL110FLD001Column.ReadOnly = True
        Me.TBL110FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD001Column.Visible = False
        '
        'TBL110FLD002Column
        '
        Me.TBL110FLD002Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD002Column.DataPropertyName = "TBL110FLD002"
        Me.TBL110FLD002Column.HeaderText = "IF"
        Me.TBL110FLD002Column.MinimumWidth = 22
        Me.TBL110FLD002Column.Name = "TBL110FLD002Column"
        Me.TBL110FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD002Column.Width = 44
        '
        'TBL110FLD003Column
        '
        Me.TBL110FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD003Column.DataPropertyName = "TBL110FLD003"
        Me.TBL110FLD003Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL110FLD003Column.HeaderText = "Type"
        Me.TBL110FLD003Column.MinimumWidth = 22
        Me.TBL110FLD003Column.Name = "TBL110FLD003Column"
        Me.TBL110FLD003Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL110FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD003Column.Width = 65
        '
        'TBL110FLD011Column
        '
        Me.TBL110FLD011Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD011Column.DataPropertyName = "TBL110FLD011"
        Me.TBL110FLD011Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL110FLD011Column.HeaderText = "ExerciceDateDeb"
        Me.TBL110FLD011Column.MinimumWidth = 22
        Me.TBL110FLD011Column.Name = "TBL110FLD011Column"
        Me.TBL110FLD011Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL110FLD011Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD011Column.Width = 140
        '
        'TBL110FLD012Column
        '
        Me.TBL110FLD012Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD012Column.DataPropertyName = "TBL110FLD012"
        Me.TBL110FLD012Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL110FLD012Column.HeaderText = "ExerciceDateFin"
        Me.TBL110FLD012Column.MinimumWidth = 22
        Me.TBL110FLD012Column.Name = "TBL110FLD012Column"
        Me.TBL110FLD012Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL110FLD012Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD012Column.Width = 132
        '
        'TBL110FLD013Column
        '
        Me.TBL110FLD013Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD013Column.DataPropertyName = "TBL110FLD013"
        Me.TBL110FLD013Column.HeaderText = "InfosPublic"
        Me.TBL110FLD013Column.MinimumWidth = 22
        Me.TBL110FLD013Column.Name = "TBL110FLD013Column"
        Me.TBL110FLD013Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD013Column.Width = 98
        '
        'TBL110FLD014Column
        '
        Me.TBL110FLD014Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD014Column.DataPropertyName = "TBL110FLD014"
        Me.TBL110FLD014Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL110FLD014Column.HeaderText = "Intervenant"
        Me.TBL110FLD014Column.MinimumWidth = 22
        Me.TBL110FLD014Column.Name = "TBL110FLD014Column"
        Me.TBL110FLD014Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL110FLD014Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD014Column.Width = 98
        '
        'TBL110FLD015Column
        '
        Me.TBL110FLD015Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD015Column.DataPropertyName = "TBL110FLD015"
        Me.TBL110FLD015Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL110FLD015Column.HeaderText = "Superviseur"
        Me.TBL110FLD015Column.MinimumWidth = 22
        Me.TBL110FLD015Column.Name = "TBL110FLD015Column"
        Me.TBL110FLD015Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL110FLD015Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD015Column.Width = 105
        '
        'TBL110FLD004Column
        '
        Me.TBL110FLD004Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL110FLD004Column.DataPropertyName = "TBL110FLD004"
        Me.TBL110FLD004Column.FillWeight = 200.0!
        Me.TBL110FLD004Column.HeaderText = "RaisonSociale"
        Me.TBL110FLD004Column.MinimumWidth = 22
        Me.TBL110FLD004Column.Name = "TBL110FLD004Column"
        Me.TBL110FLD004Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD004Column.Width = 200
        '
        'TBL110FLD005Column
        '
        Me.TBL110FLD005Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD005Column.DataPropertyName = "TBL110FLD005"
        Me.TBL110FLD005Column.HeaderText = "Nom"
        Me.TBL110FLD005Column.MinimumWidth = 22
        Me.TBL110FLD005Column.Name = "TBL110FLD005Column"
        Me.TBL110FLD005Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD005Column.Width = 62
        '
        'TBL110FLD006Column
        '
        Me.TBL110FLD006Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD006Column.DataPropertyName = "TBL110FLD006"
        Me.TBL110FLD006Column.HeaderText = "Prénom"
        Me.TBL110FLD006Column.MinimumWidth = 22
        Me.TBL110FLD006Column.Name = "TBL110FLD006Column"
        Me.TBL110FLD006Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD006Column.Width = 80
        '
        'TBL110FLD007Column
        '
        Me.TBL110FLD007Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL110FLD007Column.DataPropertyName = "TBL110FLD007"
        Me.TBL110FLD007Column.HeaderText = "Adresse"
        Me.TBL110FLD007Column.MinimumWidth = 22
        Me.TBL110FLD007Column.Name = "TBL110FLD007Column"
        Me.TBL110FLD007Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL110FLD008Column
        '
        Me.TBL110FLD008Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD008Column.DataPropertyName = "TBL110FLD008"
        Me.TBL110FLD008Column.HeaderText = "Ville"
        Me.TBL110FLD008Column.MinimumWidth = 22
        Me.TBL110FLD008Column.Name = "TBL110FLD008Column"
        Me.TBL110FLD008Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD008Column.Width = 59
        '
        'TBL110FLD009Column
        '
        Me.TBL110FLD009Column.DataPropertyName = "TBL110FLD009"
        Me.TBL110FLD009Column.HeaderText = "Activité"
        Me.TBL110FLD009Column.MinimumWidth = 22
        Me.TBL110FLD009Column.Name = "TBL110FLD009Column"
        Me.TBL110FLD009Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL110FLD010Column
        '
        Me.TBL110FLD010Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD010Column.DataPropertyName = "TBL110FLD010"
        Me.TBL110FLD010Column.HeaderText = "DateCréation"
        Me.TBL110FLD010Column.MinimumWidth = 22
        Me.TBL110FLD010Column.Name = "TBL110FLD010Column"
        Me.TBL110FLD010Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD010Column.Width = 112
        '
        'TBL110FLD016Column
        '
        Me.TBL110FLD016Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD016Column.DataPropertyName = "TBL110FLD016"
        Me.TBL110FLD016Column.HeaderText = "AjoutAuteur"
        Me.TBL110FLD016Column.MinimumWidth = 22
        Me.TBL110FLD016Column.Name = "TBL110FLD016Column"
        Me.TBL110FLD016Column.ReadOnly = True
        Me.TBL110FLD016Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD016Column.Width = 101
        '
        'TBL110FLD017Column
        '
        Me.TBL110FLD017Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD017Column.DataPropertyName = "TBL110FLD017"
        Me.TBL110FLD017Column.HeaderText = "AjoutDate"
        Me.TBL110FLD017Column.MinimumWidth = 22
        Me.TBL110FLD017Column.Name = "TBL110FLD017Column"
        Me.TBL110FLD017Column.ReadOnly = True
        Me.TBL110FLD017Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD017Column.Width = 92
        '
        'TBL110FLD018Column
        '
        Me.TBL110FLD018Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD018Column.DataPropertyName = "TBL110FLD018"
        Me.TBL110FLD018Column.HeaderText = "Clos"
        Me.TBL110FLD018Column.MinimumWidth = 22
        Me.TBL110FLD018Column.Name = "TBL110FLD018Column"
        Me.TBL110FLD018Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD018Column.Width = 60
        '
        'TBL110FLD019Column
        '
        Me.TBL110FLD019Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD019Column.DataPropertyName = "TBL110FLD019"
        Me.TBL110FLD019Column.HeaderText = "ClosAuteur"
        Me.TBL110FLD019Column.MinimumWidth = 22
        Me.TBL110FLD019Column.Name = "TBL110FLD019Column"
        Me.TBL110FLD019Column.ReadOnly = True
        Me.TBL110FLD019Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD019Column.Width = 98
        '
        'TBL110FLD020Column
        '
        Me.TBL110FLD020Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL110FLD020Column.DataPropertyName = "TBL110FLD020"
        Me.TBL110FLD020Column.HeaderText = "ClosDate"
        Me.TBL110FLD020Column.MinimumWidth = 22
        Me.TBL110FLD020Column.Name = "TBL110FLD020Column"
        Me.TBL110FLD020Column.ReadOnly = True
        Me.TBL110FLD020Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL110FLD020Column.Width = 89
        '
        'TBL110BindingSource
        '
        Me.TBL110BindingSource.DataMember = "TBL110"
        Me.TBL110BindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'SplitContainer_Main_Clients_SousClients_Details
        '
        Me.SplitContainer_Main_Clients_SousClients_Details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Main_Clients_SousClients_Details.IsSplitterFixed = True
        Me.SplitContainer_Main_Clients_SousClients_Details.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_Main_Clients_SousClients_Details.Name = "SplitContainer_Main_Clients_SousClients_Details"
        Me.SplitContainer_Main_Clients_SousClients_Details.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Main_Clients_SousClients_Details.Panel1
        '
        Me.SplitContainer_Main_Clients_SousClients_Details.Panel1.Controls.Add(Me.SelectedClientLabel)
        '
        'SplitContainer_Main_Clients_SousClients_Details.Panel2
        '
        Me.SplitContainer_Main_Clients_SousClients_Details.Panel2.Controls.Add(Me.TabControl_Clients)
        Me.SplitContainer_Main_Clients_SousClients_Details.Size = New System.Drawing.Size(1010, 435)
        Me.SplitContainer_Main_Clients_SousClients_Details.SplitterDistance = 29
        Me.SplitContainer_Main_Clients_SousClients_Details.TabIndex = 2
        '
        'SelectedClientLabel
        '
        Me.SelectedClientLabel.AutoSize = True
        Me.SelectedClientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedClientLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.SelectedClientLabel.Location = New System.Drawing.Point(0, 0)
        Me.SelectedClientLabel.Name = "SelectedClientLabel"
        Me.SelectedClientLabel.Size = New System.Drawing.Size(186, 25)
        Me.SelectedClientLabel.TabIndex = 1
        Me.SelectedClientLabel.Text = "IF 99999 : Client"
        '
        'TabControl_Clients
        '
        Me.TabControl_Clients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl_Clients.Controls.Add(Me.TabPage_Perimetre)
        Me.TabControl_Clients.Controls.Add(Me.TabPage_Tasks)
        Me.TabControl_Clients.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl_Clients.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_Clients.ItemSize = New System.Drawing.Size(150, 30)
        Me.TabControl_Clients.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Clients.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_Clients.Name = "TabControl_Clients"
        Me.TabControl_Clients.SelectedIndex = 0
        Me.TabControl_Clients.Size = New System.Drawing.Size(1072, 437)
        Me.TabControl_Clients.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl_Clients.TabIndex = 0
        '
        'TabPage_Perimetre
        '
        Me.TabPage_Perimetre.Controls.Add(Me.SplitContainer_Clients_Perimetre)
        Me.TabPage_Perimetre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_Perimetre.Location = New System.Drawing.Point(4, 34)
        Me.TabPage_Perimetre.Name = "TabPage_Perimetre"
        Me.TabPage_Perimetre.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Perimetre.Size = New System.Drawing.Size(1064, 399)
        Me.TabPage_Perimetre.TabIndex = 2
        Me.TabPage_Perimetre.Text = " Périmètre "
        Me.TabPage_Perimetre.UseVisualStyleBackColor = True
        '
        'SplitContainer_Clients_Perimetre
        '
        Me.SplitContainer_Clients_Perimetre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Clients_Perimetre.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer_Clients_Perimetre.Name = "SplitContainer_Clients_Perimetre"
        Me.SplitContainer_Clients_Perimetre.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Clients_Perimetre.Panel1
        '
        Me.SplitContainer_Clients_Perimetre.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer_Clients_Perimetre.Panel1.Controls.Add(Me.ADGV_Clients_TasksTemplate)
        '
        'SplitContainer_Clients_Perimetre.Panel2
        '
        Me.SplitContainer_Clients_Perimetre.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer_Clients_Perimetre.Panel2.Controls.Add(Me.ADGV_Clients_TasksSpecific)
        Me.SplitContainer_Clients_Perimetre.Size = New System.Drawing.Size(1058, 393)
        Me.SplitContainer_Clients_Perimetre.SplitterDistance = 202
        Me.SplitContainer_Clients_Perimetre.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Echéances Communes :"
        '
        'ADGV_Clients_TasksTemplate
        '
        Me.ADGV_Clients_TasksTemplate.AccessibleRole = System.Windows.Forms.AccessibleRole.SplitButton
        Me.ADGV_Clients_TasksTemplate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ADGV_Clients_TasksTemplate.AutoGenerateColumns = False
        Me.ADGV_Clients_TasksTemplate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Clients_TasksTemplate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL120FLD002Column, Me.TBL120FLD001Column, Me.TBL120FLD003Column, Me.TBL120FLD005Column, Me.TBL120FLD006Column, Me.TBL120FLD004Column, Me.TBL120FLD007Column, Me.TBL120FLD008Column, Me.TBL120FLD009Column, Me.TBL120FLD010Column, Me.TBL120FLD011Column})
        Me.ADGV_Clients_TasksTemplate.DataSource = Me.FKTBL110TBL120BindingSource
        Me.ADGV_Clients_TasksTemplate.FilterAndSortEnabled = True
        Me.ADGV_Clients_TasksTemplate.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Clients_TasksTemplate.Location = New System.Drawing.Point(3, 25)
        Me.ADGV_Clients_TasksTemplate.Name = "ADGV_Clients_TasksTemplate"
        Me.ADGV_Clients_TasksTemplate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Clients_TasksTemplate.Size = New System.Drawing.Size(964, 174)
        Me.ADGV_Clients_TasksTemplate.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Clients_TasksTemplate.TabIndex = 0
        '
        'TBL120FLD002Column
        '
        Me.TBL120FLD002Column.DataPropertyName = "TBL120FLD002"
        Me.TBL120FLD002Column.HeaderText = "ID"
        Me.TBL120FLD002Column.MinimumWidth = 22
        Me.TBL120FLD002Column.Name = "TBL120FLD002Column"
        Me.TBL120FLD002Column.ReadOnly = True
        Me.TBL120FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD002Column.Visible = False
        '
        'TBL120FLD001Column
        '
        Me.TBL120FLD001Column.DataPropertyName = "TBL120FLD001"
        Me.TBL120FLD001Column.HeaderText = "Client"
        Me.TBL120FLD001Column.MinimumWidth = 22
        Me.TBL120FLD001Column.Name = "TBL120FLD001Column"
        Me.TBL120FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD001Column.Visible = False
        '
        'TBL120FLD003Column
        '
        Me.TBL120FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL120FLD003Column.DataPropertyName = "TBL120FLD003"
        Me.TBL120FLD003Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL120FLD003Column.HeaderText = "Dossier"
        Me.TBL120FLD003Column.MinimumWidth = 22
        Me.TBL120FLD003Column.Name = "TBL120FLD003Column"
        Me.TBL120FLD003Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL120FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD003Column.Width = 80
        '
        'TBL120FLD005Column
        '
        Me.TBL120FLD005Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL120FLD005Column.DataPropertyName = "TBL120FLD005"
        Me.TBL120FLD005Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL120FLD005Column.HeaderText = "Intervenant"
        Me.TBL120FLD005Column.MinimumWidth = 22
        Me.TBL120FLD005Column.Name = "TBL120FLD005Column"
        Me.TBL120FLD005Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL120FLD005Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD005Column.Width = 98
        '
        'TBL120FLD006Column
        '
        Me.TBL120FLD006Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL120FLD006Column.DataPropertyName = "TBL120FLD006"
        Me.TBL120FLD006Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL120FLD006Column.HeaderText = "Superviseur"
        Me.TBL120FLD006Column.MinimumWidth = 22
        Me.TBL120FLD006Column.Name = "TBL120FLD006Column"
        Me.TBL120FLD006Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL120FLD006Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD006Column.Width = 105
        '
        'TBL120FLD004Column
        '
        Me.TBL120FLD004Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL120FLD004Column.DataPropertyName = "TBL120FLD004"
        Me.TBL120FLD004Column.HeaderText = "Notes"
        Me.TBL120FLD004Column.MinimumWidth = 22
        Me.TBL120FLD004Column.Name = "TBL120FLD004Column"
        Me.TBL120FLD004Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL120FLD007Column
        '
        Me.TBL120FLD007Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL120FLD007Column.DataPropertyName = "TBL120FLD007"
        Me.TBL120FLD007Column.HeaderText = "AjoutAuteur"
        Me.TBL120FLD007Column.MinimumWidth = 22
        Me.TBL120FLD007Column.Name = "TBL120FLD007Column"
        Me.TBL120FLD007Column.ReadOnly = True
        Me.TBL120FLD007Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD007Column.Width = 101
        '
        'TBL120FLD008Column
        '
        Me.TBL120FLD008Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL120FLD008Column.DataPropertyName = "TBL120FLD008"
        Me.TBL120FLD008Column.HeaderText = "AjoutDate"
        Me.TBL120FLD008Column.MinimumWidth = 22
        Me.TBL120FLD008Column.Name = "TBL120FLD008Column"
        Me.TBL120FLD008Column.ReadOnly = True
        Me.TBL120FLD008Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD008Column.Width = 92
        '
        'TBL120FLD009Column
        '
        Me.TBL120FLD009Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL120FLD009Column.DataPropertyName = "TBL120FLD009"
        Me.TBL120FLD009Column.HeaderText = "Clos"
        Me.TBL120FLD009Column.MinimumWidth = 22
        Me.TBL120FLD009Column.Name = "TBL120FLD009Column"
        Me.TBL120FLD009Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD009Column.Width = 60
        '
        'TBL120FLD010Column
        '
        Me.TBL120FLD010Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL120FLD010Column.DataPropertyName = "TBL120FLD010"
        Me.TBL120FLD010Column.HeaderText = "ClosAuteur"
        Me.TBL120FLD010Column.MinimumWidth = 22
        Me.TBL120FLD010Column.Name = "TBL120FLD010Column"
        Me.TBL120FLD010Column.ReadOnly = True
        Me.TBL120FLD010Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD010Column.Width = 98
        '
        'TBL120FLD011Column
        '
        Me.TBL120FLD011Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL120FLD011Column.DataPropertyName = "TBL120FLD011"
        Me.TBL120FLD011Column.HeaderText = "ClosDate"
        Me.TBL120FLD011Column.MinimumWidth = 22
        Me.TBL120FLD011Column.Name = "TBL120FLD011Column"
        Me.TBL120FLD011Column.ReadOnly = True
        Me.TBL120FLD011Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL120FLD011Column.Width = 89
        '
        'FKTBL110TBL120BindingSource
        '
        ' DataSource first: Mono's BindingSource drops a relation DataMember given before its DataSource.
        Me.FKTBL110TBL120BindingSource.DataSource = Me.TBL110BindingSource
        Me.FKTBL110TBL120BindingSource.DataMember = "FK_TBL110_TBL120"
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Echéances Spécifiques :"
        '
        'ADGV_Clients_TasksSpecific
        '
        Me.ADGV_Clients_TasksSpecific.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ADGV_Clients_TasksSpecific.AutoGenerateColumns = False
        Me.ADGV_Clients_TasksSpecific.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Clients_TasksSpecific.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL113FLD002Column, Me.TBL113FLD001Column, Me.TBL113FLD003Column, Me.TBL113FLD005Column, Me.TBL113FLD006Column, Me.TBL113FLD007Column, Me.TBL113FLD009Column, Me.TBL113FLD010Column, Me.TBL113FLD004Column, Me.TBL113FLD008Column, Me.TBL113FLD011Column, Me.TBL113FLD012Column, Me.TBL113FLD013Column, Me.TBL113FLD014Column, Me.TBL113FLD015Column, Me.TBL113FLD016Column})
        Me.ADGV_Clients_TasksSpecific.DataSource = Me.FKTBL110TBL113BindingSource
        Me.ADGV_Clients_TasksSpecific.FilterAndSortEnabled = True
        Me.ADGV_Clients_TasksSpecific.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Clients_TasksSpecific.Location = New System.Drawing.Point(3, 25)
        Me.ADGV_Clients_TasksSpecific.Name = "ADGV_Clients_TasksSpecific"
        Me.ADGV_Clients_TasksSpecific.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Clients_TasksSpecific.Size = New System.Drawing.Size(964, 129)
        Me.ADGV_Clients_TasksSpecific.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Clients_TasksSpecific.TabIndex = 0
        '
        'TBL113FLD002Column
        '
        Me.TBL113FLD002Column.DataPropertyName = "TBL113FLD002"
        Me.TBL113FLD002Column.HeaderText = "ID"
        Me.TBL113FLD002Column.MinimumWidth = 22
        Me.TBL113FLD002Column.Name = "TBL113FLD002Column"
        Me.TBL113FLD002Column.ReadOnly = True
        Me.TBL113FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD002Column.Visible = False
        '
        'TBL113FLD001Column
        '
        Me.TBL113FLD001Column.DataPropertyName = "TBL113FLD001"
        Me.TBL113FLD001Column.HeaderText = "Client"
        Me.TBL113FLD001Column.MinimumWidth = 22
        Me.TBL113FLD001Column.Name = "TBL113FLD001Column"
        Me.TBL113FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD001Column.Visible = False
        '
        'TBL113FLD003Column
        '
        Me.TBL113FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD003Column.DataPropertyName = "TBL113FLD003"
        Me.TBL113FLD003Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD003Column.HeaderText = "Dossier"
        Me.TBL113FLD003Column.MinimumWidth = 22
        Me.TBL113FLD003Column.Name = "TBL113FLD003Column"
        Me.TBL113FLD003Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD003Column.Width = 80
        '
        'TBL113FLD005Column
        '
        Me.TBL113FLD005Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD005Column.DataPropertyName = "TBL113FLD005"
        Me.TBL113FLD005Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD005Column.HeaderText = "DateDeb"
        Me.TBL113FLD005Column.MinimumWidth = 22
        Me.TBL113FLD005Column.Name = "TBL113FLD005Column"
        Me.TBL113FLD005Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD005Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD005Column.Width = 88
        '
        'TBL113FLD006Column
        '
        Me.TBL113FLD006Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD006Column.DataPropertyName = "TBL113FLD006"
        Me.TBL113FLD006Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD006Column.HeaderText = "DateFin"
        Me.TBL113FLD006Column.MinimumWidth = 22
        Me.TBL113FLD006Column.Name = "TBL113FLD006Column"
        Me.TBL113FLD006Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD006Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD006Column.Width = 80
        '
        'TBL113FLD007Column
        '
        Me.TBL113FLD007Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD007Column.DataPropertyName = "TBL113FLD007"
        Me.TBL113FLD007Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD007Column.HeaderText = "Echéance"
        Me.TBL113FLD007Column.MinimumWidth = 22
        Me.TBL113FLD007Column.Name = "TBL113FLD007Column"
        Me.TBL113FLD007Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD007Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD007Column.Width = 94
        '
        'TBL113FLD009Column
        '
        Me.TBL113FLD009Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD009Column.DataPropertyName = "TBL113FLD009"
        Me.TBL113FLD009Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD009Column.HeaderText = "Intervenant"
        Me.TBL113FLD009Column.MinimumWidth = 22
        Me.TBL113FLD009Column.Name = "TBL113FLD009Column"
        Me.TBL113FLD009Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD009Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD009Column.Width = 98
        '
        'TBL113FLD010Column
        '
        Me.TBL113FLD010Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD010Column.DataPropertyName = "TBL113FLD010"
        Me.TBL113FLD010Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD010Column.HeaderText = "Superviseur"
        Me.TBL113FLD010Column.MinimumWidth = 22
        Me.TBL113FLD010Column.Name = "TBL113FLD010Column"
        Me.TBL113FLD010Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL113FLD010Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD010Column.Width = 105
        '
        'TBL113FLD004Column
        '
        Me.TBL113FLD004Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD004Column.DataPropertyName = "TBL113FLD004"
        Me.TBL113FLD004Column.HeaderText = "Libellé"
        Me.TBL113FLD004Column.MinimumWidth = 22
        Me.TBL113FLD004Column.Name = "TBL113FLD004Column"
        Me.TBL113FLD004Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD004Column.Width = 73
        '
        'TBL113FLD008Column
        '
        Me.TBL113FLD008Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD008Column.DataPropertyName = "TBL113FLD008"
        Me.TBL113FLD008Column.HeaderText = "Rappel"
        Me.TBL113FLD008Column.MinimumWidth = 22
        Me.TBL113FLD008Column.Name = "TBL113FLD008Column"
        Me.TBL113FLD008Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD008Column.Width = 78
        '
        'TBL113FLD011Column
        '
        Me.TBL113FLD011Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD011Column.DataPropertyName = "TBL113FLD011"
        Me.TBL113FLD011Column.HeaderText = "AjoutAuteur"
        Me.TBL113FLD011Column.MinimumWidth = 22
        Me.TBL113FLD011Column.Name = "TBL113FLD011Column"
        Me.TBL113FLD011Column.ReadOnly = True
        Me.TBL113FLD011Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD011Column.Width = 101
        '
        'TBL113FLD012Column
        '
        Me.TBL113FLD012Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD012Column.DataPropertyName = "TBL113FLD012"
        Me.TBL113FLD012Column.HeaderText = "AjoutDate"
        Me.TBL113FLD012Column.MinimumWidth = 22
        Me.TBL113FLD012Column.Name = "TBL113FLD012Column"
        Me.TBL113FLD012Column.ReadOnly = True
        Me.TBL113FLD012Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD012Column.Width = 92
        '
        'TBL113FLD013Column
        '
        Me.TBL113FLD013Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD013Column.DataPropertyName = "TBL113FLD013"
        Me.TBL113FLD013Column.HeaderText = "Clos"
        Me.TBL113FLD013Column.MinimumWidth = 22
        Me.TBL113FLD013Column.Name = "TBL113FLD013Column"
        Me.TBL113FLD013Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD013Column.Width = 60
        '
        'TBL113FLD014Column
        '
        Me.TBL113FLD014Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD014Column.DataPropertyName = "TBL113FLD014"
        Me.TBL113FLD014Column.HeaderText = "ClosAuteur"
        Me.TBL113FLD014Column.MinimumWidth = 22
        Me.TBL113FLD014Column.Name = "TBL113FLD014Column"
        Me.TBL113FLD014Column.ReadOnly = True
        Me.TBL113FLD014Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD014Column.Width = 98
        '
        'TBL113FLD015Column
        '
        Me.TBL113FLD015Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD015Column.DataPropertyName = "TBL113FLD015"
        Me.TBL113FLD015Column.HeaderText = "ClosDate"
        Me.TBL113FLD015Column.MinimumWidth = 22
        Me.TBL113FLD015Column.Name = "TBL113FLD015Column"
        Me.TBL113FLD015Column.ReadOnly = True
        Me.TBL113FLD015Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD015Column.Width = 89
        '
        'TBL113FLD016Column
        '
        Me.TBL113FLD016Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL113FLD016Column.DataPropertyName = "TBL113FLD016"
        Me.TBL113FLD016Column.DataSource = Me.TBL103IMPOTTAXEBindingSource
        Me.TBL113FLD016Column.DisplayMember = "TBL103FLD003"
        Me.TBL113FLD016Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL113FLD016Column.HeaderText = "TBL113FLD016"
        Me.TBL113FLD016Column.MinimumWidth = 22
        Me.TBL113FLD016Column.Name = "TBL113FLD016Column"
        Me.TBL113FLD016Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL113FLD016Column.Width = 125
        '
        'TBL103IMPOTTAXEBindingSource
        '
        Me.TBL103IMPOTTAXEBindingSource.DataMember = "TBL103_IMPOTTAXE"
        Me.TBL103IMPOTTAXEBindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'FKTBL110TBL113BindingSource
        '
        ' DataSource first: Mono's BindingSource drops a relation DataMember given before its DataSource.
        Me.FKTBL110TBL113BindingSource.DataSource = Me.TBL110BindingSource
        Me.FKTBL110TBL113BindingSource.DataMember = "FK_TBL110_TBL113"
        '
        'TabPage_Tasks
        '
        Me.TabPage_Tasks.AutoScroll = True
        Me.TabPage_Tasks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_Tasks.Location = New System.Drawing.Point(4, 34)
    End Sub

End Class
