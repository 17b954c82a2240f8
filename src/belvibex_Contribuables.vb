' Declares the fields of a Windows Forms form that hold its DataGridView columns, plus one private
' string. Because the class is Partial, these declarations merge with any other Partial
' declarations of the same class into one type. The columns fall into groups by name suffix:
' unsuffixed, 1, 2, and the numbered columns 23 to 27. One data field can appear in several groups
' with a different column type. For example, RegimeTVA is a combo box column in the unsuffixed
' group and in group 1, but a text box column in group 2. Every column field is Friend WithEvents,
' so any code in the assembly can reach it, and handlers attached through Handles move to a new
' object if the field is reassigned.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class belvibex_Contribuables
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The unsuffixed group holds only contact, login, folder, TVA and fiscal-year columns, plus
    ''' the password column declared at the end; it has no Type, name or identifier-number columns.
    ''' </summary>
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateCreationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoginDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RepertoireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These two are combo box columns, so a cell's value must match an entry in the column's item
    ''' list or data source. A value that matches no entry raises the grid's DataError event when
    ''' the cell is formatted.
    ''' </summary>
    Friend WithEvents RegimeTVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PeriodiciteTVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ExerciceDebutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExerciceFinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Group 1 starts here and covers the whole record, from Type and the identifier numbers
    ''' through contact details to login, password and folder.
    ''' </summary>
    Friend WithEvents TypeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents IFNumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RaisonSocialeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrenomDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdresseDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VilleDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Commune is a combo box column here, but CommuneDataGridViewTextBoxColumn1 is a plain text
    ''' column. The suffix does not decide the type, so check the declared type before copying
    ''' settings between columns.
    ''' </summary>
    Friend WithEvents CommuneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ActiviteDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These repeat the unsuffixed pair's combo box type, so the same list-matching rule applies to
    ''' their values.
    ''' </summary>
    Friend WithEvents RegimeTVADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PeriodiciteTVADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ICENumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCNumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCVilleDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNSSNumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TPNumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CINNumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDSNumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelephoneDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateCreationDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExerciceDebutDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExerciceFinDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoginDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This column's type is the project's own belviBex.DataGridViewPasswordTextBoxColumn, so it takes
    ''' that class's cell behaviour rather than the standard text box column's.
    ''' </summary>
    Friend WithEvents PasswordDataGridViewTextBoxColumn1 As belviBex.DataGridViewPasswordTextBoxColumn
    Friend WithEvents RepertoireDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Group 2 declares Type, RegimeTVA and PeriodiciteTVA as text box columns, so their cells show
    ''' stored values as text with no list check.
    ''' </summary>
    Friend WithEvents TypeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegimeTVADataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PeriodiciteTVADataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommuneDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Columns 23 to 27 carry no field name, so the data each one shows has to be read from its
    ''' DataPropertyName setting.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a plain text box column, not the belviBex.DataGridViewPasswordTextBoxColumn type used
    ''' for the other two password columns, so it has none of that type's cell behaviour.
    ''' </summary>
    Friend WithEvents PasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Only this class's own code can reach this field. It holds Nothing until assigned, so any
    ''' read must allow for Nothing.
    ''' </summary>
    Private tatouty As String
End Class
