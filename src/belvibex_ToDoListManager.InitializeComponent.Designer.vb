Partial Class belvibex_ToDoListManager
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer_Main = New System.Windows.Forms.SplitContainer()
        Me.ToDoList_MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.ToDoList_MenuStrip_Enregistrer = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Test2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl_Main = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SplitContainer_Main_Periodes = New System.Windows.Forms.SplitContainer()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ADGV_Periodes = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL114FLD001Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL001BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BELVIBEXDataSet = New belviBex.BELVIBEXDataSet()
        Me.TBL114FLD002Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL114FLD003Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL114FLD004Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL114FLD005Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL114FLD006Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL114FLD007Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL114BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl_Periodes = New System.Windows.Forms.TabControl()
        Me.TabPage_Periodes_Item1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ADGV_Periodes_C1O = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL110CAPTIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKTBL114TBL116C1OBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ADGV_Periodes_C1C = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL116FLD001C1CColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL116FLD002C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD003C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD004C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD005C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD025C1CColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL116FLD006C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD007C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD008C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD009C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD010C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD011C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD012C1CColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL116FLD013C1CColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL116FLD014C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD015C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD016C1CColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL116FLD018C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD017C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD019C1CColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL116FLD020C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD021C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD023C1CColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD024C1CColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.FKTBL114TBL116C1CBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage_Periodes_Item2 = New System.Windows.Forms.TabPage()
        Me.TabPage_Periodes_Item3 = New System.Windows.Forms.TabPage()
        Me.TabPage_Periodes_Item4 = New System.Windows.Forms.TabPage()
        Me.TabPage_Periodes_Item5 = New System.Windows.Forms.TabPage()
        Me.TabPage_Periodes_Item9 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.SplitContainer_Main_Clients = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer_Main_Clients_SousClients = New System.Windows.Forms.SplitContainer()
        Me.ADGV_Clients = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL110FLD001Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD002Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD003Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL110FLD011Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL110FLD012Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL110FLD013Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL110FLD014Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL110FLD015Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL110FLD004Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD005Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD006Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD007Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD008Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD009Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD010Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD016Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD017Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD018Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL110FLD019Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110FLD020Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL110BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer_Main_Clients_SousClients_Details = New System.Windows.Forms.SplitContainer()
        Me.SelectedClientLabel = New System.Windows.Forms.Label()
        Me.TabControl_Clients = New System.Windows.Forms.TabControl()
        Me.TabPage_Perimetre = New System.Windows.Forms.TabPage()
        Me.SplitContainer_Clients_Perimetre = New System.Windows.Forms.SplitContainer()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ADGV_Clients_TasksTemplate = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL120FLD002Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD001Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD003Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL120FLD005Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL120FLD006Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL120FLD004Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD007Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD008Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD009Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL120FLD010Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD011Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKTBL110TBL120BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ADGV_Clients_TasksSpecific = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL113FLD002Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD001Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD003Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD005Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD006Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD007Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD009Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD010Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD004Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD008Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD011Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD012Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD013Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL113FLD014Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD015Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD016Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL103IMPOTTAXEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FKTBL110TBL113BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage_Tasks = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.SplitContainer_Main_Parameters = New System.Windows.Forms.SplitContainer()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl_Parameters = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.ADGV_DossiersTemplates = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL105FLD002Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL105FLD005Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL103EXERCTYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBL105FLD007Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL105FLD008Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL105FLD011Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL105FLD001Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL105FLD003Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL105FLD004Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL105FLD006Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL105FLD009Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL105FLD010Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL105FLD012Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL105FLD013Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL105FLD014Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL105BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ADGV_DossiersTemplates_Tasks = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL106FLD001Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL106FLD002Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL106FLD003Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL106FLD004Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL106FLD005Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL106FLD006Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FKTBL105TBL106BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ADGV_Users = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL101FLD006Column = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL101FLD001Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL101FLD002Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL101FLD003Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL101FLD004Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL101FLD005Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL101FLD007Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL101BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.ADGV_Pardivers = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL102FLD001Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL102FLD002Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL102FLD003Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL102BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ADGV_Pardivers_Liste = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL103FLD001Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL103FLD002Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL103FLD003Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL103FLD004Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL103FLD005Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKTBL102TBL103BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBL103PERFIXEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBL103IDTYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBL103_PERFIXETableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL103_PERFIXETableAdapter()
        Me.TBL103_IDTYPETableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL103_IDTYPETableAdapter()
        Me.TableAdapterManager = New belviBex.BELVIBEXDataSetTableAdapters.TableAdapterManager()
        Me.TBL101TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL101TableAdapter()
        Me.TBL102TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL102TableAdapter()
        Me.TBL103TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL103TableAdapter()
        Me.TBL105TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL105TableAdapter()
        Me.TBL106TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL106TableAdapter()
        Me.TBL110TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL110TableAdapter()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.AdvancedDataGridView3 = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL113FLD001 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD002 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD003 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD004 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD005 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD006 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD007 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD008 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD009 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD010 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL113FLD011 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD012 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD013 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL113FLD014 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL113FLD015 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdvancedDataGridView2 = New Zuby.ADGV.AdvancedDataGridView()
        Me.TBL120FLD001 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD002 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD003 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD004 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD005 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL120FLD006 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL120FLD007 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD008 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD009 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL120FLD010 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120FLD011 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL120TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL120TableAdapter()
        Me.TBL113TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL113TableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewPasswordTextBoxColumn1 = New belviBex.DataGridViewPasswordTextBoxColumn()
        Me.TBL000BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBL000TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL000TableAdapter()
        Me.TBL114TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL114TableAdapter()
        Me.TBL001TableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL001TableAdapter()
        Me.TBL103_IMPOTTAXETableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL103_IMPOTTAXETableAdapter()
        Me.TBL103_EXERCTYPETableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL103_EXERCTYPETableAdapter()
        Me.TBL116C1OTableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL116C1OTableAdapter()
        Me.TBL116C1CTableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL116C1CTableAdapter()
        Me.TBL110_CAPTIONTableAdapter = New belviBex.BELVIBEXDataSetTableAdapters.TBL110_CAPTIONTableAdapter()
        Me.TBL103IMPOTTAXEBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBL116FLD001C1OColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL116FLD002C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD003C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD004C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD005C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD025C1OColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL116FLD006C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD007C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD008C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD009C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD010C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD011C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD012C1OColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL116FLD013C1OColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TBL116FLD015C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD014C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD016C1OColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL116FLD017C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD018C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD019C1OColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TBL116FLD020C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD021C1OColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBL116FLD023C1OColumn = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.TBL116FLD024C1OColumn = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.SplitContainer_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_Main.Panel1.SuspendLayout()
        Me.SplitContainer_Main.Panel2.SuspendLayout()
        Me.SplitContainer_Main.SuspendLayout()
        Me.ToDoList_MenuStrip.SuspendLayout()
        Me.TabControl_Main.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.SplitContainer_Main_Periodes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_Main_Periodes.Panel1.SuspendLayout()
        Me.SplitContainer_Main_Periodes.Panel2.SuspendLayout()
        Me.SplitContainer_Main_Periodes.SuspendLayout()
        CType(Me.ADGV_Periodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL001BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BELVIBEXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL114BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_Periodes.SuspendLayout()
        Me.TabPage_Periodes_Item1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.ADGV_Periodes_C1O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL110CAPTIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTBL114TBL116C1OBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADGV_Periodes_C1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTBL114TBL116C1CBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.SplitContainer_Main_Clients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_Main_Clients.Panel1.SuspendLayout()
        Me.SplitContainer_Main_Clients.Panel2.SuspendLayout()
        Me.SplitContainer_Main_Clients.SuspendLayout()
        CType(Me.SplitContainer_Main_Clients_SousClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_Main_Clients_SousClients.Panel1.SuspendLayout()
        Me.SplitContainer_Main_Clients_SousClients.Panel2.SuspendLayout()
        Me.SplitContainer_Main_Clients_SousClients.SuspendLayout()
        CType(Me.ADGV_Clients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL110BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer_Main_Clients_SousClients_Details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_Main_Clients_SousClients_Details.Panel1.SuspendLayout()
        Me.SplitContainer_Main_Clients_SousClients_Details.Panel2.SuspendLayout()
        Me.SplitContainer_Main_Clients_SousClients_Details.SuspendLayout()
        Me.TabControl_Clients.SuspendLayout()
        Me.TabPage_Perimetre.SuspendLayout()
        CType(Me.SplitContainer_Clients_Perimetre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_Clients_Perimetre.Panel1.SuspendLayout()
        Me.SplitContainer_Clients_Perimetre.Panel2.SuspendLayout()
        Me.SplitContainer_Clients_Perimetre.SuspendLayout()
        CType(Me.ADGV_Clients_TasksTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTBL110TBL120BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADGV_Clients_TasksSpecific, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL103IMPOTTAXEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTBL110TBL113BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.SplitContainer_Main_Parameters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer_Main_Parameters.Panel1.SuspendLayout()
        Me.SplitContainer_Main_Parameters.Panel2.SuspendLayout()
        Me.SplitContainer_Main_Parameters.SuspendLayout()
        Me.TabControl_Parameters.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.ADGV_DossiersTemplates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL103EXERCTYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL105BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADGV_DossiersTemplates_Tasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTBL105TBL106BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ADGV_Users, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL101BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.ADGV_Pardivers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL102BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADGV_Pardivers_Liste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKTBL102TBL103BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL103PERFIXEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL103IDTYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.AdvancedDataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvancedDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL000BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBL103IMPOTTAXEBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer_Main
        '
        Me.SplitContainer_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Main.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer_Main.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer_Main.Name = "SplitContainer_Main"
        Me.SplitContainer_Main.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Main.Panel1
        '
        Me.SplitContainer_Main.Panel1.Controls.Add(Me.ToDoList_MenuStrip)
        '
        'SplitContainer_Main.Panel2
        '
        Me.SplitContainer_Main.Panel2.Controls.Add(Me.TabControl_Main)
        Me.SplitContainer_Main.Size = New System.Drawing.Size(1069, 682)
        Me.SplitContainer_Main.SplitterDistance = 38
        Me.SplitContainer_Main.TabIndex = 4
        '
        'ToDoList_MenuStrip
        '
        Me.ToDoList_MenuStrip.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDoList_MenuStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToDoList_MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToDoList_MenuStrip_Enregistrer, Me.TestToolStripMenuItem, Me.Test2ToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.ToDoList_MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToDoList_MenuStrip.Name = "ToDoList_MenuStrip"
        Me.ToDoList_MenuStrip.Size = New System.Drawing.Size(1069, 28)
        Me.ToDoList_MenuStrip.TabIndex = 0
        Me.ToDoList_MenuStrip.Text = "MenuStrip1"
        '
        'ToDoList_MenuStrip_Enregistrer
        '
        Me.ToDoList_MenuStrip_Enregistrer.Name = "ToDoList_MenuStrip_Enregistrer"
        Me.ToDoList_MenuStrip_Enregistrer.Size = New System.Drawing.Size(92, 24)
        Me.ToDoList_MenuStrip_Enregistrer.Text = "Enregistrer"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(47, 24)
        Me.TestToolStripMenuItem.Text = "Test"
        '
        'Test2ToolStripMenuItem
        '
        Me.Test2ToolStripMenuItem.Name = "Test2ToolStripMenuItem"
        Me.Test2ToolStripMenuItem.Size = New System.Drawing.Size(55, 24)
        Me.Test2ToolStripMenuItem.Text = "Test2"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(156, 24)
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        'TabControl_Main
        '
        Me.TabControl_Main.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl_Main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Main.Controls.Add(Me.TabPage3)
        Me.TabControl_Main.Controls.Add(Me.TabPage7)
        Me.TabControl_Main.Controls.Add(Me.TabPage10)
        Me.TabControl_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_Main.ItemSize = New System.Drawing.Size(25, 30)
        Me.TabControl_Main.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Main.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_Main.Multiline = True
        Me.TabControl_Main.Name = "TabControl_Main"
        Me.TabControl_Main.SelectedIndex = 0
        Me.TabControl_Main.Size = New System.Drawing.Size(1054, 624)
        Me.TabControl_Main.TabIndex = 2
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SplitContainer_Main_Periodes)
        Me.TabPage3.Location = New System.Drawing.Point(34, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1016, 616)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "Périodes"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SplitContainer_Main_Periodes
        '
        Me.SplitContainer_Main_Periodes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer_Main_Periodes.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer_Main_Periodes.Name = "SplitContainer_Main_Periodes"
        Me.SplitContainer_Main_Periodes.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer_Main_Periodes.Panel1
        '
        Me.SplitContainer_Main_Periodes.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer_Main_Periodes.Panel1.Controls.Add(Me.ADGV_Periodes)
        Me.SplitContainer_Main_Periodes.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SplitContainer_Main_Periodes.Panel2
        '
        Me.SplitContainer_Main_Periodes.Panel2.Controls.Add(Me.TabControl_Periodes)
        Me.SplitContainer_Main_Periodes.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer_Main_Periodes.Size = New System.Drawing.Size(1010, 610)
        Me.SplitContainer_Main_Periodes.SplitterDistance = 139
        Me.SplitContainer_Main_Periodes.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 25)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Périodes"
        '
        'ADGV_Periodes
        '
        Me.ADGV_Periodes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADGV_Periodes.AutoGenerateColumns = False
        Me.ADGV_Periodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Periodes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL114FLD001Column, Me.TBL114FLD002Column, Me.TBL114FLD003Column, Me.TBL114FLD004Column, Me.TBL114FLD005Column, Me.TBL114FLD006Column, Me.TBL114FLD007Column})
        Me.ADGV_Periodes.DataSource = Me.TBL114BindingSource
        Me.ADGV_Periodes.FilterAndSortEnabled = True
        Me.ADGV_Periodes.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Periodes.Location = New System.Drawing.Point(3, 31)
        Me.ADGV_Periodes.Name = "ADGV_Periodes"
        Me.ADGV_Periodes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Periodes.Size = New System.Drawing.Size(1004, 105)
        Me.ADGV_Periodes.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Periodes.TabIndex = 0
        '
        'TBL114FLD001Column
        '
        Me.TBL114FLD001Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL114FLD001Column.DataPropertyName = "TBL114FLD001"
        Me.TBL114FLD001Column.DataSource = Me.TBL001BindingSource
        Me.TBL114FLD001Column.DisplayMember = "MOIS_LIBELLE"
        Me.TBL114FLD001Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL114FLD001Column.HeaderText = "Mois"
        Me.TBL114FLD001Column.MinimumWidth = 22
        Me.TBL114FLD001Column.Name = "TBL114FLD001Column"
        Me.TBL114FLD001Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL114FLD001Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL114FLD001Column.ValueMember = "MOIS_ID"
        Me.TBL114FLD001Column.Width = 62
        '
        'TBL001BindingSource
        '
        Me.TBL001BindingSource.DataMember = "TBL001"
        Me.TBL001BindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'BELVIBEXDataSet
        '
        Me.BELVIBEXDataSet.DataSetName = "BELVIBEXDataSet"
        Me.BELVIBEXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBL114FLD002Column
        '
        Me.TBL114FLD002Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL114FLD002Column.DataPropertyName = "TBL114FLD002"
        Me.TBL114FLD002Column.FillWeight = 200.0!
        Me.TBL114FLD002Column.HeaderText = "Notes"
        Me.TBL114FLD002Column.MinimumWidth = 22
        Me.TBL114FLD002Column.Name = "TBL114FLD002Column"
        Me.TBL114FLD002Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL114FLD002Column.Width = 200
        '
        'TBL114FLD003Column
        '
        Me.TBL114FLD003Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL114FLD003Column.DataPropertyName = "TBL114FLD003"
        Me.TBL114FLD003Column.HeaderText = "AjoutAuteur"
        Me.TBL114FLD003Column.MinimumWidth = 22
        Me.TBL114FLD003Column.Name = "TBL114FLD003Column"
        Me.TBL114FLD003Column.ReadOnly = True
        Me.TBL114FLD003Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL114FLD003Column.Width = 101
        '
        'TBL114FLD004Column
        '
        Me.TBL114FLD004Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL114FLD004Column.DataPropertyName = "TBL114FLD004"
        Me.TBL114FLD004Column.HeaderText = "AjoutDate"
        Me.TBL114FLD004Column.MinimumWidth = 22
        Me.TBL114FLD004Column.Name = "TBL114FLD004Column"
        Me.TBL114FLD004Column.ReadOnly = True
        Me.TBL114FLD004Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL114FLD004Column.Width = 92
        '
        'TBL114FLD005Column
        '
        Me.TBL114FLD005Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL114FLD005Column.DataPropertyName = "TBL114FLD005"
        Me.TBL114FLD005Column.HeaderText = "Clos"
        Me.TBL114FLD005Column.MinimumWidth = 22
        Me.TBL114FLD005Column.Name = "TBL114FLD005Column"
        Me.TBL114FLD005Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL114FLD005Column.Width = 60
        '
        'TBL114FLD006Column
        '
        Me.TBL114FLD006Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL114FLD006Column.DataPropertyName = "TBL114FLD006"
        Me.TBL114FLD006Column.HeaderText = "ClosAuteur"
        Me.TBL114FLD006Column.MinimumWidth = 22
        Me.TBL114FLD006Column.Name = "TBL114FLD006Column"
        Me.TBL114FLD006Column.ReadOnly = True
        Me.TBL114FLD006Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL114FLD006Column.Width = 98
        '
        'TBL114FLD007Column
        '
        Me.TBL114FLD007Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL114FLD007Column.DataPropertyName = "TBL114FLD007"
        Me.TBL114FLD007Column.HeaderText = "ClosDate"
        Me.TBL114FLD007Column.MinimumWidth = 22
        Me.TBL114FLD007Column.Name = "TBL114FLD007Column"
        Me.TBL114FLD007Column.ReadOnly = True
        Me.TBL114FLD007Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL114FLD007Column.Width = 89
        '
        'TBL114BindingSource
        '
        Me.TBL114BindingSource.DataMember = "TBL114"
        Me.TBL114BindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'TabControl_Periodes
        '
        Me.TabControl_Periodes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl_Periodes.Controls.Add(Me.TabPage_Periodes_Item1)
        Me.TabControl_Periodes.Controls.Add(Me.TabPage_Periodes_Item2)
        Me.TabControl_Periodes.Controls.Add(Me.TabPage_Periodes_Item3)
        Me.TabControl_Periodes.Controls.Add(Me.TabPage_Periodes_Item4)
        Me.TabControl_Periodes.Controls.Add(Me.TabPage_Periodes_Item5)
        Me.TabControl_Periodes.Controls.Add(Me.TabPage_Periodes_Item9)
        Me.TabControl_Periodes.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl_Periodes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_Periodes.ItemSize = New System.Drawing.Size(150, 30)
        Me.TabControl_Periodes.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_Periodes.Name = "TabControl_Periodes"
        Me.TabControl_Periodes.SelectedIndex = 0
        Me.TabControl_Periodes.Size = New System.Drawing.Size(1008, 393)
        Me.TabControl_Periodes.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl_Periodes.TabIndex = 0
        '
        'TabPage_Periodes_Item1
        '
        Me.TabPage_Periodes_Item1.Controls.Add(Me.SplitContainer3)
        Me.TabPage_Periodes_Item1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage_Periodes_Item1.Name = "TabPage_Periodes_Item1"
        Me.TabPage_Periodes_Item1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Periodes_Item1.Size = New System.Drawing.Size(1000, 355)
        Me.TabPage_Periodes_Item1.TabIndex = 0
        Me.TabPage_Periodes_Item1.Text = "Item1"
        Me.TabPage_Periodes_Item1.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label6)
        Me.SplitContainer3.Panel1.Controls.Add(Me.ADGV_Periodes_C1O)
        Me.SplitContainer3.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer3.Panel2.Controls.Add(Me.ADGV_Periodes_C1C)
        Me.SplitContainer3.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer3.Size = New System.Drawing.Size(994, 349)
        Me.SplitContainer3.SplitterDistance = 169
        Me.SplitContainer3.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Tâches En-Cours :"
        '
        'ADGV_Periodes_C1O
        '
        Me.ADGV_Periodes_C1O.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADGV_Periodes_C1O.AutoGenerateColumns = False
        Me.ADGV_Periodes_C1O.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Periodes_C1O.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL116FLD001C1OColumn, Me.TBL116FLD002C1OColumn, Me.TBL116FLD003C1OColumn, Me.TBL116FLD004C1OColumn, Me.TBL116FLD005C1OColumn, Me.TBL116FLD025C1OColumn, Me.TBL116FLD006C1OColumn, Me.TBL116FLD007C1OColumn, Me.TBL116FLD008C1OColumn, Me.TBL116FLD009C1OColumn, Me.TBL116FLD010C1OColumn, Me.TBL116FLD011C1OColumn, Me.TBL116FLD012C1OColumn, Me.TBL116FLD013C1OColumn, Me.TBL116FLD015C1OColumn, Me.TBL116FLD014C1OColumn, Me.TBL116FLD016C1OColumn, Me.TBL116FLD017C1OColumn, Me.TBL116FLD018C1OColumn, Me.TBL116FLD019C1OColumn, Me.TBL116FLD020C1OColumn, Me.TBL116FLD021C1OColumn, Me.TBL116FLD023C1OColumn, Me.TBL116FLD024C1OColumn})
        Me.ADGV_Periodes_C1O.DataSource = Me.FKTBL114TBL116C1OBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ADGV_Periodes_C1O.DefaultCellStyle = DataGridViewCellStyle19
        Me.ADGV_Periodes_C1O.FilterAndSortEnabled = True
        Me.ADGV_Periodes_C1O.FilterStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Periodes_C1O.Location = New System.Drawing.Point(3, 25)
        Me.ADGV_Periodes_C1O.Name = "ADGV_Periodes_C1O"
        Me.ADGV_Periodes_C1O.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ADGV_Periodes_C1O.Size = New System.Drawing.Size(989, 141)
        Me.ADGV_Periodes_C1O.SortStringChangedInvokeBeforeDatasourceUpdate = True
        Me.ADGV_Periodes_C1O.TabIndex = 0
        '
        'TBL110CAPTIONBindingSource
        '
        Me.TBL110CAPTIONBindingSource.DataMember = "TBL110_CAPTION"
        Me.TBL110CAPTIONBindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'FKTBL114TBL116C1OBindingSource
        '
        ' DataSource first: Mono's BindingSource drops a relation DataMember given before its DataSource.
        Me.FKTBL114TBL116C1OBindingSource.DataSource = Me.TBL114BindingSource
        Me.FKTBL114TBL116C1OBindingSource.DataMember = "FK_TBL114_TBL116C1O"
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Tâches Clôturées :"
        '
        'ADGV_Periodes_C1C
        '
        Me.ADGV_Periodes_C1C.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADGV_Periodes_C1C.AutoGenerateColumns = False
        Me.ADGV_Periodes_C1C.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ADGV_Periodes_C1C.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TBL116FLD001C1CColumn, Me.TBL116FLD002C1CColumn, Me.TBL116FLD003C1CColumn, Me.TBL116FLD004C1CColumn, Me.TBL116FLD005C1CColumn, Me.TBL116FLD025C1CColumn, Me.TBL116FLD006C1CColumn, Me.TBL116FLD007C1CColumn, Me.TBL116FLD008C1CColumn, Me.TBL116FLD009C1CColumn, Me.TBL116FLD010C1CColumn, Me.TBL116FLD011C1CColumn, Me.TBL116FLD012C1CColumn, Me.TBL116FLD013C1CColumn, Me.TBL116FLD014C1CColumn, Me.TBL116FLD015C1CColumn, Me.TBL116FLD016C1CColumn, Me.TBL116FLD018C1CColumn, Me.TBL116FLD017C1CColumn, Me.TBL116FLD019C1CColumn, Me.TBL116FLD020C1CColumn, Me.TBL116FLD021C1CColumn, Me.TBL116FLD023C1CColumn, Me.TBL116FLD024C1CColumn})
        Me.ADGV_Periodes_C1C.DataSource = Me.FKTBL114TBL116C1CBindingSource
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
