Partial Class belvibex_ToDoListManager
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle153 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle154 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle157 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle158 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle165 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle166 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "TBL110FLD015"
        Me.DataGridViewTextBoxColumn14.HeaderText = "TBL110FLD015"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "TBL114FLD001"
        Me.DataGridViewTextBoxColumn15.HeaderText = "TBL114FLD001"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 255
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 69
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "TBL114FLD002"
        Me.DataGridViewTextBoxColumn16.HeaderText = "TBL114FLD002"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "TBL114FLD003"
        DataGridViewCellStyle153.Format = "g"
        DataGridViewCellStyle153.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle153
        Me.DataGridViewTextBoxColumn17.HeaderText = "TBL114FLD003"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "TBL114FLD004"
        Me.DataGridViewTextBoxColumn18.HeaderText = "TBL114FLD004"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn18.Width = 83
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "TBL114FLD005"
        DataGridViewCellStyle154.Format = "g"
        DataGridViewCellStyle154.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle154
        Me.DataGridViewTextBoxColumn19.HeaderText = "TBL114FLD005"
        Me.DataGridViewTextBoxColumn19.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 75
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "TBL114FLD006"
        Me.DataGridViewTextBoxColumn20.HeaderText = "TBL114FLD006"
        Me.DataGridViewTextBoxColumn20.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "TBL114FLD007"
        Me.DataGridViewTextBoxColumn21.HeaderText = "TBL114FLD007"
        Me.DataGridViewTextBoxColumn21.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "TBL114FLD008"
        Me.DataGridViewTextBoxColumn22.HeaderText = "TBL114FLD008"
        Me.DataGridViewTextBoxColumn22.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TBL114FLD010"
        Me.DataGridViewTextBoxColumn23.HeaderText = "TBL114FLD010"
        Me.DataGridViewTextBoxColumn23.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "TBL114FLD011"
        DataGridViewCellStyle155.Format = "g"
        DataGridViewCellStyle155.NullValue = Nothing
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle155
        Me.DataGridViewTextBoxColumn24.HeaderText = "TBL114FLD011"
        Me.DataGridViewTextBoxColumn24.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "TBL115FLD001"
        Me.DataGridViewTextBoxColumn25.HeaderText = "TBL115FLD001"
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "TBL115FLD002"
        DataGridViewCellStyle156.Format = "g"
        DataGridViewCellStyle156.NullValue = Nothing
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle156
        Me.DataGridViewTextBoxColumn26.HeaderText = "TBL115FLD002"
        Me.DataGridViewTextBoxColumn26.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "TBL115FLD003"
        Me.DataGridViewTextBoxColumn27.HeaderText = "TBL115FLD003"
        Me.DataGridViewTextBoxColumn27.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 67
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "TBL115FLD004"
        Me.DataGridViewTextBoxColumn28.HeaderText = "TBL115FLD004"
        Me.DataGridViewTextBoxColumn28.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 43
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "TBL115FLD005"
        Me.DataGridViewTextBoxColumn29.HeaderText = "TBL115FLD005"
        Me.DataGridViewTextBoxColumn29.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn29.Visible = False
        Me.DataGridViewTextBoxColumn29.Width = 62
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "TBL115FLD006"
        Me.DataGridViewTextBoxColumn30.HeaderText = "TBL115FLD006"
        Me.DataGridViewTextBoxColumn30.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "TBL115FLD007"
        DataGridViewCellStyle157.Format = "d"
        DataGridViewCellStyle157.NullValue = Nothing
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle157
        Me.DataGridViewTextBoxColumn31.HeaderText = "TBL115FLD007"
        Me.DataGridViewTextBoxColumn31.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "TBL115FLD008"
        DataGridViewCellStyle158.Format = "d"
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle158
        Me.DataGridViewTextBoxColumn32.HeaderText = "TBL115FLD008"
        Me.DataGridViewTextBoxColumn32.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "TBL115FLD010"
        Me.DataGridViewTextBoxColumn33.HeaderText = "TBL115FLD010"
        Me.DataGridViewTextBoxColumn33.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "TBL115FLD011"
        Me.DataGridViewTextBoxColumn34.HeaderText = "TBL115FLD011"
        Me.DataGridViewTextBoxColumn34.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "TBL113FLD001"
        Me.DataGridViewTextBoxColumn35.HeaderText = "TBL113FLD001"
        Me.DataGridViewTextBoxColumn35.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "TBL113FLD002"
        DataGridViewCellStyle165.Format = "d"
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle165
        Me.DataGridViewTextBoxColumn36.HeaderText = "TBL113FLD002"
        Me.DataGridViewTextBoxColumn36.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "TBL113FLD003"
        Me.DataGridViewTextBoxColumn37.HeaderText = "TBL113FLD003"
        Me.DataGridViewTextBoxColumn37.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn37.Visible = False
        Me.DataGridViewTextBoxColumn37.Width = 93
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "TBL113FLD004"
        DataGridViewCellStyle166.Format = "d"
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle166
        Me.DataGridViewTextBoxColumn38.HeaderText = "TBL113FLD004"
        Me.DataGridViewTextBoxColumn38.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn38.Visible = False
        Me.DataGridViewTextBoxColumn38.Width = 83
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "TBL113FLD005"
        Me.DataGridViewTextBoxColumn39.HeaderText = "TBL113FLD005"
        Me.DataGridViewTextBoxColumn39.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "TBL113FLD006"
        Me.DataGridViewTextBoxColumn40.HeaderText = "TBL113FLD006"
        Me.DataGridViewTextBoxColumn40.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn40.Visible = False
        Me.DataGridViewTextBoxColumn40.Width = 77
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "TBL113FLD007"
        Me.DataGridViewTextBoxColumn41.HeaderText = "TBL113FLD007"
        Me.DataGridViewTextBoxColumn41.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn41.Visible = False
        Me.DataGridViewTextBoxColumn41.Width = 77
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "TBL113FLD008"
        Me.DataGridViewTextBoxColumn42.HeaderText = "TBL113FLD008"
        Me.DataGridViewTextBoxColumn42.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn42.Visible = False
        Me.DataGridViewTextBoxColumn42.Width = 58
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "TBL113FLD009"
        Me.DataGridViewTextBoxColumn43.HeaderText = "TBL113FLD009"
        Me.DataGridViewTextBoxColumn43.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "TBL113FLD010"
        Me.DataGridViewTextBoxColumn44.HeaderText = "TBL113FLD010"
        Me.DataGridViewTextBoxColumn44.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "TBL111FLD001"
        Me.DataGridViewTextBoxColumn45.HeaderText = "TBL111FLD001"
        Me.DataGridViewTextBoxColumn45.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "TBL111FLD002"
        Me.DataGridViewTextBoxColumn46.HeaderText = "TBL111FLD002"
        Me.DataGridViewTextBoxColumn46.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn46.Visible = False
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "TBL111FLD003"
        Me.DataGridViewTextBoxColumn47.HeaderText = "TBL111FLD003"
        Me.DataGridViewTextBoxColumn47.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn47.Visible = False
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "TBL111FLD004"
        Me.DataGridViewTextBoxColumn48.HeaderText = "TBL111FLD004"
        Me.DataGridViewTextBoxColumn48.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn48.Width = 60
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "TBL111FLD005"
        Me.DataGridViewTextBoxColumn49.HeaderText = "TBL111FLD005"
        Me.DataGridViewTextBoxColumn49.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn49.Visible = False
        Me.DataGridViewTextBoxColumn49.Width = 97
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "TBL111FLD006"
        Me.DataGridViewTextBoxColumn50.HeaderText = "TBL111FLD006"
        Me.DataGridViewTextBoxColumn50.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "TBL111FLD007"
        Me.DataGridViewTextBoxColumn51.HeaderText = "TBL111FLD007"
        Me.DataGridViewTextBoxColumn51.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn51.Visible = False
        Me.DataGridViewTextBoxColumn51.Width = 43
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "TBL111FLD008"
        Me.DataGridViewTextBoxColumn52.HeaderText = "TBL111FLD008"
        Me.DataGridViewTextBoxColumn52.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn52.Visible = False
        Me.DataGridViewTextBoxColumn52.Width = 69
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "TBL111FLD009"
        Me.DataGridViewTextBoxColumn53.HeaderText = "TBL111FLD009"
        Me.DataGridViewTextBoxColumn53.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn53.Visible = False
        Me.DataGridViewTextBoxColumn53.Width = 60
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "TBL112FLD001"
        Me.DataGridViewTextBoxColumn54.HeaderText = "TBL112FLD001"
        Me.DataGridViewTextBoxColumn54.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "TBL112FLD002"
        Me.DataGridViewTextBoxColumn55.HeaderText = "TBL112FLD002"
        Me.DataGridViewTextBoxColumn55.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn55.Visible = False
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "TBL112FLD003"
        Me.DataGridViewTextBoxColumn56.HeaderText = "TBL112FLD003"
        Me.DataGridViewTextBoxColumn56.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn56.Visible = False
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "TBL112FLD004"
        Me.DataGridViewTextBoxColumn57.HeaderText = "TBL112FLD004"
        Me.DataGridViewTextBoxColumn57.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn57.Visible = False
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "TBL112FLD005"
        Me.DataGridViewTextBoxColumn58.HeaderText = "TBL112FLD005"
        Me.DataGridViewTextBoxColumn58.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn58.Visible = False
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "TBL119FLD001"
        Me.DataGridViewTextBoxColumn59.HeaderText = "TBL119FLD001"
        Me.DataGridViewTextBoxColumn59.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "TBL119FLD002"
        Me.DataGridViewTextBoxColumn60.HeaderText = "TBL119FLD002"
        Me.DataGridViewTextBoxColumn60.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "TBL119FLD003"
        Me.DataGridViewTextBoxColumn61.HeaderText = "TBL119FLD003"
        Me.DataGridViewTextBoxColumn61.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn61.Width = 70
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "TBL119FLD004"
        Me.DataGridViewTextBoxColumn62.HeaderText = "TBL119FLD004"
        Me.DataGridViewTextBoxColumn62.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn62.Visible = False
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "TBL120FLD001"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Client"
        Me.DataGridViewTextBoxColumn63.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn63.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "TBL120FLD002"
        Me.DataGridViewTextBoxColumn64.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn64.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn64.Visible = False
        Me.DataGridViewTextBoxColumn64.Width = 200
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "TBL120FLD003"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Dossier"
        Me.DataGridViewTextBoxColumn65.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn65.Visible = False
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "TBL120FLD004"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Notes"
        Me.DataGridViewTextBoxColumn66.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn66.Visible = False
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "TBL120FLD007"
        Me.DataGridViewTextBoxColumn67.HeaderText = "AjoutAuteur"
        Me.DataGridViewTextBoxColumn67.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "TBL120FLD008"
        Me.DataGridViewTextBoxColumn68.HeaderText = "AjoutDate"
        Me.DataGridViewTextBoxColumn68.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "TBL120FLD010"
        Me.DataGridViewTextBoxColumn69.HeaderText = "ClosAuteur"
        Me.DataGridViewTextBoxColumn69.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "TBL120FLD011"
        Me.DataGridViewTextBoxColumn70.HeaderText = "ClosDate"
        Me.DataGridViewTextBoxColumn70.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn70.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "TBL113FLD001"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Client"
        Me.DataGridViewTextBoxColumn71.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "TBL113FLD002"
        Me.DataGridViewTextBoxColumn72.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn72.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn72.Visible = False
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "TBL113FLD004"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Libellé"
        Me.DataGridViewTextBoxColumn73.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "TBL113FLD008"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Rappel"
        Me.DataGridViewTextBoxColumn74.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "TBL113FLD011"
        Me.DataGridViewTextBoxColumn78.HeaderText = "AjoutAuteur"
        Me.DataGridViewTextBoxColumn78.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "TBL113FLD012"
        Me.DataGridViewTextBoxColumn79.HeaderText = "AjoutDate"
        Me.DataGridViewTextBoxColumn79.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "TBL113FLD014"
        Me.DataGridViewTextBoxColumn80.HeaderText = "ClosAuteur"
        Me.DataGridViewTextBoxColumn80.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "TBL113FLD015"
        Me.DataGridViewTextBoxColumn81.HeaderText = "ClosDate"
        Me.DataGridViewTextBoxColumn81.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn81.Visible = False
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "TBL113FLD002"
        Me.DataGridViewTextBoxColumn82.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn82.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn82.Visible = False
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "TBL113FLD004"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Libellé"
        Me.DataGridViewTextBoxColumn83.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "TBL113FLD008"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Rappel"
        Me.DataGridViewTextBoxColumn84.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "TBL113FLD011"
        Me.DataGridViewTextBoxColumn85.HeaderText = "AjoutAuteur"
        Me.DataGridViewTextBoxColumn85.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "TBL113FLD012"
        Me.DataGridViewTextBoxColumn86.HeaderText = "AjoutDate"
        Me.DataGridViewTextBoxColumn86.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "TBL113FLD014"
        Me.DataGridViewTextBoxColumn87.HeaderText = "ClosAuteur"
        Me.DataGridViewTextBoxColumn87.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "TBL113FLD015"
        Me.DataGridViewTextBoxColumn88.HeaderText = "ClosDate"
        Me.DataGridViewTextBoxColumn88.MinimumWidth = 22
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'DataGridViewPasswordTextBoxColumn1
        '
        Me.DataGridViewPasswordTextBoxColumn1.DataPropertyName = "TBL119FLD004"
        Me.DataGridViewPasswordTextBoxColumn1.HeaderText = "Password"
        Me.DataGridViewPasswordTextBoxColumn1.MinimumWidth = 22
        Me.DataGridViewPasswordTextBoxColumn1.Name = "DataGridViewPasswordTextBoxColumn1"
        Me.DataGridViewPasswordTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewPasswordTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewPasswordTextBoxColumn1.Width = 78
        '
        'TBL000BindingSource
        '
        Me.TBL000BindingSource.DataMember = "TBL000"
        Me.TBL000BindingSource.DataSource = Me.BELVIBEXDataSet
        '
        'TBL000TableAdapter
        '
        Me.TBL000TableAdapter.ClearBeforeFill = True
        '
        'TBL114TableAdapter
        '
        Me.TBL114TableAdapter.ClearBeforeFill = True
        '
        'TBL001TableAdapter
        '
        Me.TBL001TableAdapter.ClearBeforeFill = True
        '
        'TBL103_IMPOTTAXETableAdapter
        '
        Me.TBL103_IMPOTTAXETableAdapter.ClearBeforeFill = True
        '
        'TBL103_EXERCTYPETableAdapter
        '
        Me.TBL103_EXERCTYPETableAdapter.ClearBeforeFill = True
        '
        'TBL116C1OTableAdapter
        '
        Me.TBL116C1OTableAdapter.ClearBeforeFill = True
        '
        'TBL116C1CTableAdapter
        '
        Me.TBL116C1CTableAdapter.ClearBeforeFill = True
        '
        'TBL110_CAPTIONTableAdapter
        '
        Me.TBL110_CAPTIONTableAdapter.ClearBeforeFill = True
        '
        'TBL103IMPOTTAXEBindingSource1
        '
        Me.TBL103IMPOTTAXEBindingSource1.DataMember = "TBL103_IMPOTTAXE"
        Me.TBL103IMPOTTAXEBindingSource1.DataSource = Me.BELVIBEXDataSet
        '
        'TBL116FLD001C1OColumn
        '
        Me.TBL116FLD001C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL116FLD001C1OColumn.DataPropertyName = "TBL116FLD001"
        Me.TBL116FLD001C1OColumn.DataSource = Me.TBL110CAPTIONBindingSource
        Me.TBL116FLD001C1OColumn.DisplayMember = "CLIENT_CAPTION"
        Me.TBL116FLD001C1OColumn.FillWeight = 200.0!
        Me.TBL116FLD001C1OColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL116FLD001C1OColumn.HeaderText = "Client"
        Me.TBL116FLD001C1OColumn.MinimumWidth = 22
        Me.TBL116FLD001C1OColumn.Name = "TBL116FLD001C1OColumn"
        Me.TBL116FLD001C1OColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD001C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD001C1OColumn.ValueMember = "CLIENT_ID"
        Me.TBL116FLD001C1OColumn.Width = 200
        '
        'TBL116FLD002C1OColumn
        '
        Me.TBL116FLD002C1OColumn.DataPropertyName = "TBL116FLD002"
        Me.TBL116FLD002C1OColumn.HeaderText = "Période"
        Me.TBL116FLD002C1OColumn.MinimumWidth = 22
        Me.TBL116FLD002C1OColumn.Name = "TBL116FLD002C1OColumn"
        Me.TBL116FLD002C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD002C1OColumn.Visible = False
        '
        'TBL116FLD003C1OColumn
        '
        Me.TBL116FLD003C1OColumn.DataPropertyName = "TBL116FLD003"
        Me.TBL116FLD003C1OColumn.HeaderText = "ID"
        Me.TBL116FLD003C1OColumn.MinimumWidth = 22
        Me.TBL116FLD003C1OColumn.Name = "TBL116FLD003C1OColumn"
        Me.TBL116FLD003C1OColumn.ReadOnly = True
        Me.TBL116FLD003C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD003C1OColumn.Visible = False
        '
        'TBL116FLD004C1OColumn
        '
        Me.TBL116FLD004C1OColumn.DataPropertyName = "TBL116FLD004"
        Me.TBL116FLD004C1OColumn.HeaderText = "TemplateTask"
        Me.TBL116FLD004C1OColumn.MinimumWidth = 22
        Me.TBL116FLD004C1OColumn.Name = "TBL116FLD004C1OColumn"
        Me.TBL116FLD004C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD004C1OColumn.Visible = False
        '
        'TBL116FLD005C1OColumn
        '
        Me.TBL116FLD005C1OColumn.DataPropertyName = "TBL116FLD005"
        Me.TBL116FLD005C1OColumn.HeaderText = "SpecificTask"
        Me.TBL116FLD005C1OColumn.MinimumWidth = 22
        Me.TBL116FLD005C1OColumn.Name = "TBL116FLD005C1OColumn"
        Me.TBL116FLD005C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD005C1OColumn.Visible = False
        '
        'TBL116FLD025C1OColumn
        '
        Me.TBL116FLD025C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD025C1OColumn.DataPropertyName = "TBL116FLD025"
        Me.TBL116FLD025C1OColumn.DataSource = Me.TBL103IMPOTTAXEBindingSource
        Me.TBL116FLD025C1OColumn.DisplayMember = "TBL103FLD004"
        Me.TBL116FLD025C1OColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL116FLD025C1OColumn.HeaderText = "Catégorie"
        Me.TBL116FLD025C1OColumn.MinimumWidth = 22
        Me.TBL116FLD025C1OColumn.Name = "TBL116FLD025C1OColumn"
        Me.TBL116FLD025C1OColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TBL116FLD025C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD025C1OColumn.ValueMember = "TBL103FLD003"
        Me.TBL116FLD025C1OColumn.Width = 92
        '
        'TBL116FLD006C1OColumn
        '
        Me.TBL116FLD006C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD006C1OColumn.DataPropertyName = "TBL116FLD006"
        Me.TBL116FLD006C1OColumn.HeaderText = "Libellé"
        Me.TBL116FLD006C1OColumn.MinimumWidth = 22
        Me.TBL116FLD006C1OColumn.Name = "TBL116FLD006C1OColumn"
        Me.TBL116FLD006C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD006C1OColumn.Width = 73
        '
        'TBL116FLD007C1OColumn
        '
        Me.TBL116FLD007C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TBL116FLD007C1OColumn.DataPropertyName = "TBL116FLD007"
        Me.TBL116FLD007C1OColumn.HeaderText = "Description"
        Me.TBL116FLD007C1OColumn.MinimumWidth = 22
        Me.TBL116FLD007C1OColumn.Name = "TBL116FLD007C1OColumn"
        Me.TBL116FLD007C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'TBL116FLD008C1OColumn
        '
        Me.TBL116FLD008C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD008C1OColumn.DataPropertyName = "TBL116FLD008"
        Me.TBL116FLD008C1OColumn.HeaderText = "DateDeb"
        Me.TBL116FLD008C1OColumn.MinimumWidth = 22
        Me.TBL116FLD008C1OColumn.Name = "TBL116FLD008C1OColumn"
        Me.TBL116FLD008C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD008C1OColumn.Width = 88
        '
        'TBL116FLD009C1OColumn
        '
        Me.TBL116FLD009C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD009C1OColumn.DataPropertyName = "TBL116FLD009"
        Me.TBL116FLD009C1OColumn.HeaderText = "DateFin"
        Me.TBL116FLD009C1OColumn.MinimumWidth = 22
        Me.TBL116FLD009C1OColumn.Name = "TBL116FLD009C1OColumn"
        Me.TBL116FLD009C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD009C1OColumn.Width = 80
        '
        'TBL116FLD010C1OColumn
        '
        Me.TBL116FLD010C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD010C1OColumn.DataPropertyName = "TBL116FLD010"
        Me.TBL116FLD010C1OColumn.HeaderText = "Echéance"
        Me.TBL116FLD010C1OColumn.MinimumWidth = 22
        Me.TBL116FLD010C1OColumn.Name = "TBL116FLD010C1OColumn"
        Me.TBL116FLD010C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD010C1OColumn.Width = 94
        '
        'TBL116FLD011C1OColumn
        '
        Me.TBL116FLD011C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD011C1OColumn.DataPropertyName = "TBL116FLD011"
        Me.TBL116FLD011C1OColumn.HeaderText = "Rappel"
        Me.TBL116FLD011C1OColumn.MinimumWidth = 22
        Me.TBL116FLD011C1OColumn.Name = "TBL116FLD011C1OColumn"
        Me.TBL116FLD011C1OColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.TBL116FLD011C1OColumn.Width = 78
        '
        'TBL116FLD012C1OColumn
        '
        Me.TBL116FLD012C1OColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TBL116FLD012C1OColumn.DataPropertyName = "TBL116FLD012"
        Me.TBL116FLD012C1OColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TBL116FLD012C1OColumn.HeaderText = "Intervenant"
        Me.TBL116FLD012C1OColumn.MinimumWidth = 22
    End Sub

End Class
