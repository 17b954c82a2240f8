' Lets a user enter licence keys for several belviBex modules, shows the keys already held in
' My.Settings when the form opens, and checks and records a key when its Save button is clicked.
' Every Save handler takes the same path: it confirms internet access, turns away a machine whose
' string_ucsn value is the five-dot string, then asks belvibex_licence_w to accept the key. On
' acceptance it stores the key, locks its box, fetches the module's serial from the
' belvibex_sessions service and saves settings. On refusal it asks belvibex_licence_v for a serial
' instead and marks the key red when the answer is not positive. The handlers share the variable
' xxx and the process-wide ServicePointManager settings, and each turns any exception into a
' message box.
Partial Public Class belvibex_Gestion_Licences
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each stored key into its text box as the form opens, so an empty setting gives an
    ''' empty box. The colour and read-only state are not touched here. A key validated in an
    ''' earlier session therefore looks editable and uncoloured until its Save button succeeds
    ''' again.
    ''' </summary>
    Private Sub belvibex_Gestion_Licences_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text = My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence
        TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text = My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence
        TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text = My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence
        TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text = My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence
        TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text = My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence
        TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text = My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence
        TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text = My.Settings.BELVIBEX_SIMPLIR_DTS_Licence
        TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text = My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence
        TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text = My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence
        TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text = My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence
        TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text = My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence
        TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text = My.Settings.BELVIBEX_SIMPL_CONNECT_Licence
    End Sub

    ''' <summary>
    ''' Checks the LFMN key online and stores it. The module code "SIMPLIS_LFMN" must be identical
    ''' in the belvibex_licence_w, belvibex_licence_v and belvibex_numserie calls. It must also
    ''' match the settings BELVIBEX_SIMPLIS_LFMN_Licence and BELVIBEX_SIMPLIS_LFMN_Licence_nungs.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence_Click(sender As Object, e As EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Click
        ' One Try wraps the whole path. A failure in a helper, in the settings or in the web call
        ' ends in the Catch below and the form stays open.
        Try


            ' The connection is tested first, before string_ucsn or either licence call runs, so
            ' an offline click never reaches the key checks.
            If (IsConnected()) Then

                ' When string_ucsn yields the five-dot value, the key is never passed to
                ' belvibex_licence_w and no setting changes. string_ucsn is called again for the
                ' serial request, so both calls must give the same value.
                If (string_ucsn() <> ".....") Then
                    ' True takes the acceptance path. False does not reject the key at once but
                    ' falls through to the belvibex_licence_v lookup.
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text, "SIMPLIS_LFMN") Then
                        ' The key is written to settings in memory, and the box is locked, before
                        ' the serial is fetched. If the web call then throws, the Catch reports it
                        ' with the box already green and read-only, and My.Settings.Save has not
                        ' run for this click.
                        My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence = TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text
                        TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Enabled = False

                        ' Both ServicePointManager values apply to the whole process. Assigning
                        ' Tls12 alone replaces any other protocol flags for every later HTTPS
                        ' request in the application, not only this proxy's.
                        Net.ServicePointManager.Expect100Continue = True
                        Net.ServicePointManager.SecurityProtocol = (System.Net.SecurityProtocolType.Tls12)
                        ' A fresh proxy serves the single serial request of this click and is
                        ' released straight after it.
                        Dim proxy As New belviBex.belvibex_connexions.belvibex_sessions
                        ' The short timeout keeps an unresponsive service from holding the form
                        ' for long. An overrun request raises an exception that the Catch reports,
                        ' after the key is already stored in memory.
                        proxy.Timeout = 3000
                        ' Int rounds toward negative infinity, so a reply of 4521.9 is stored as
                        ' 4521 and -0.5 as -1. A reply that cannot be read as a number raises an
                        ' exception, which the Catch reports.
                        My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs = Int(proxy.belvibex_numserie("SIMPLIS_LFMN", string_ucsn(), "SERVICE_PASSWORD"))
                        proxy = Nothing

                        ' On this path a single Save writes both the key and its serial.
                        My.Settings.Save()
                        MsgBox("Félicitations." & vbCr & "Merci d'avoir choisi belviBex.", MsgBoxStyle.Information)

                        Exit Sub
                    Else
                        ' This is reached when belvibex_licence_w returns False. A result above
                        ' zero is accepted as the serial number. A zero or negative result, or
                        ' anything ConvertToDouble turns into zero or less, marks the key invalid.
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text, "SIMPLIS_LFMN")
                        If (ConvertToDouble(xxx) > 0) Then
                            My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs = xxx
                            Exit Sub
                        Else
                            ' The box stays editable, so the user can correct the key and click
                            ' Save again. The serial is reset to 0, which is the same non-positive
                            ' value that marked the key invalid.
                            TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs = 0
                            MsgBox("Licence non valide." & vbCr & " Merci de contacter le support.", MsgBoxStyle.Critical)
                        End If
                    End If
                Else
                    ' A machine flagged as unsupported only gets this message. No setting changes
                    ' and the form stays open, unlike the no-connection case.
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & vbCr & "Merci de Contacter le support.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

            Else
                ' Only a missing connection closes the form. Any keys typed into other boxes and
                ' not yet saved are lost with it.
                MsgBox("Connectez-vous à internet pour gérer les licences.", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If

        Catch err As Exception
            ' Passing True asks for file and line details. Frame 0 is where the exception was
            ' raised, which can be inside a called helper rather than this handler. Its line
            ' number is 0 when no symbol file is present.
            Dim st As New StackTrace(err, True)
            ' GetCurrentMethod supplies this handler's own name, which goes through ProcedureId to
            ' label the message.
            MsgBox(err.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Same sequence as the LFMN handler for the DRVT module. "SIMPLIS_DRVT" must match in all
    ''' three calls and in the BELVIBEX_SIMPLIS_DRVT_Licence and BELVIBEX_SIMPLIS_DRVT_Licence_nungs
    ''' settings written below.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence_Click(sender As Object, e As EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Click
        Try
            If (IsConnected()) Then

                ' string_ucsn is evaluated twice on a successful click: once here and once as the
                ' serial request's second argument.
                If (string_ucsn() <> ".....") Then
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text, "SIMPLIS_DRVT") Then
                        My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence = TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text
                        TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Enabled = False

                        Net.ServicePointManager.Expect100Continue = True
                        Net.ServicePointManager.SecurityProtocol = (System.Net.SecurityProtocolType.Tls12)
                        Dim proxy As New belviBex.belvibex_connexions.belvibex_sessions
                        proxy.Timeout = 3000
                        ' If the service replies 812.0, the DRVT serial stored is 812. The third
                        ' argument is the same literal in every handler.
                        My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs = Int(proxy.belvibex_numserie("SIMPLIS_DRVT", string_ucsn(), "SERVICE_PASSWORD"))
                        proxy = Nothing

                        My.Settings.Save()
                        MsgBox("Félicitations." & vbCr & "Merci d'avoir choisi belviBex.", MsgBoxStyle.Information)

                        Exit Sub
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text, "SIMPLIS_DRVT")
                        ' A reply of "0" or "-3" fails this test and takes the red branch. "812"
                        ' passes and goes into the setting as returned, without the Int step the
                        ' acceptance path applies.
                        If (ConvertToDouble(xxx) > 0) Then
                            My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs = xxx
                            Exit Sub
                        Else
                            TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs = 0
                            MsgBox("Licence non valide." & vbCr & " Merci de contacter le support.", MsgBoxStyle.Critical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & vbCr & "Merci de Contacter le support.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If
        Catch err As Exception
            Dim st As New StackTrace(err, True)
            MsgBox(err.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' DRVPNR version of the same flow. Only the module code, the text box, the button and the two
    ''' BELVIBEX_SIMPLIS_DRVPNR settings differ from the other handlers.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence_Click(sender As Object, e As EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Click
        Try


            If (IsConnected()) Then

                If (string_ucsn() <> ".....") Then
                    ' The key is sent exactly as typed. Leading or trailing spaces are not trimmed
                    ' anywhere in this handler before the check or before it is stored.
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text, "SIMPLIS_DRVPNR") Then
                        My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence = TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text
                        TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Enabled = False

                        Net.ServicePointManager.Expect100Continue = True
                        Net.ServicePointManager.SecurityProtocol = (System.Net.SecurityProtocolType.Tls12)
                        Dim proxy As New belviBex.belvibex_connexions.belvibex_sessions
                        proxy.Timeout = 3000
                        ' Only the serial request is retried on no condition. A failure here
                        ' leaves the DRVPNR key stored in memory and locked, but unsaved.
                        My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs = Int(proxy.belvibex_numserie("SIMPLIS_DRVPNR", string_ucsn(), "SERVICE_PASSWORD"))
                        proxy = Nothing

                        My.Settings.Save()
                        MsgBox("Félicitations." & vbCr & "Merci d'avoir choisi belviBex.", MsgBoxStyle.Information)
                        Exit Sub
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text, "SIMPLIS_DRVPNR")
                        ' xxx holds whatever belvibex_licence_v returned, so it is shared with the
                        ' other handlers. It keeps that value after this click ends.
                        If (ConvertToDouble(xxx) > 0) Then
                            My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs = xxx
                            Exit Sub
                        Else
                            TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs = 0
                            MsgBox("Licence non valide." & vbCr & " Merci de contacter le support.", MsgBoxStyle.Critical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & vbCr & "Merci de Contacter le support.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If
        Catch err As Exception
            Dim st As New StackTrace(err, True)
            MsgBox(err.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' ETATVENTES version of the flow. Its module code "SIMPLIS_ETATVENTES" is the setting name
    ''' with the BELVIBEX_ prefix and _Licence suffix removed, as for every module here.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence_Click(sender As Object, e As EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Click


        Try
            If (IsConnected()) Then

                If (string_ucsn() <> ".....") Then
                    ' Once this succeeds, the ETATVENTES Save button is disabled. That button
                    ' cannot be clicked again until the form is reopened.
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text, "SIMPLIS_ETATVENTES") Then
                        My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence = TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text
                        TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Enabled = False

                        Net.ServicePointManager.Expect100Continue = True
                        Net.ServicePointManager.SecurityProtocol = (System.Net.SecurityProtocolType.Tls12)
                        Dim proxy As New belviBex.belvibex_connexions.belvibex_sessions
                        proxy.Timeout = 3000
                        My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs = Int(proxy.belvibex_numserie("SIMPLIS_ETATVENTES", string_ucsn(), "SERVICE_PASSWORD"))
                        proxy = Nothing

                        My.Settings.Save()
                        MsgBox("Félicitations." & vbCr & "Merci d'avoir choisi belviBex.", MsgBoxStyle.Information)

                        Exit Sub
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text, "SIMPLIS_ETATVENTES")
                        ' When the fallback serial is positive, the handler exits without a
                        ' message. The box keeps its current colour and stays editable.
                        If (ConvertToDouble(xxx) > 0) Then
                            My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs = xxx
                            Exit Sub
                        Else
                            ' Red marks the refusal. A later successful click sets the colour to
                            ' green on the acceptance path.
                            TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs = 0
                            MsgBox("Licence non valide." & vbCr & " Merci de contacter le support.", MsgBoxStyle.Critical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & vbCr & "Merci de Contacter le support.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If
        Catch err As Exception
            Dim st As New StackTrace(err, True)
            MsgBox(err.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' DTS version of the flow, under the SIMPLIR family. Its module code is "SIMPLIR_DTS", paired
    ''' with the BELVIBEX_SIMPLIR_DTS settings.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence_Click(sender As Object, e As EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Click
        Try


            If (IsConnected()) Then

                If (string_ucsn() <> ".....") Then
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text, "SIMPLIR_DTS") Then
                        My.Settings.BELVIBEX_SIMPLIR_DTS_Licence = TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text
                        TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Enabled = False

                        Net.ServicePointManager.Expect100Continue = True
                        Net.ServicePointManager.SecurityProtocol = (System.Net.SecurityProtocolType.Tls12)
                        Dim proxy As New belviBex.belvibex_connexions.belvibex_sessions
                        proxy.Timeout = 3000
                        ' Int is applied to the service reply before it is stored. For example,
                        ' 3007.4 becomes 3007.
                        My.Settings.BELVIBEX_SIMPLIR_DTS_Licence_nungs = Int(proxy.belvibex_numserie("SIMPLIR_DTS", string_ucsn(), "SERVICE_PASSWORD"))
                        proxy = Nothing

                        My.Settings.Save()
                        MsgBox("Félicitations." & vbCr & "Merci d'avoir choisi belviBex.", MsgBoxStyle.Information)

                        Exit Sub
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text, "SIMPLIR_DTS")
                        ' The test relies on ConvertToDouble. An empty reply, or one it turns into
                        ' 0, counts as invalid here.
                        If (ConvertToDouble(xxx) > 0) Then
                            My.Settings.BELVIBEX_SIMPLIR_DTS_Licence_nungs = xxx
                            Exit Sub
                        Else
                            TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIR_DTS_Licence_nungs = 0
                            MsgBox("Licence non valide." & vbCr & " Merci de contacter le support.", MsgBoxStyle.Critical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & vbCr & "Merci de Contacter le support.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If
        Catch err As Exception
            Dim st As New StackTrace(err, True)
            MsgBox(err.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' RELDED version of the flow. Its prefix is SIMPLTVA rather than SIMPLIS or SIMPLIR, so the
    ''' code passed is "SIMPLTVA_RELDED", matching the BELVIBEX_SIMPLTVA_RELDED settings.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence_Click(sender As Object, e As EventArgs) Handles ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Click
        Try


            If (IsConnected()) Then

                If (string_ucsn() <> ".....") Then
                    ' The module code string appears three times in this handler. Changing one
                    ' occurrence without the others splits the key check from the serial lookup.
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text, "SIMPLTVA_RELDED") Then
                        My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence = TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text
                        TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Enabled = False

                        Net.ServicePointManager.Expect100Continue = True
                        Net.ServicePointManager.SecurityProtocol = (System.Net.SecurityProtocolType.Tls12)
                        Dim proxy As New belviBex.belvibex_connexions.belvibex_sessions
                        proxy.Timeout = 3000
                        ' The request uses whatever SecurityProtocol is in force after the
                        ' assignment just above. Another part of the process changing it later
                        ' affects subsequent calls, not this one.
                        My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence_nungs = Int(proxy.belvibex_numserie("SIMPLTVA_RELDED", string_ucsn(), "SERVICE_PASSWORD"))
                        proxy = Nothing

                        My.Settings.Save()
                        MsgBox("Félicitations." & vbCr & "Merci d'avoir choisi belviBex.", MsgBoxStyle.Information)

                        Exit Sub
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text, "SIMPLTVA_RELDED")
                        ' A positive reply such as "27" is kept as the serial and the key is left
                        ' unlocked, so the user may still edit and click Save.
                        If (ConvertToDouble(xxx) > 0) Then
                            My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence_nungs = xxx
                            Exit Sub
                        Else
                            TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence_nungs = 0
                            MsgBox("Licence non valide." & vbCr & " Merci de contacter le support.", MsgBoxStyle.Critical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & vbCr & "Merci de Contacter le support.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If
        Catch err As Exception
            Dim st As New StackTrace(err, True)
            MsgBox(err.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' DPAPSA version of the flow. "SIMPLIS_DPAPSA" ties the calls to the BELVIBEX_SIMPLIS_DPAPSA
    ''' settings loaded into its text box when the form opens.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence_Click(sender As Object, e As EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Click
        Try

            If (IsConnected()) Then

                If (string_ucsn() <> ".....") Then
                    ' On a False result, nothing is stored for the key itself. Only the serial
                    ' setting below can change.
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text, "SIMPLIS_DPAPSA") Then
                        My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence = TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text
                        TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Enabled = False

                        Net.ServicePointManager.Expect100Continue = True
                        Net.ServicePointManager.SecurityProtocol = (System.Net.SecurityProtocolType.Tls12)
                        Dim proxy As New belviBex.belvibex_connexions.belvibex_sessions
                        proxy.Timeout = 3000
                        ' This is the only place in the handler that writes a serial rounded by
                        ' Int. The fallback branch stores the reply as it came.
                        My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs = Int(proxy.belvibex_numserie("SIMPLIS_DPAPSA", string_ucsn(), "SERVICE_PASSWORD"))
                        proxy = Nothing

                        My.Settings.Save()
                        MsgBox("Félicitations." & vbCr & "Merci d'avoir choisi belviBex.", MsgBoxStyle.Information)

                        Exit Sub
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text, "SIMPLIS_DPAPSA")
                        ' A value of exactly 0 is refused, as is any negative one. Only a strictly
                        ' positive reply counts as a serial.
                        If (ConvertToDouble(xxx) > 0) Then
                            My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs = xxx
                            Exit Sub
                        Else
                            TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs = 0
                            MsgBox("Licence non valide." & vbCr & " Merci de contacter le support.", MsgBoxStyle.Critical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & vbCr & "Merci de Contacter le support.", MsgBoxStyle.Critical)
                    Exit Sub
                End If

            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If
        Catch err As Exception
            ' An exception in any step above, including Settings.Save, lands here. The message
            ' joins err.Message with the procedure label and the frame's line number.
            Dim st As New StackTrace(err, True)
            MsgBox(err.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
            Exit Sub
        End Try
    End Sub


End Class
