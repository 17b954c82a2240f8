Partial Class belvibex_ToDoListManager
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(belvibex_ToDoListManager))
        '
        'TBL116FLD012C1OColumn
        '
        Me.TBL116FLD012C1OColumn.Name = "TBL116FLD012C1OColumn"
        Me.TBL116FLD012C1OColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD012C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD012C1OColumn.Width = 98
        '
        'TBL116FLD013C1OColumn
        '
        Me.TBL116FLD013C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD013C1OColumn.DataPropertyName = "TBL116FLD013"
        Me.TBL116FLD013C1OColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL116FLD013C1OColumn.HeaderText = "Superviseur"
        Me.TBL116FLD013C1OColumn.MinimumWidth = 22
        Me.TBL116FLD013C1OColumn.Name = "TBL116FLD013C1OColumn"
        Me.TBL116FLD013C1OColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD013C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD013C1OColumn.Width = 105
        '
        'TBL116FLD015C1OColumn
        '
        Me.TBL116FLD015C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD015C1OColumn.DataPropertyName = "TBL116FLD015"
        Me.TBL116FLD015C1OColumn.HeaderText = "AjoutAuteur"
        Me.TBL116FLD015C1OColumn.MinimumWidth = 22
        Me.TBL116FLD015C1OColumn.Name = "TBL116FLD015C1OColumn"
        Me.TBL116FLD015C1OColumn.ReadOnly = True
        Me.TBL116FLD015C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD015C1OColumn.Width = 101
        '
        'TBL116FLD014C1OColumn
        '
        Me.TBL116FLD014C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD014C1OColumn.DataPropertyName = "TBL116FLD014"
        Me.TBL116FLD014C1OColumn.HeaderText = "AjoutDate"
        Me.TBL116FLD014C1OColumn.MinimumWidth = 22
        Me.TBL116FLD014C1OColumn.Name = "TBL116FLD014C1OColumn"
        Me.TBL116FLD014C1OColumn.ReadOnly = True
        Me.TBL116FLD014C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD014C1OColumn.Width = 92
        '
        'TBL116FLD016C1OColumn
        '
        Me.TBL116FLD016C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD016C1OColumn.DataPropertyName = "TBL116FLD016"
        Me.TBL116FLD016C1OColumn.HeaderText = "Terminé"
        Me.TBL116FLD016C1OColumn.MinimumWidth = 22
        Me.TBL116FLD016C1OColumn.Name = "TBL116FLD016C1OColumn"
        Me.TBL116FLD016C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD016C1OColumn.Width = 83
        '
        'TBL116FLD017C1OColumn
        '
        Me.TBL116FLD017C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD017C1OColumn.DataPropertyName = "TBL116FLD017"
        Me.TBL116FLD017C1OColumn.HeaderText = "TerminéDate"
        Me.TBL116FLD017C1OColumn.MinimumWidth = 22
        Me.TBL116FLD017C1OColumn.Name = "TBL116FLD017C1OColumn"
        Me.TBL116FLD017C1OColumn.ReadOnly = True
        Me.TBL116FLD017C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD017C1OColumn.Width = 112
        '
        'TBL116FLD018C1OColumn
        '
        Me.TBL116FLD018C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD018C1OColumn.DataPropertyName = "TBL116FLD018"
        Me.TBL116FLD018C1OColumn.HeaderText = "TerminéAuteur"
        Me.TBL116FLD018C1OColumn.MinimumWidth = 22
        Me.TBL116FLD018C1OColumn.Name = "TBL116FLD018C1OColumn"
        Me.TBL116FLD018C1OColumn.ReadOnly = True
        Me.TBL116FLD018C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD018C1OColumn.Width = 121
        '
        'TBL116FLD019C1OColumn
        '
        Me.TBL116FLD019C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD019C1OColumn.DataPropertyName = "TBL116FLD019"
        Me.TBL116FLD019C1OColumn.HeaderText = "Clos"
        Me.TBL116FLD019C1OColumn.MinimumWidth = 22
        Me.TBL116FLD019C1OColumn.Name = "TBL116FLD019C1OColumn"
        Me.TBL116FLD019C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD019C1OColumn.Width = 60
        '
        'TBL116FLD020C1OColumn
        '
        Me.TBL116FLD020C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD020C1OColumn.DataPropertyName = "TBL116FLD020"
        Me.TBL116FLD020C1OColumn.HeaderText = "ClosAuteur"
        Me.TBL116FLD020C1OColumn.MinimumWidth = 22
        Me.TBL116FLD020C1OColumn.Name = "TBL116FLD020C1OColumn"
        Me.TBL116FLD020C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD020C1OColumn.Width = 98
        '
        'TBL116FLD021C1OColumn
        '
        Me.TBL116FLD021C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD021C1OColumn.DataPropertyName = "TBL116FLD021"
        Me.TBL116FLD021C1OColumn.HeaderText = "ClosDate"
        Me.TBL116FLD021C1OColumn.MinimumWidth = 22
        Me.TBL116FLD021C1OColumn.Name = "TBL116FLD021C1OColumn"
        Me.TBL116FLD021C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD021C1OColumn.Width = 89
        '
        'TBL116FLD023C1OColumn
        '
        Me.TBL116FLD023C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL116FLD023C1OColumn.DataPropertyName = "TBL116FLD023"
        Me.TBL116FLD023C1OColumn.HeaderText = "FilePath"
        Me.TBL116FLD023C1OColumn.MinimumWidth = 22
        Me.TBL116FLD023C1OColumn.Name = "TBL116FLD023C1OColumn"
        Me.TBL116FLD023C1OColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD023C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL116FLD024C1OColumn
        '
        Me.TBL116FLD024C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL116FLD024C1OColumn.DataPropertyName = "TBL116FLD024"
        Me.TBL116FLD024C1OColumn.HeaderText = "Document"
        Me.TBL116FLD024C1OColumn.MinimumWidth = 22
        Me.TBL116FLD024C1OColumn.Name = "TBL116FLD024C1OColumn"
        Me.TBL116FLD024C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'belvibex_ToDoListManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1069, 682)
        Me.Controls.Add(Me.SplitContainer_Main)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.ToDoList_MenuStrip
        Me.Name = "belvibex_ToDoListManager"
        Me.Text = "belviBex - Dossiers Manager"
        Me.SplitContainer_Main.Panel1.ResumeLayout(False)
        Me.SplitContainer_Main.Panel1.PerformLayout()
        Me.SplitContainer_Main.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_Main.ResumeLayout(False)
        Me.ToDoList_MenuStrip.ResumeLayout(False)
        Me.ToDoList_MenuStrip.PerformLayout()
        Me.TabControl_Main.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer_Main_Periodes.Panel1.ResumeLayout(False)
        Me.SplitContainer_Main_Periodes.Panel1.PerformLayout()
        Me.SplitContainer_Main_Periodes.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_Main_Periodes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_Main_Periodes.ResumeLayout(False)
        CType(Me.ADGV_Periodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL001BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BELVIBEXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL114BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_Periodes.ResumeLayout(False)
        Me.TabPage_Periodes_Item1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.ADGV_Periodes_C1O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL110CAPTIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTBL114TBL116C1OBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADGV_Periodes_C1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTBL114TBL116C1CBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.SplitContainer_Main_Clients.Panel1.ResumeLayout(False)
        Me.SplitContainer_Main_Clients.Panel1.PerformLayout()
        Me.SplitContainer_Main_Clients.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_Main_Clients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_Main_Clients.ResumeLayout(False)
        Me.SplitContainer_Main_Clients_SousClients.Panel1.ResumeLayout(False)
        Me.SplitContainer_Main_Clients_SousClients.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_Main_Clients_SousClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_Main_Clients_SousClients.ResumeLayout(False)
        CType(Me.ADGV_Clients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL110BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_Main_Clients_SousClients_Details.Panel1.ResumeLayout(False)
        Me.SplitContainer_Main_Clients_SousClients_Details.Panel1.PerformLayout()
        Me.SplitContainer_Main_Clients_SousClients_Details.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_Main_Clients_SousClients_Details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_Main_Clients_SousClients_Details.ResumeLayout(False)
        Me.TabControl_Clients.ResumeLayout(False)
        Me.TabPage_Perimetre.ResumeLayout(False)
        Me.SplitContainer_Clients_Perimetre.Panel1.ResumeLayout(False)
        Me.SplitContainer_Clients_Perimetre.Panel1.PerformLayout()
        Me.SplitContainer_Clients_Perimetre.Panel2.ResumeLayout(False)
        Me.SplitContainer_Clients_Perimetre.Panel2.PerformLayout()
        CType(Me.SplitContainer_Clients_Perimetre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_Clients_Perimetre.ResumeLayout(False)
        CType(Me.ADGV_Clients_TasksTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTBL110TBL120BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADGV_Clients_TasksSpecific, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL103IMPOTTAXEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTBL110TBL113BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.SplitContainer_Main_Parameters.Panel1.ResumeLayout(False)
        Me.SplitContainer_Main_Parameters.Panel1.PerformLayout()
        Me.SplitContainer_Main_Parameters.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer_Main_Parameters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer_Main_Parameters.ResumeLayout(False)
        Me.TabControl_Parameters.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.ADGV_DossiersTemplates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL103EXERCTYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL105BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADGV_DossiersTemplates_Tasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTBL105TBL106BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.ADGV_Users, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL101BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.ADGV_Pardivers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL102BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADGV_Pardivers_Liste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKTBL102TBL103BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL103PERFIXEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL103IDTYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.AdvancedDataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvancedDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL000BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBL103IMPOTTAXEBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
