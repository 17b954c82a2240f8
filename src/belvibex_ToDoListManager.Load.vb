' Sets up the main to-do list form when it first loads. It fills the tables of BELVIBEXDataSet
' from the database, maximizes the window and fixes four split containers at a 25-pixel first
' panel. It then sets the on-screen order and visibility of the columns in each grid, and binds
' combo-box columns to lookup tables through BindingSource objects over the same dataset, so each
' cell stores a key value but shows a caption. Several BindingSources are shared by columns of
' different grids. Last, it names the period tabs from queries, each guarded on its own, and reads
' the row counts of the two period grids after all the fills.
Option Strict Off
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices.ComTypes
Imports AdvancedDataGridView
Imports Ionic.Zip
Imports System.Security.Cryptography

Partial Public Class belvibex_ToDoListManager
    Inherits Form

    ''' <summary>
    ''' Runs once when the form first loads, on the UI thread, so every database round trip below
    ''' delays the first display of the window. An exception from any step outside the Try blocks
    ''' ends the handler early, and the grids and lookups after that step are left unarranged and
    ''' unbound.
    ''' </summary>
    Private Sub belvibex_ToDoListManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Chargement initial des définitions de colonnes de travail
        'Holidays
        Me.TBL000TableAdapter.Fill(Me.BELVIBEXDataSet.TBL000)
        'Users
        Me.TBL001TableAdapter.Fill(Me.BELVIBEXDataSet.TBL001)
        'Pardivers groupés
        Me.TBL101TableAdapter.Fill(Me.BELVIBEXDataSet.TBL101)
        'Pardivers
        Me.TBL102TableAdapter.Fill(Me.BELVIBEXDataSet.TBL102)
        'Pardivers Liste
        Me.TBL103TableAdapter.Fill(Me.BELVIBEXDataSet.TBL103)
        ' These fills carry no label; each loads one DataTable of BELVIBEXDataSet before any
        ' column below is arranged or bound.
        Me.TBL105TableAdapter.Fill(Me.BELVIBEXDataSet.TBL105)
        Me.TBL106TableAdapter.Fill(Me.BELVIBEXDataSet.TBL106)
        Me.TBL110TableAdapter.Fill(Me.BELVIBEXDataSet.TBL110)
        Me.TBL113TableAdapter.Fill(Me.BELVIBEXDataSet.TBL113)
        Me.TBL114TableAdapter.Fill(Me.BELVIBEXDataSet.TBL114)
        Me.TBL120TableAdapter.Fill(Me.BELVIBEXDataSet.TBL120)
        ' TBL116C1O and TBL116C1C are separate DataTables, and the two period grids below use the
        ' matching column-name suffixes C1O and C1C.
        Me.TBL116C1OTableAdapter.Fill(Me.BELVIBEXDataSet.TBL116C1O)
        Me.TBL116C1CTableAdapter.Fill(Me.BELVIBEXDataSet.TBL116C1C)
        Me.TBL103_EXERCTYPETableAdapter.Fill(Me.BELVIBEXDataSet.TBL103_EXERCTYPE)
        Me.TBL103_IDTYPETableAdapter.Fill(Me.BELVIBEXDataSet.TBL103_IDTYPE)
        Me.TBL103_PERFIXETableAdapter.Fill(Me.BELVIBEXDataSet.TBL103_PERFIXE)
        ' TBL103_IMPOTTAXE is loaded here and again further down by a new adapter with
        ' ClearBeforeFill set, so the second load replaces these rows instead of adding to them.
        Me.TBL103_IMPOTTAXETableAdapter.Fill(Me.BELVIBEXDataSet.TBL103_IMPOTTAXE)

        'Form Size
        MyBase.WindowState = FormWindowState.Maximized

        '
        SplitContainer_Main.SplitterDistance = 25
        ' IsSplitterFixed stops the user from dragging the splitter, so the first panel stays at
        ' the 25 pixels just set; the same pair of settings is repeated for three more split
        ' containers.
        SplitContainer_Main.IsSplitterFixed = True
        '
        SplitContainer_Main_Clients.SplitterDistance = 25
        SplitContainer_Main_Clients.IsSplitterFixed = True
        '
        SplitContainer_Main_Clients_SousClients_Details.SplitterDistance = 25
        SplitContainer_Main_Clients_SousClients_Details.IsSplitterFixed = True
        '
        SplitContainer_Main_Parameters.SplitterDistance = 25
        SplitContainer_Main_Parameters.IsSplitterFixed = True

        'Profil Utilisateur DataGrid

        ADGV_Users.Columns("TBL101FLD001Column").DisplayIndex = 0
        ' Setting DisplayIndex in ascending order from 0 gives the listed order on screen: each
        ' assignment moves one column into its slot and shifts only the columns not yet placed. A
        ' column name that the grid doesn't have makes the lookup fail, and the handler stops with
        ' an exception. FLD006 here becomes a combo column bound to TBL103_PROFIL further down.
        ADGV_Users.Columns("TBL101FLD002Column").DisplayIndex = 1
        ADGV_Users.Columns("TBL101FLD003Column").DisplayIndex = 2
        ADGV_Users.Columns("TBL101FLD004Column").DisplayIndex = 3
        ADGV_Users.Columns("TBL101FLD005Column").DisplayIndex = 4
        ADGV_Users.Columns("TBL101FLD006Column").DisplayIndex = 5
        ADGV_Users.Columns("TBL101FLD007Column").DisplayIndex = 6
        ' Hiding a column only removes it from view; it keeps slot 0, and its cell values still
        ' travel with each row.
        ADGV_Users.Columns("TBL101FLD001Column").Visible = False

        'Pardivers GROUPES DataGrid
        ADGV_Pardivers.Columns("TBL102FLD001Column").DisplayIndex = 0
        ' FLD001 is placed first and then hidden, as in the users grid, which leaves FLD002 and
        ' FLD003 visible.
        ADGV_Pardivers.Columns("TBL102FLD002Column").DisplayIndex = 1
        ADGV_Pardivers.Columns("TBL102FLD003Column").DisplayIndex = 2
        ADGV_Pardivers.Columns("TBL102FLD001Column").Visible = False


        'Pardivers LISTE DataGrid
        ADGV_Pardivers_Liste.Columns("TBL103FLD001Column").DisplayIndex = 0
        ADGV_Pardivers_Liste.Columns("TBL103FLD002Column").DisplayIndex = 1
        ADGV_Pardivers_Liste.Columns("TBL103FLD003Column").DisplayIndex = 2
        ADGV_Pardivers_Liste.Columns("TBL103FLD004Column").DisplayIndex = 3
        ADGV_Pardivers_Liste.Columns("TBL103FLD001Column").Visible = False
        ' Of the four columns placed here, only FLD003 and FLD004 stay visible.
        ADGV_Pardivers_Liste.Columns("TBL103FLD002Column").Visible = False

        'Templates Dossiers DataGrid
        ADGV_DossiersTemplates.Columns("TBL105FLD001Column").DisplayIndex = 0
        ' FLD002, FLD007 and FLD008 of this grid become combo columns further down; their order
        ' here only sets where they appear.
        ADGV_DossiersTemplates.Columns("TBL105FLD002Column").DisplayIndex = 1
        ' FLD014 is pulled into slot 2, between FLD002 and FLD003, so FLD003 through FLD013 land
        ' in slots 3 to 13 instead of 2 to 12.
        ADGV_DossiersTemplates.Columns("TBL105FLD014Column").DisplayIndex = 2
        ADGV_DossiersTemplates.Columns("TBL105FLD003Column").DisplayIndex = 3
        ADGV_DossiersTemplates.Columns("TBL105FLD004Column").DisplayIndex = 4
        ADGV_DossiersTemplates.Columns("TBL105FLD005Column").DisplayIndex = 5
        ADGV_DossiersTemplates.Columns("TBL105FLD006Column").DisplayIndex = 6
        ADGV_DossiersTemplates.Columns("TBL105FLD007Column").DisplayIndex = 7
        ADGV_DossiersTemplates.Columns("TBL105FLD008Column").DisplayIndex = 8
        ADGV_DossiersTemplates.Columns("TBL105FLD009Column").DisplayIndex = 9
        ADGV_DossiersTemplates.Columns("TBL105FLD010Column").DisplayIndex = 10
        ADGV_DossiersTemplates.Columns("TBL105FLD011Column").DisplayIndex = 11
        ADGV_DossiersTemplates.Columns("TBL105FLD012Column").DisplayIndex = 12
        ADGV_DossiersTemplates.Columns("TBL105FLD013Column").DisplayIndex = 13

        'Templates Dossiers_Tasks DataGrid
        ADGV_DossiersTemplates_Tasks.Columns("TBL106FLD001Column").DisplayIndex = 0
        ' FLD004 to FLD006 here are bound to the TBL108 lookup further down, and FLD001 and FLD002
        ' are hidden at the end of this block.
        ADGV_DossiersTemplates_Tasks.Columns("TBL106FLD002Column").DisplayIndex = 1
        ADGV_DossiersTemplates_Tasks.Columns("TBL106FLD003Column").DisplayIndex = 2
        ADGV_DossiersTemplates_Tasks.Columns("TBL106FLD004Column").DisplayIndex = 3
        ADGV_DossiersTemplates_Tasks.Columns("TBL106FLD005Column").DisplayIndex = 4
        ADGV_DossiersTemplates_Tasks.Columns("TBL106FLD006Column").DisplayIndex = 5
        ADGV_DossiersTemplates_Tasks.Columns("TBL106FLD001Column").Visible = False
        ADGV_DossiersTemplates_Tasks.Columns("TBL106FLD002Column").Visible = False

        'Clients DataGrid
        ADGV_Clients.Columns("TBL110FLD001Column").DisplayIndex = 0
        ' FLD003, FLD011, FLD012, FLD014 and FLD015 become combo columns bound further down. With
        ' FLD001 hidden, FLD002 is the leftmost visible column of the twenty placed here.
        ADGV_Clients.Columns("TBL110FLD002Column").DisplayIndex = 1
        ADGV_Clients.Columns("TBL110FLD003Column").DisplayIndex = 2
        ADGV_Clients.Columns("TBL110FLD004Column").DisplayIndex = 3
        ADGV_Clients.Columns("TBL110FLD005Column").DisplayIndex = 4
        ADGV_Clients.Columns("TBL110FLD006Column").DisplayIndex = 5
        ADGV_Clients.Columns("TBL110FLD007Column").DisplayIndex = 6
        ADGV_Clients.Columns("TBL110FLD008Column").DisplayIndex = 7
        ADGV_Clients.Columns("TBL110FLD009Column").DisplayIndex = 8
        ADGV_Clients.Columns("TBL110FLD010Column").DisplayIndex = 9
        ADGV_Clients.Columns("TBL110FLD011Column").DisplayIndex = 10
        ADGV_Clients.Columns("TBL110FLD012Column").DisplayIndex = 11
        ADGV_Clients.Columns("TBL110FLD013Column").DisplayIndex = 12
        ADGV_Clients.Columns("TBL110FLD014Column").DisplayIndex = 13
        ADGV_Clients.Columns("TBL110FLD015Column").DisplayIndex = 14
        ADGV_Clients.Columns("TBL110FLD016Column").DisplayIndex = 15
        ADGV_Clients.Columns("TBL110FLD017Column").DisplayIndex = 16
        ADGV_Clients.Columns("TBL110FLD018Column").DisplayIndex = 17
        ADGV_Clients.Columns("TBL110FLD019Column").DisplayIndex = 18
        ADGV_Clients.Columns("TBL110FLD020Column").DisplayIndex = 19
        ADGV_Clients.Columns("TBL110FLD001Column").Visible = False

        'Periodes IRC DataGrid
        ADGV_Periodes.Columns("TBL114FLD001Column").DisplayIndex = 0
        ADGV_Periodes.Columns("TBL114FLD002Column").DisplayIndex = 1
        ADGV_Periodes.Columns("TBL114FLD003Column").DisplayIndex = 2
        ADGV_Periodes.Columns("TBL114FLD004Column").DisplayIndex = 3
        ADGV_Periodes.Columns("TBL114FLD005Column").DisplayIndex = 4
        ADGV_Periodes.Columns("TBL114FLD006Column").DisplayIndex = 5
        ADGV_Periodes.Columns("TBL114FLD007Column").DisplayIndex = 6

        'Periodes C1O (never closed) DataGrid //Tab n°0
        ADGV_Periodes_C1O.Columns("TBL116FLD001C1OColumn").DisplayIndex = 0
        ' FLD025 is placed in slot 3, ahead of FLD004, and two pairs are swapped out of numeric
        ' order: FLD015 comes before FLD014 and FLD018 before FLD017. Any column not named here
        ' keeps whatever position remains after these 24 assignments.
        ADGV_Periodes_C1O.Columns("TBL116FLD002C1OColumn").DisplayIndex = 1
        ADGV_Periodes_C1O.Columns("TBL116FLD003C1OColumn").DisplayIndex = 2
        ADGV_Periodes_C1O.Columns("TBL116FLD025C1OColumn").DisplayIndex = 3
        ADGV_Periodes_C1O.Columns("TBL116FLD004C1OColumn").DisplayIndex = 4
        ADGV_Periodes_C1O.Columns("TBL116FLD005C1OColumn").DisplayIndex = 5
        ADGV_Periodes_C1O.Columns("TBL116FLD006C1OColumn").DisplayIndex = 6
        ADGV_Periodes_C1O.Columns("TBL116FLD007C1OColumn").DisplayIndex = 7
        ADGV_Periodes_C1O.Columns("TBL116FLD008C1OColumn").DisplayIndex = 8
        ADGV_Periodes_C1O.Columns("TBL116FLD009C1OColumn").DisplayIndex = 9
        ADGV_Periodes_C1O.Columns("TBL116FLD010C1OColumn").DisplayIndex = 10
        ADGV_Periodes_C1O.Columns("TBL116FLD011C1OColumn").DisplayIndex = 11
        ADGV_Periodes_C1O.Columns("TBL116FLD012C1OColumn").DisplayIndex = 12
        ADGV_Periodes_C1O.Columns("TBL116FLD013C1OColumn").DisplayIndex = 13
        ADGV_Periodes_C1O.Columns("TBL116FLD015C1OColumn").DisplayIndex = 14
        ADGV_Periodes_C1O.Columns("TBL116FLD014C1OColumn").DisplayIndex = 15
        ADGV_Periodes_C1O.Columns("TBL116FLD016C1OColumn").DisplayIndex = 16
        ADGV_Periodes_C1O.Columns("TBL116FLD018C1OColumn").DisplayIndex = 17
        ADGV_Periodes_C1O.Columns("TBL116FLD017C1OColumn").DisplayIndex = 18
        ADGV_Periodes_C1O.Columns("TBL116FLD019C1OColumn").DisplayIndex = 19
        ADGV_Periodes_C1O.Columns("TBL116FLD020C1OColumn").DisplayIndex = 20
        ADGV_Periodes_C1O.Columns("TBL116FLD021C1OColumn").DisplayIndex = 21
        ADGV_Periodes_C1O.Columns("TBL116FLD023C1OColumn").DisplayIndex = 22
        ADGV_Periodes_C1O.Columns("TBL116FLD024C1OColumn").DisplayIndex = 23
        ' Four of the first six slots are hidden, so FLD001 and FLD025 are the first two visible
        ' columns, followed by FLD006.
        ADGV_Periodes_C1O.Columns("TBL116FLD002C1OColumn").Visible = False
        ADGV_Periodes_C1O.Columns("TBL116FLD003C1OColumn").Visible = False
        ADGV_Periodes_C1O.Columns("TBL116FLD004C1OColumn").Visible = False
        ADGV_Periodes_C1O.Columns("TBL116FLD005C1OColumn").Visible = False

        'Periodes C1C (Closed) DataGrid
        ADGV_Periodes_C1C.Columns("TBL116FLD001C1CColumn").DisplayIndex = 0
        ' This grid repeats the C1O layout and hidden set slot for slot; a change to one grid's
        ' arrangement needs the same change in the other to keep both laid out alike.
        ADGV_Periodes_C1C.Columns("TBL116FLD002C1CColumn").DisplayIndex = 1
        ADGV_Periodes_C1C.Columns("TBL116FLD003C1CColumn").DisplayIndex = 2
        ADGV_Periodes_C1C.Columns("TBL116FLD025C1CColumn").DisplayIndex = 3
        ADGV_Periodes_C1C.Columns("TBL116FLD004C1CColumn").DisplayIndex = 4
        ADGV_Periodes_C1C.Columns("TBL116FLD005C1CColumn").DisplayIndex = 5
        ADGV_Periodes_C1C.Columns("TBL116FLD006C1CColumn").DisplayIndex = 6
        ADGV_Periodes_C1C.Columns("TBL116FLD007C1CColumn").DisplayIndex = 7
        ADGV_Periodes_C1C.Columns("TBL116FLD008C1CColumn").DisplayIndex = 8
        ADGV_Periodes_C1C.Columns("TBL116FLD009C1CColumn").DisplayIndex = 9
        ADGV_Periodes_C1C.Columns("TBL116FLD010C1CColumn").DisplayIndex = 10
        ADGV_Periodes_C1C.Columns("TBL116FLD011C1CColumn").DisplayIndex = 11
        ADGV_Periodes_C1C.Columns("TBL116FLD012C1CColumn").DisplayIndex = 12
        ADGV_Periodes_C1C.Columns("TBL116FLD013C1CColumn").DisplayIndex = 13
        ADGV_Periodes_C1C.Columns("TBL116FLD015C1CColumn").DisplayIndex = 14
        ADGV_Periodes_C1C.Columns("TBL116FLD014C1CColumn").DisplayIndex = 15
        ADGV_Periodes_C1C.Columns("TBL116FLD016C1CColumn").DisplayIndex = 16
        ADGV_Periodes_C1C.Columns("TBL116FLD018C1CColumn").DisplayIndex = 17
        ADGV_Periodes_C1C.Columns("TBL116FLD017C1CColumn").DisplayIndex = 18
        ADGV_Periodes_C1C.Columns("TBL116FLD019C1CColumn").DisplayIndex = 19
        ADGV_Periodes_C1C.Columns("TBL116FLD020C1CColumn").DisplayIndex = 20
        ADGV_Periodes_C1C.Columns("TBL116FLD021C1CColumn").DisplayIndex = 21
        ADGV_Periodes_C1C.Columns("TBL116FLD023C1CColumn").DisplayIndex = 22
        ADGV_Periodes_C1C.Columns("TBL116FLD024C1CColumn").DisplayIndex = 23
        ADGV_Periodes_C1C.Columns("TBL116FLD002C1CColumn").Visible = False
        ADGV_Periodes_C1C.Columns("TBL116FLD003C1CColumn").Visible = False
        ADGV_Periodes_C1C.Columns("TBL116FLD004C1CColumn").Visible = False
        ADGV_Periodes_C1C.Columns("TBL116FLD005C1CColumn").Visible = False

        'Templates Clients DataGrid
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD001Column").DisplayIndex = 0
        ' Eleven columns in numeric order; FLD003, FLD005 and FLD006 are bound to lookups further
        ' down in this handler.
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD002Column").DisplayIndex = 1
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD003Column").DisplayIndex = 2
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD004Column").DisplayIndex = 3
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD005Column").DisplayIndex = 4
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD006Column").DisplayIndex = 5
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD007Column").DisplayIndex = 6
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD008Column").DisplayIndex = 7
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD009Column").DisplayIndex = 8
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD010Column").DisplayIndex = 9
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD011Column").DisplayIndex = 10
        ' With FLD001 and FLD002 hidden, FLD003, which shows TBL105_LIB captions, is the first
        ' visible column.
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD001Column").Visible = False
        ADGV_Clients_TasksTemplate.Columns("TBL120FLD002Column").Visible = False

        'Clients Tasks Specific DataGrid
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD001Column").DisplayIndex = 0
        ' FLD016 is moved into slot 3, ahead of FLD004, which puts FLD004 through FLD015 in slots
        ' 4 to 15. FLD003, FLD005 to FLD007, FLD009 and FLD010 become combo columns further down.
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD002Column").DisplayIndex = 1
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD003Column").DisplayIndex = 2
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD016Column").DisplayIndex = 3
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD004Column").DisplayIndex = 4
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD005Column").DisplayIndex = 5
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD006Column").DisplayIndex = 6
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD007Column").DisplayIndex = 7
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD008Column").DisplayIndex = 8
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD009Column").DisplayIndex = 9
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD010Column").DisplayIndex = 10
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD011Column").DisplayIndex = 11
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD012Column").DisplayIndex = 12
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD013Column").DisplayIndex = 13
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD014Column").DisplayIndex = 14
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD015Column").DisplayIndex = 15
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD001Column").Visible = False
        ADGV_Clients_TasksSpecific.Columns("TBL113FLD002Column").Visible = False


        'NEW WAY 12/04/2023
        '1) LOADING COMBOBOX DATA SOURCE
        'Setting clear before fill property
        'NOTA , Ne semble pas suffire si la table "maille" a été chargée avant le DataGrid.

        Dim xBS_PROFIL As New BindingSource

        ' Each lookup below follows the same steps: a new adapter, ClearBeforeFill set so a table
        ' that already holds rows is emptied before reloading rather than having rows appended, a
        ' fill into the shared dataset, and a BindingSource over that DataTable.
        Dim xTA_PROFIL As BELVIBEXDataSetTableAdapters.TBL103_PROFILTableAdapter
        xTA_PROFIL = New BELVIBEXDataSetTableAdapters.TBL103_PROFILTableAdapter
        xTA_PROFIL.ClearBeforeFill = True
        xTA_PROFIL.Fill(Me.BELVIBEXDataSet.TBL103_PROFIL)

        ' DataMember is set before DataSource; once DataSource is assigned, the BindingSource
        ' resolves the member name against BELVIBEXDataSet, so the name must match one of its
        ' tables.
        xBS_PROFIL.DataMember = "TBL103_PROFIL"
        xBS_PROFIL.DataSource = Me.BELVIBEXDataSet

        ' The combo column lists the rows of TBL103_PROFIL, shows TBL103FLD003 as text and stores
        ' TBL103FLD002 in the cell. A cell value that matches no TBL103FLD002 in the list makes
        ' the grid raise its DataError event instead of showing a caption.
        With TBL101FLD006Column
            .DataSource = xBS_PROFIL
            'Display Member
            .DisplayMember = "TBL103FLD003"
            'Value Member
            .ValueMember = "TBL103FLD002"
        End With


        ' Same steps as the profile lookup, with TBL103_PERTYPE feeding TBL110FLD003Column through
        ' the same display and value field names.
        Dim xBS_PERTYPE As New BindingSource
        Dim xTA_PERTYPE As BELVIBEXDataSetTableAdapters.TBL103_PERTYPETableAdapter
        xTA_PERTYPE = New BELVIBEXDataSetTableAdapters.TBL103_PERTYPETableAdapter
        xTA_PERTYPE.ClearBeforeFill = True
        xTA_PERTYPE.Fill(Me.BELVIBEXDataSet.TBL103_PERTYPE)

        xBS_PERTYPE.DataMember = "TBL103_PERTYPE"
        xBS_PERTYPE.DataSource = Me.BELVIBEXDataSet

        With TBL110FLD003Column
            .DataSource = xBS_PERTYPE
            'Display Member
            .DisplayMember = "TBL103FLD003"
            'Value Member
            .ValueMember = "TBL103FLD002"
        End With


        ' Same steps again, with TBL103_GRPDOS feeding TBL105FLD002Column.
        Dim xBS_GRPDOS As New BindingSource
        Dim xTA_GRPDOS As BELVIBEXDataSetTableAdapters.TBL103_GRPDOSTableAdapter
        xTA_GRPDOS = New BELVIBEXDataSetTableAdapters.TBL103_GRPDOSTableAdapter
        xTA_GRPDOS.ClearBeforeFill = True
        xTA_GRPDOS.Fill(Me.BELVIBEXDataSet.TBL103_GRPDOS)

        xBS_GRPDOS.DataMember = "TBL103_GRPDOS"
        xBS_GRPDOS.DataSource = Me.BELVIBEXDataSet

        With TBL105FLD002Column
            .DataSource = xBS_GRPDOS
            'Display Member
            .DisplayMember = "TBL103FLD003"
            'Value Member
            .ValueMember = "TBL103FLD002"
        End With


        ' xBS_LIB serves two columns, TBL113FLD003 and TBL120FLD003. Both store TBL105FLD001 and
        ' show TBL105FLD001_Caption, so any filter or sort placed on this BindingSource changes
        ' both drop-down lists at once.
        Dim xBS_LIB As New BindingSource
        Dim xTA_LIB_Client As BELVIBEXDataSetTableAdapters.TBL105_LIBTableAdapter
        xTA_LIB_Client = New BELVIBEXDataSetTableAdapters.TBL105_LIBTableAdapter
        xTA_LIB_Client.ClearBeforeFill = True
        xTA_LIB_Client.Fill(Me.BELVIBEXDataSet.TBL105_LIB)

        xBS_LIB.DataMember = "TBL105_LIB"
        xBS_LIB.DataSource = Me.BELVIBEXDataSet

        With TBL113FLD003Column
            .DataSource = xBS_LIB
            'Display Member
            .DisplayMember = "TBL105FLD001_Caption"
            'Value Member
            .ValueMember = "TBL105FLD001"
        End With

        With TBL120FLD003Column
            .DataSource = xBS_LIB
            'Display Member
            .DisplayMember = "TBL105FLD001_Caption"
            'Value Member
            .ValueMember = "TBL105FLD001"
        End With

        ' One BindingSource over TBL108 backs eight combo columns whose names start with TBL110,
        ' TBL113 and TBL106; each cell holds a TBL108FLD001 value and shows the matching
        ' TBL108FLD002 text.
        Dim xBS_108 As New BindingSource
        Dim xTA_108 As BELVIBEXDataSetTableAdapters.TBL108TableAdapter
        xTA_108 = New BELVIBEXDataSetTableAdapters.TBL108TableAdapter
        xTA_108.ClearBeforeFill = True
        xTA_108.Fill(Me.BELVIBEXDataSet.TBL108)

        xBS_108.DataMember = "TBL108"
        xBS_108.DataSource = Me.BELVIBEXDataSet

        With TBL110FLD011Column
            .DataSource = xBS_108
            .DisplayMember = "TBL108FLD002"
            .ValueMember = "TBL108FLD001"
        End With

        With TBL110FLD012Column
            .DataSource = xBS_108
            .DisplayMember = "TBL108FLD002"
            .ValueMember = "TBL108FLD001"
        End With

        With TBL113FLD005Column
            .DataSource = xBS_108
            .DisplayMember = "TBL108FLD002"
            .ValueMember = "TBL108FLD001"
        End With

        With TBL113FLD006Column
            .DataSource = xBS_108
            .DisplayMember = "TBL108FLD002"
            .ValueMember = "TBL108FLD001"
        End With

        With TBL113FLD007Column
            .DataSource = xBS_108
            .DisplayMember = "TBL108FLD002"
            .ValueMember = "TBL108FLD001"
        End With

        With TBL106FLD004Column
            .DataSource = xBS_108
            .DisplayMember = "TBL108FLD002"
            .ValueMember = "TBL108FLD001"
        End With

        With TBL106FLD005Column
            .DataSource = xBS_108
            .DisplayMember = "TBL108FLD002"
            .ValueMember = "TBL108FLD001"
        End With

        With TBL106FLD006Column
            .DataSource = xBS_108
            .DisplayMember = "TBL108FLD002"
            .ValueMember = "TBL108FLD001"
        End With

        ' TBL101_D feeds six columns. TBL101_C below uses the same field names, TBL101FLD001 and
        ' TBL101FLD002, but comes from a different table, so the two sets of columns can offer
        ' different choices.
        Dim xBS_D As New BindingSource
        Dim xTA_D As BELVIBEXDataSetTableAdapters.TBL101_DTableAdapter
        xTA_D = New BELVIBEXDataSetTableAdapters.TBL101_DTableAdapter
        xTA_D.ClearBeforeFill = True
        xTA_D.Fill(Me.BELVIBEXDataSet.TBL101_D)

        xBS_D.DataMember = "TBL101_D"
        xBS_D.DataSource = Me.BELVIBEXDataSet

        With TBL110FLD014Column
            .DataSource = xBS_D
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL113FLD009Column
            .DataSource = xBS_D
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        ' Both period grids get the same lookup on FLD012, which keeps their C1O and C1C columns
        ' showing the same captions for the same values.
        With TBL116FLD012C1OColumn
            .DataSource = xBS_D
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL116FLD012C1CColumn
            .DataSource = xBS_D
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL120FLD005Column
            .DataSource = xBS_D
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL105FLD007Column
            .DataSource = xBS_D
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        ' Mirrors the TBL101_D block column for column, each time on the next-numbered column:
        ' TBL110FLD015 beside TBL110FLD014, TBL113FLD010 beside FLD009, TBL116FLD013 beside
        ' FLD012, TBL120FLD006 beside FLD005 and TBL105FLD008 beside FLD007.
        Dim xBS_C As New BindingSource
        Dim xTA_C As BELVIBEXDataSetTableAdapters.TBL101_CTableAdapter
        xTA_C = New BELVIBEXDataSetTableAdapters.TBL101_CTableAdapter
        xTA_C.ClearBeforeFill = True
        xTA_C.Fill(Me.BELVIBEXDataSet.TBL101_C)

        xBS_C.DataMember = "TBL101_C"
        xBS_C.DataSource = Me.BELVIBEXDataSet

        With TBL110FLD015Column
            .DataSource = xBS_C
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL113FLD010Column
            .DataSource = xBS_C
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL116FLD013C1OColumn
            .DataSource = xBS_C
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL116FLD013C1CColumn
            .DataSource = xBS_C
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL120FLD006Column
            .DataSource = xBS_C
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        With TBL105FLD008Column
            .DataSource = xBS_C
            .DisplayMember = "TBL101FLD002"
            .ValueMember = "TBL101FLD001"
        End With

        ' TBL110_CAPTION exposes CLIENT_ID and CLIENT_CAPTION; the first column of both period
        ' grids stores CLIENT_ID and shows the caption.
        Dim xBS_CAPTION As New BindingSource
        Dim xTA_CAPTION As BELVIBEXDataSetTableAdapters.TBL110_CAPTIONTableAdapter
        xTA_CAPTION = New BELVIBEXDataSetTableAdapters.TBL110_CAPTIONTableAdapter
        xTA_CAPTION.ClearBeforeFill = True
        xTA_CAPTION.Fill(Me.BELVIBEXDataSet.TBL110_CAPTION)

        xBS_CAPTION.DataMember = "TBL110_CAPTION"
        xBS_CAPTION.DataSource = Me.BELVIBEXDataSet

        With TBL116FLD001C1OColumn
            .DataSource = xBS_CAPTION
            .DisplayMember = "CLIENT_CAPTION"
            .ValueMember = "CLIENT_ID"
        End With

        With TBL116FLD001C1CColumn
            .DataSource = xBS_CAPTION
            .DisplayMember = "CLIENT_CAPTION"
            .ValueMember = "CLIENT_ID"
        End With

        ' Unlike the other TBL103 lookups, which store TBL103FLD002, this one uses TBL103FLD004 as
        ' its value member, so FLD025 cells must hold FLD004 values to show a TBL103FLD003
        ' caption.
        Dim xBS_TAX As New BindingSource
        Dim xTA_TAX As BELVIBEXDataSetTableAdapters.TBL103_IMPOTTAXETableAdapter
        xTA_TAX = New BELVIBEXDataSetTableAdapters.TBL103_IMPOTTAXETableAdapter
        xTA_TAX.ClearBeforeFill = True
        xTA_TAX.Fill(Me.BELVIBEXDataSet.TBL103_IMPOTTAXE)

        xBS_TAX.DataMember = "TBL103_IMPOTTAXE"
        xBS_TAX.DataSource = Me.BELVIBEXDataSet
        With TBL116FLD025C1OColumn
            .DataSource = xBS_TAX
            .DisplayMember = "TBL103FLD003"
            .ValueMember = "TBL103FLD004"
        End With

        With TBL116FLD025C1CColumn
            .DataSource = xBS_TAX
            .DisplayMember = "TBL103FLD003"
            .ValueMember = "TBL103FLD004"
        End With


        'Categories de Période -Fonction SQL
        Dim xNoCategorie As String = ""
        ' Each NameOfCategorie call on this adapter below supplies the caption of one period tab.
        Dim xTA As New belviBex.BELVIBEXDataSetTableAdapters.QueriesTableAdapter

        Dim xCMaxCO As Integer = 0
        Dim xCMaxCC As Integer = 0

        'Dans la table C1O
        Try
            ' If this query throws, the Catch also skips the counting, so the first tab keeps the
            ' text it already had.
            xNoCategorie = xTA.NameOfCategorie1()
            ' Each count is the grid's RowCount minus one, and an empty grid would give -1; the
            ' counts reflect the rows at load time, and this handler sets the caption only once.
            xCMaxCO = ADGV_Periodes_C1O.RowCount - 1

            'Dans la table C1C
            xCMaxCC = ADGV_Periodes_C1C.RowCount - 1
            ' With 11 rows in the C1O grid and 6 in the C1C grid, the first tab reads the category
            ' name followed by 5/15, the C1C count over the sum of both.
            TabControl_Periodes.TabPages(0).Text = xNoCategorie & " " & xCMaxCC.ToString & "/" & (xCMaxCO + xCMaxCC).ToString

        Catch ex As Exception

        End Try

        ' Each tab caption has its own Try, so a failing query or a missing tab page leaves just
        ' that caption as it was, and the next one still runs.
        Try
            xNoCategorie = xTA.NameOfCategorie2()
            TabControl_Periodes.TabPages(1).Text = xNoCategorie
        Catch ex As Exception

        End Try

        Try
            xNoCategorie = xTA.NameOfCategorie3()
            TabControl_Periodes.TabPages(2).Text = xNoCategorie
        Catch ex As Exception

        End Try

        Try
            xNoCategorie = xTA.NameOfCategorie4()
            TabControl_Periodes.TabPages(3).Text = xNoCategorie
        Catch ex As Exception

        End Try

        Try
            xNoCategorie = xTA.NameOfCategorie5()
            TabControl_Periodes.TabPages(4).Text = xNoCategorie
        Catch ex As Exception

        End Try

        ' The sixth page gets a fixed caption outside any Try, so the TabControl must hold at
        ' least six pages, or the handler ends here with an exception.
        TabControl_Periodes.TabPages(5).Text = "Autres"

        'The end of changes 12/04/2023
    End Sub

End Class
