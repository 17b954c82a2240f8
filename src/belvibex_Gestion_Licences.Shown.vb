' Checks the activation state of twelve licensed modules each time the form is first shown, and
' reflects it in the form's text boxes and save buttons. A machine-level gate through string_ucsn
' comes first; when it fails, the user is warned and the form closes. Otherwise
' belvibex_connexion_v_go is asked once whether the online check can be used, and that single
' answer steers every module. Online, belvibex_licence_v must reproduce the stored _nungs setting;
' offline, Apoutete turns the stored _nungs into a value that must match the stored key. Each
' verdict is a 0/1 integer that drives ReadOnly, Enabled, colour and caption, while a progress bar
' advances one step per module.
Imports System.Management
Imports System.IO.Ports
Imports System.Net.Mail
Imports System.Web.Services
Imports System.Security.Cryptography
Imports System.Net.NetworkInformation
Imports System.Data.SqlClient

Partial Public Class belvibex_Gestion_Licences
    Inherits System.Windows.Forms.Form

#Region "Appliquer Licences"
    ''' <summary>
    ''' Runs from the Shown event, so the form is already on screen while the checks run and the
    ''' progress bar advances.
    ''' </summary>
    Private Sub belvibex_Gestion_Licences_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' An exception in any check jumps straight to the Catch. Modules after the failing one
        ' keep the control state they had before this handler ran, and the progress bar is not
        ' hidden again.
        Try

            ' Licences are checked only when string_ucsn returns something other than the literal
            ' "....."; that exact value sends control to the Else branch, which warns and closes
            ' the form.
            If string_ucsn() <> "....." Then

                ' Called once only. Its result picks the online or the offline rule for all twelve
                ' modules, so a connection that changes during the pass does not switch paths
                ' midway.
                Dim boool_conxn_do As Boolean = belvibex_connexion_v_go()


                ' One flag per module, 0 until a check proves the licence. A module whose box is
                ' empty, or whose check fails, keeps 0. The flags are local and only feed the
                ' controls below.
                Dim int_BELVIBEX_SIMPLIS_LFMN_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPLIS_DRVT_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPLIS_DRVPNR_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPLIS_DPAPSA_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPLIS_DPPRF_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPLIS_ETATVENTES_Licence As Integer = 0

                ' Flags for the four SIMPLIR modules, checked after the six SIMPLIS ones.
                Dim int_BELVIBEX_SIMPLIR_DTS_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPLIR_DPNS_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPLIR_RASRF_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPLIR_DRASRF_Licence As Integer = 0

                ' Flags for SIMPLTVA_RELDED and SIMPL_CONNECT, the last two modules checked.
                Dim int_BELVIBEX_SIMPLTVA_RELDED_Licence As Integer = 0
                Dim int_BELVIBEX_SIMPL_CONNECT_Licence As Integer = 0


                ' The bar is shown only on the licence-checking path; the Else branch never makes
                ' it visible.
                ProgressBar1.Visible = True
                ' Range 1 to 11 with step 1, but there are twelve PerformStep calls, one before
                ' each module. PerformStep stops at Maximum, so the bar fills to 11 on the tenth
                ' call and the last two calls leave it there.
                ProgressBar1.Minimum = 1
                ProgressBar1.Maximum = 11
                ProgressBar1.Value = 1
                ProgressBar1.Step = 1


                ' First step, before the LFMN check: Value goes from 1 to 2.
                ProgressBar1.PerformStep()




                ' The text box only decides whether a check runs. The key and the _nungs value
                ' compared below come from My.Settings, not from the box's text.
                If TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online rule: belvibex_licence_v(stored key, module code) must equal the
                        ' stored _nungs value to give 1; any other result gives 0.
                        int_BELVIBEX_SIMPLIS_LFMN_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence, "SIMPLIS_LFMN") = My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs, 1, 0)
                    Else


                        ' Offline rule: runs only when the stored key is not blank and the stored
                        ' _nungs converts to a number above 0; Apoutete(_nungs, 2) must then equal
                        ' the stored key to give 1. And evaluates both operands, so Int runs even
                        ' for a blank key, and a value Int cannot convert throws into the Catch.
                        ' When the condition fails, the flag stays 0.
                        If My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIS_LFMN_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs, 2) = My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence, 1, 0)

                    End If

                    ' Implicit Integer-to-Boolean conversion: 1 makes the box read-only, 0 leaves
                    ' it editable.
                    TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ReadOnly = int_BELVIBEX_SIMPLIS_LFMN_Licence
                    ' The inverse of ReadOnly: 1 - 1 = 0 gives False and 1 - 0 = 1 gives True, so
                    ' the save button stays usable only while the licence is unverified.
                    ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIS_LFMN_Licence

                    ' Success sets green text and the "Activée" caption. Failure only sets the
                    ' caption "Activer" and leaves the text colour as it was.
                    If int_BELVIBEX_SIMPLIS_LFMN_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Text = "Activer"
                    End If
                Else

                    ' With no key present, the box stays editable so one can be typed. The
                    ' button's Enabled state and caption are not touched on this path.
                    TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ReadOnly = False

                End If


                ' Second step, before DRVT: Value becomes 3.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Same online rule as LFMN, with module code "SIMPLIS_DRVT" and the DRVT
                        ' pair of settings.
                        int_BELVIBEX_SIMPLIS_DRVT_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence, "SIMPLIS_DRVT") = My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs, 1, 0)
                    Else


                        ' Same offline rule, with 3 as Apoutete's second argument. Each module
                        ' passes its own fixed number here, so copying a block for a new module
                        ' means changing this argument too.
                        If My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIS_DRVT_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs, 3) = My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence, 1, 0)

                    End If

                    ' Same locking pattern: a verified DRVT licence freezes its box and disables
                    ' its button.
                    TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ReadOnly = int_BELVIBEX_SIMPLIS_DRVT_Licence
                    ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIS_DRVT_Licence

                    If int_BELVIBEX_SIMPLIS_DRVT_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Text = "Activer"
                    End If
                Else
                    ' An empty DRVT box is made editable again whatever state it had before.
                    TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ReadOnly = False

                End If


                ' Third step, before DRVPNR: Value becomes 4.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for DRVPNR, keyed by "SIMPLIS_DRVPNR".
                        int_BELVIBEX_SIMPLIS_DRVPNR_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence, "SIMPLIS_DRVPNR") = My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for DRVPNR, using 4 as Apoutete's second argument.
                        If My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIS_DRVPNR_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs, 4) = My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence, 1, 0)

                    End If

                    ' ReadOnly follows the flag: 1 locks the key in place, 0 leaves it editable.
                    TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ReadOnly = int_BELVIBEX_SIMPLIS_DRVPNR_Licence
                    ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIS_DRVPNR_Licence


                    If int_BELVIBEX_SIMPLIS_DRVPNR_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ReadOnly = False
                End If


                ' Fourth step, before DPAPSA: Value becomes 5.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for DPAPSA, keyed by "SIMPLIS_DPAPSA".
                        int_BELVIBEX_SIMPLIS_DPAPSA_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence, "SIMPLIS_DPAPSA") = My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for DPAPSA. The argument here is 7, so the numbers do not
                        ' follow the order in which the blocks appear.
                        If My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIS_DPAPSA_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs, 7) = My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence, 1, 0)

                    End If

                    ' A verified licence locks the box and disables the button; an unverified one
                    ' leaves both usable.
                    TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ReadOnly = int_BELVIBEX_SIMPLIS_DPAPSA_Licence
                    ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIS_DPAPSA_Licence

                    If int_BELVIBEX_SIMPLIS_DPAPSA_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ReadOnly = False
                End If


                ' Fifth step, before DPPRF: Value becomes 6.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for DPPRF, keyed by "SIMPLIS_DPPRF".
                        int_BELVIBEX_SIMPLIS_DPPRF_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence, "SIMPLIS_DPPRF") = My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for DPPRF, using 8 as Apoutete's second argument.
                        If My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIS_DPPRF_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence_nungs, 8) = My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence, 1, 0)

                    End If

                    TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ReadOnly = int_BELVIBEX_SIMPLIS_DPPRF_Licence
                    ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIS_DPPRF_Licence

                    If int_BELVIBEX_SIMPLIS_DPPRF_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ReadOnly = False
                End If


                ' Sixth step, before ETATVENTES: Value becomes 7.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for ETATVENTES, keyed by "SIMPLIS_ETATVENTES".
                        int_BELVIBEX_SIMPLIS_ETATVENTES_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence, "SIMPLIS_ETATVENTES") = My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for ETATVENTES, using 11 as Apoutete's second argument.
                        If My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIS_ETATVENTES_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs, 11) = My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence, 1, 0)

                    End If

                    TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ReadOnly = int_BELVIBEX_SIMPLIS_ETATVENTES_Licence
                    ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIS_ETATVENTES_Licence

                    If int_BELVIBEX_SIMPLIS_ETATVENTES_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ReadOnly = False
                End If


                ' Seventh step, before the first SIMPLIR module, DTS: Value becomes 8.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for DTS, keyed by "SIMPLIR_DTS".
                        int_BELVIBEX_SIMPLIR_DTS_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIR_DTS_Licence, "SIMPLIR_DTS") = My.Settings.BELVIBEX_SIMPLIR_DTS_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for DTS, using 5 as Apoutete's second argument.
                        If My.Settings.BELVIBEX_SIMPLIR_DTS_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIR_DTS_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIR_DTS_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIR_DTS_Licence_nungs, 5) = My.Settings.BELVIBEX_SIMPLIR_DTS_Licence, 1, 0)

                    End If

                    TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ReadOnly = int_BELVIBEX_SIMPLIR_DTS_Licence
                    ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIR_DTS_Licence

                    If int_BELVIBEX_SIMPLIR_DTS_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ReadOnly = False
                End If

                ' Eighth step, before DPNS: Value becomes 9.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for DPNS, keyed by "SIMPLIR_DPNS".
                        int_BELVIBEX_SIMPLIR_DPNS_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence, "SIMPLIR_DPNS") = My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for DPNS, using 9 as Apoutete's second argument.
                        If My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIR_DPNS_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence_nungs, 9) = My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence, 1, 0)

                    End If

                    TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ReadOnly = int_BELVIBEX_SIMPLIR_DPNS_Licence
                    ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIR_DPNS_Licence

                    If int_BELVIBEX_SIMPLIR_DPNS_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ReadOnly = False
                End If


                ' Ninth step, before RASRF: Value becomes 10.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for RASRF, keyed by "SIMPLIR_RASRF".
                        int_BELVIBEX_SIMPLIR_RASRF_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence, "SIMPLIR_RASRF") = My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for RASRF, using 10 as Apoutete's second argument.
                        If My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIR_RASRF_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence_nungs, 10) = My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence, 1, 0)

                    End If

                    TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ReadOnly = int_BELVIBEX_SIMPLIR_RASRF_Licence
                    ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIR_RASRF_Licence

                    If int_BELVIBEX_SIMPLIR_RASRF_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ReadOnly = False
                End If


                ' Tenth step, before DRASRF: Value reaches Maximum, 11.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for DRASRF, keyed by "SIMPLIR_DRASRF", which is distinct
                        ' from the RASRF code above.
                        int_BELVIBEX_SIMPLIR_DRASRF_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence, "SIMPLIR_DRASRF") = My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for DRASRF, using 12 as Apoutete's second argument.
                        If My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLIR_DRASRF_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence_nungs, 12) = My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence, 1, 0)

                    End If

                    TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ReadOnly = int_BELVIBEX_SIMPLIR_DRASRF_Licence
                    ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Enabled = 1 - int_BELVIBEX_SIMPLIR_DRASRF_Licence

                    If int_BELVIBEX_SIMPLIR_DRASRF_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ReadOnly = False
                End If


                ' Eleventh step: Value is already 11, so the bar does not move.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for SIMPLTVA_RELDED, keyed by "SIMPLTVA_RELDED".
                        int_BELVIBEX_SIMPLTVA_RELDED_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence, "SIMPLTVA_RELDED") = My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for RELDED, using 6 as Apoutete's second argument.
                        If My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence_nungs) > 0 Then int_BELVIBEX_SIMPLTVA_RELDED_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence_nungs, 6) = My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence, 1, 0)

                    End If

                    TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ReadOnly = int_BELVIBEX_SIMPLTVA_RELDED_Licence
                    ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Enabled = 1 - int_BELVIBEX_SIMPLTVA_RELDED_Licence

                    If int_BELVIBEX_SIMPLTVA_RELDED_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Text = "Activer"
                    End If
                Else

                    TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ReadOnly = False
                End If


                ' Twelfth step, before SIMPL_CONNECT: Value stays at 11.
                ProgressBar1.PerformStep()


                If TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text <> "" Then

                    If boool_conxn_do = True Then
                        ' Online check for SIMPL_CONNECT, keyed by "SIMPL_CONNECT".
                        int_BELVIBEX_SIMPL_CONNECT_Licence = IIf(belvibex_licence_v(My.Settings.BELVIBEX_SIMPL_CONNECT_Licence, "SIMPL_CONNECT") = My.Settings.BELVIBEX_SIMPL_CONNECT_Licence_nungs, 1, 0)
                    Else


                        ' Offline check for SIMPL_CONNECT, also using 6 as Apoutete's second
                        ' argument, as the RELDED block does.
                        If My.Settings.BELVIBEX_SIMPL_CONNECT_Licence.Trim <> "" And Int(My.Settings.BELVIBEX_SIMPL_CONNECT_Licence_nungs) > 0 Then int_BELVIBEX_SIMPL_CONNECT_Licence = IIf(Apoutete(My.Settings.BELVIBEX_SIMPL_CONNECT_Licence_nungs, 6) = My.Settings.BELVIBEX_SIMPL_CONNECT_Licence, 1, 0)

                    End If

                    ' Last module; after it, every box whose licence was verified is read-only.
                    TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ReadOnly = int_BELVIBEX_SIMPL_CONNECT_Licence
                    ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Enabled = 1 - int_BELVIBEX_SIMPL_CONNECT_Licence

                    If int_BELVIBEX_SIMPL_CONNECT_Licence = 1 Then
                        TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ForeColor = Drawing.Color.Green
                        ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Text = "Activée"
                    Else
                        ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Text = "Activer"
                    End If
                Else

                    ' As for the other modules, an empty box stays editable and its button is left
                    ' unchanged.
                    TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ReadOnly = False
                End If



                ' Reached only when all twelve blocks finish without an exception; it hides the
                ' bar, which by then stands at 11.
                ProgressBar1.Visible = False
            Else
                ' Shown only when the string_ucsn gate fails: a critical message box appears, no
                ' licence is checked and the progress bar is never shown.
                MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." _
            + vbCr + "Merci de Contacter le support.",
                    MsgBoxStyle.Critical)

                ' MsgBox is modal, so the form closes only after the user dismisses the message.
                Me.Close()
            End If
        Catch ex As Exception
            ' Passing True asks for file and line information. Frame 0 is where the exception was
            ' thrown, which can be inside a called method rather than this handler, and its line
            ' number reads 0 when no debug symbols are present.
            Dim st As New StackTrace(ex, True)
            ' Reports the message plus this handler's name, passed through ProcedureId, and that
            ' line number. The form stays open afterwards, with whatever state the modules
            ' reached.
            MsgBox(ex.Message + vbCrLf + "Error in " + ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) + "/" + st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

#End Region


End Class
