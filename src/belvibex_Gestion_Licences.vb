' Declares the controls of a Windows Forms window that pairs a label, a text box and a save button
' for each licence entry, and adds a progress bar, a standalone text box and a close button. The
' constructor calls InitializeComponent to build the controls. Dispose releases the component
' container and then the base form.
Imports System.ComponentModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class belvibex_Gestion_Licences
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method declared with Handles on one of these fields attach to whichever
    ''' control the field currently holds. Assigning a new control to the field moves those handlers
    ''' with it. Until a field is assigned it is Nothing, so controls must not be touched before
    ''' InitializeComponent runs.
    ''' </summary>
    Friend WithEvents TextBox_BELVIBEX_SIMPLIS_LFMN_Licence As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIS_DRVT_Licence As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIR_DTS_Licence As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence As System.Windows.Forms.Button
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence As System.Windows.Forms.Button
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence As System.Windows.Forms.Button
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Fermer As System.Windows.Forms.Button
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence As TextBox
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence As TextBox
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence As TextBox
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIR_RASRF_Licence As TextBox
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIR_DPNS_Licence As TextBox
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence As TextBox
    Friend WithEvents ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence As TextBox
    Friend WithEvents ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBox_BELVIBEX_SIMPL_CONNECT_Licence As TextBox

    Private xxx As Object

    ''' <summary>
    ''' InitializeComponent must stay the first call, because any setup placed after it relies on
    ''' the controls already existing.
    ''' </summary>
    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()


        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's own handle is still released.
        Try
            ' When disposing is False the call comes from finalization, and the managed container
            ' is left alone. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
