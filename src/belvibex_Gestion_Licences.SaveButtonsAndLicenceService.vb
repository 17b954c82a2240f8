' Activates licence keys for several modules and keeps the typed keys in My.Settings. Each Save
' click needs a connection and a usable machine identifier from string_ucsn, then asks
' belvibex_licence_w to activate the key for one module code. On success the key and the number
' from belvibex_numserie are saved; otherwise belvibex_licence_v is asked, and its reply decides
' the stored number. string_ucsn reads the BIOS serial through WMI, swaps known filler serials for
' the "....." marker or for string_CpuId, and falls back to a configuration file when WMI throws.
' The TextChanged handlers trim a typed key, store it and enable the matching button only when
' text remains.
Imports System.Management
Imports System.Net
Imports System.Net.NetworkInformation
Partial Public Class belvibex_Gestion_Licences
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Online activation, then a fallback check. A key belvibex_licence_w accepts is locked and gets
    ''' its number from belvibex_numserie. Otherwise the key is checked with belvibex_licence_v and only a
    ''' positive reply is stored.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Click
        Try
            ' The connection check comes first; when it fails the form shows a message and closes,
            ' and no licence setting is touched.
            If IsConnected() Then
                ' string_ucsn gives "....." when no usable machine identifier was found, and
                ' activation is refused before any service call. Each call to string_ucsn queries
                ' WMI afresh, and this handler reaches it up to three times: here, inside
                ' belvibex_licence_w, and in the numbering or fallback request.
                If (string_ucsn() <> ".....") Then
                    ' belvibex_licence_w returns False when the service refuses the key, when the
                    ' key has more than 17 non-space characters, or when its call throws, so each
                    ' of these cases falls through to the belvibex_licence_v check below.
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text, "SIMPLIS_DPPRF") Then
                        My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence = TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text
                        ' The box turns read-only and green and the button is disabled, so the
                        ' activated key can't be edited or sent again from these controls.
                        TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Enabled = False
                        ' These process-wide settings limit new HTTPS connections to TLS 1.2; they
                        ' are repeated before every service session in this file.
                        ServicePointManager.Expect100Continue = True
                        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                        Dim x As belviBex.belvibex_connexions.belvibex_sessions = New belviBex.belvibex_connexions.belvibex_sessions
                        x.Timeout = 3000
                        ' Int drops any fraction from the reply before storing, e.g. 42.7 becomes
                        ' 42. The request carries the module code and machine identifier but not
                        ' the licence key itself.
                        My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence_nungs = Int(x.belvibex_numserie("SIMPLIS_DPPRF", string_ucsn(), "LICENCE_SERVICE_KEY"))
                        x = Nothing
                        ' Save runs only after both the key and its number are set, so they
                        ' persist together; a throw in belvibex_numserie skips it while the box is
                        ' already locked.
                        My.Settings.Save()
                        MsgBox("Félicitations." & Chr(13) & "Merci d'avoir choisi belviBex.", vbInformation)
                    Else
                        ' xxx keeps the raw reply, and that raw value, not the ConvertToDouble
                        ' result, is what gets assigned below; e.g. a reply of "12" passes the
                        ' test and is assigned as is.
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text, "SIMPLIS_DPPRF")
                        ' belvibex_licence_v returns "#NA" when its call throws. Any reply not read
                        ' as a positive number zeroes the stored number and turns the box red.
                        If ConvertToDouble(xxx) > 0 Then
                            My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence_nungs = xxx
                        Else
                            ' Neither this branch nor the one above calls My.Settings.Save, and
                            ' the box stays editable for another try.
                            TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence_nungs = 0
                            MsgBox("Licence non valide." & Chr(13) & " Merci de contacter le support.", vbCritical)
                        End If
                    End If
                Else
                    ' Reached when string_ucsn gave "....."; no service call or settings change
                    ' happens.
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & Chr(13) & "Merci de Contacter le support.", vbCritical)
                End If
            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", vbCritical)
                ' Closing the form ends the handler with settings untouched.
                Me.Close()
            End If
        Catch ex As Exception
            ' StackTrace with True reads file line data; frame 0 is where the exception was
            ' thrown, and GetFileLineNumber gives 0 without debug symbols. The error is only
            ' shown, so steps already done before the throw stay done.
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the SIMPLIS_DPPRF handler, with module code "SIMPLIR_DPNS" and its own text
    ''' box, button and settings keys; a change to one of these five handlers has to be copied to
    ''' the others.
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Click

        Try
            If IsConnected() Then
                If (string_ucsn() <> ".....") Then
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text, "SIMPLIR_DPNS") Then
                        My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence = TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text
                        TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Enabled = False
                        ServicePointManager.Expect100Continue = True
                        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                        Dim x As belviBex.belvibex_connexions.belvibex_sessions = New belviBex.belvibex_connexions.belvibex_sessions
                        x.Timeout = 3000
                        My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence_nungs = Int(x.belvibex_numserie("SIMPLIR_DPNS", string_ucsn(), "LICENCE_SERVICE_KEY"))
                        x = Nothing
                        My.Settings.Save()
                        MsgBox("Félicitations." & Chr(13) & "Merci d'avoir choisi belviBex.", vbInformation)
                    Else
                        ' Reached when activation failed; this path only updates the stored
                        ' number, never the stored key.
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text, "SIMPLIR_DPNS")
                        If ConvertToDouble(xxx) > 0 Then
                            My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence_nungs = xxx
                        Else
                            TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence_nungs = 0
                            MsgBox("Licence non valide." & Chr(13) & " Merci de contacter le support.", vbCritical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & Chr(13) & "Merci de Contacter le support.", vbCritical)
                End If
            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", vbCritical)
                Me.Close()
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Same flow again, for module code "SIMPLIR_RASRF".
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Click
        Try
            If IsConnected() Then
                If (string_ucsn() <> ".....") Then
                    ' The key is sent untrimmed; belvibex_licence_w removes spaces only when
                    ' counting its length, not when sending it.
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text, "SIMPLIR_RASRF") Then
                        My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence = TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text
                        TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Enabled = False
                        ServicePointManager.Expect100Continue = True
                        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                        Dim x As belviBex.belvibex_connexions.belvibex_sessions = New belviBex.belvibex_connexions.belvibex_sessions
                        x.Timeout = 3000
                        My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence_nungs = Int(x.belvibex_numserie("SIMPLIR_RASRF", string_ucsn(), "LICENCE_SERVICE_KEY"))
                        x = Nothing
                        My.Settings.Save()
                        MsgBox("Félicitations." & Chr(13) & "Merci d'avoir choisi belviBex.", vbInformation)
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text, "SIMPLIR_RASRF")
                        If ConvertToDouble(xxx) > 0 Then
                            My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence_nungs = xxx
                        Else
                            TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence_nungs = 0
                            MsgBox("Licence non valide." & Chr(13) & " Merci de contacter le support.", vbCritical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & Chr(13) & "Merci de Contacter le support.", vbCritical)
                End If
            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", vbCritical)
                Me.Close()
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Same flow again, for module code "SIMPLIR_DRASRF".
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Click
        Try
            If IsConnected() Then
                If (string_ucsn() <> ".....") Then
                    ' Example: a key typed as "AB12 CD34" counts as 8 characters and is sent with
                    ' its space.
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text, "SIMPLIR_DRASRF") Then
                        My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence = TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text
                        TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Enabled = False
                        ServicePointManager.Expect100Continue = True
                        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                        Dim x As belviBex.belvibex_connexions.belvibex_sessions = New belviBex.belvibex_connexions.belvibex_sessions
                        x.Timeout = 3000
                        My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence_nungs = Int(x.belvibex_numserie("SIMPLIR_DRASRF", string_ucsn(), "LICENCE_SERVICE_KEY"))
                        x = Nothing
                        My.Settings.Save()
                        MsgBox("Félicitations." & Chr(13) & "Merci d'avoir choisi belviBex.", vbInformation)
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text, "SIMPLIR_DRASRF")
                        If ConvertToDouble(xxx) > 0 Then
                            My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence_nungs = xxx
                        Else
                            TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence_nungs = 0
                            MsgBox("Licence non valide." & Chr(13) & " Merci de contacter le support.", vbCritical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & Chr(13) & "Merci de Contacter le support.", vbCritical)
                End If
            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", vbCritical)
                Me.Close()
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Same flow again, for module code "SIMPL_CONNECT".
    ''' </summary>
    Private Sub ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Click
        Try
            If IsConnected() Then
                If (string_ucsn() <> ".....") Then
                    If belvibex_licence_w(TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text, "SIMPL_CONNECT") Then
                        My.Settings.BELVIBEX_SIMPL_CONNECT_Licence = TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text
                        TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ReadOnly = True
                        TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ForeColor = Color.Green
                        ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Enabled = False
                        ServicePointManager.Expect100Continue = True
                        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                        Dim x As belviBex.belvibex_connexions.belvibex_sessions = New belviBex.belvibex_connexions.belvibex_sessions
                        x.Timeout = 3000
                        My.Settings.BELVIBEX_SIMPL_CONNECT_Licence_nungs = Int(x.belvibex_numserie("SIMPL_CONNECT", string_ucsn(), "LICENCE_SERVICE_KEY"))
                        x = Nothing
                        My.Settings.Save()
                        MsgBox("Félicitations." & Chr(13) & "Merci d'avoir choisi belviBex.", vbInformation)
                    Else
                        xxx = belvibex_licence_v(TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text, "SIMPL_CONNECT")
                        If ConvertToDouble(xxx) > 0 Then
                            My.Settings.BELVIBEX_SIMPL_CONNECT_Licence_nungs = xxx
                        Else
                            TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ForeColor = Color.Red
                            My.Settings.BELVIBEX_SIMPL_CONNECT_Licence_nungs = 0
                            MsgBox("Licence non valide." & Chr(13) & " Merci de contacter le support.", vbCritical)
                        End If
                    End If
                Else
                    MsgBox("Les licences belviBex ne sont pas supportées sur ce type de machine." & Chr(13) & "Merci de Contacter le support.", vbCritical)
                End If
            Else
                MsgBox("Connectez-vous à internet pour gérer les licences.", vbCritical)
                Me.Close()
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Returns the machine identifier sent with every licence request: the BIOS serial, "....." for
    ''' rejected serials, a processor-based id, or a value read from a file when WMI fails.
    ''' </summary>
    Private Function string_ucsn() As String
        Try
            Dim nics As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
            Dim query As SelectQuery = New SelectQuery("Win32_bios")
            Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(query)
            Dim Information As ManagementObject = New ManagementObject
            ' The marker is set before the query, so a BIOS query that returns no rows still
            ' yields "....." and the handlers refuse activation.
            string_ucsn = "....."
            ' With several BIOS rows each pass overwrites the result, so the last row wins.
            For Each Information In search.Get()
                ' A row whose serialnumber is Nothing makes ToString throw, which sends control to
                ' the file fallback below.
                string_ucsn = Information("serialnumber").ToString()
                ' Serials containing any listed filler text, or made only of zeros, become
                ' "....."; e.g. "000000" has nothing left once its zeros are removed, so it is
                ' rejected.
                string_ucsn = IIf(string_ucsn.Contains("None") Or string_ucsn.Contains("Parallels") Or string_ucsn.Contains("OEM_Serial") Or string_ucsn.Contains("System Serial Number") Or string_ucsn.Contains("To be filled by O.E.M.") Or string_ucsn.Contains("1 or 1=1") Or Len(Replace(string_ucsn, "0", "")) = 0, ".....", string_ucsn)
                ' Serials containing 1234567890 or made only of spaces are replaced by
                ' string_CpuId; e.g. "   " survives the line above, since three characters remain,
                ' and lands here. IIf evaluates both branches, so string_CpuId runs on every pass
                ' even when its result is discarded.
                string_ucsn = IIf(string_ucsn.Contains("1234567890") Or (string_ucsn.ToString.Trim = ""), string_CpuId(), string_ucsn)
            Next
            Information = Nothing : search = Nothing : query = Nothing
            nics = Nothing
        Catch ex As Exception
            Try
                Dim lineCollection As String()
                ' Fallback when WMI throws: Mid below takes up to 200 characters from the third
                ' character of the first line, e.g. a first line "S:XYZ789" gives "XYZ789".
                lineCollection = System.IO.File.ReadAllLines("C:\Users\Public\belviBex\Parameters\belvibex.cfg")
                string_ucsn = Mid(lineCollection(0), 3, 200)
                lineCollection = Nothing
            Catch
                ' A missing or empty file lands here, since indexing an empty array throws, and
                ' yields the marker that the click handlers refuse.
                string_ucsn = "....."
            End Try
            ' The WMI error is shown even when the file supplied a value, and again on each later
            ' call to string_ucsn.
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Function

    ''' <summary>
    ''' Builds a processor-based identifier by joining the ProcessorId of each processor reported by
    ''' WMI.
    ''' </summary>
    Private Function string_CpuId() As String
        Try
            Dim computer As String = "."
            ' The "." computer name selects the local machine; the moniker returns a late-bound
            ' WMI service object.
            Dim wmi As Object = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & computer & "\root\cimv2")
            Dim collection As Object = wmi.ExecQuery("Select * from Win32_Processor")
            Dim strProcessorId As String = ""
            For Each obj In collection
                ' Each id is prefixed with ", ", e.g. two processors with ids A and B give ", A,
                ' B".
                strProcessorId &= ", " & obj.ProcessorId
            Next
            ' Dropping the first two characters removes the leading separator, so ", A, B" becomes
            ' "A, B" and the result "CPU_A, B"; with no processors the result is just "CPU_".
            If strProcessorId.Length > 0 Then strProcessorId = strProcessorId.Substring(2)
            string_CpuId = "CPU_" & strProcessorId
        Catch
            ' On failure the marker is returned; string_ucsn passes it on and the click handlers
            ' refuse it.
            string_CpuId = "....."
        End Try
    End Function

    ''' <summary>
    ''' Asks the service for the number linked to a module code, key and machine identifier; the
    ''' click handlers call it only after belvibex_licence_w returned False.
    ''' </summary>
    Private Function belvibex_licence_v(ByVal string_licence As String, string_module As String) As String
        Try
            ServicePointManager.Expect100Continue = True
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim x As belviBex.belvibex_connexions.belvibex_sessions = New belviBex.belvibex_connexions.belvibex_sessions
            x.Timeout = 3000
            ' Argument order differs from belvibex_licence_w: module code first, then the key.
            belvibex_licence_v = x.belvibex_nungs(string_module, string_licence, string_ucsn(), "LICENCE_SERVICE_KEY")
            x = Nothing
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
            ' The error box is shown before "#NA" is returned, so a failed call shows this error
            ' and then the handler's invalid-licence message.
            belvibex_licence_v = "#NA"
        End Try
    End Function

    ''' <summary>
    ''' Sends the key for activation and returns the service's answer. Long keys return False
    ''' without a network call, and so does any exception, because a Boolean function with no
    ''' assigned result returns False.
    ''' </summary>
    Private Function belvibex_licence_w(ByVal string_licence As String, ByVal string_module As String) As Boolean
        Try
            ServicePointManager.Expect100Continue = True
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ' Spaces are ignored when counting: "ABCD EFGH IJKL MNOP QR" has 18 other characters
            ' and is rejected, while "ABCD EFGH IJKL MNOP Q" with 17 goes on.
            If Len(Replace(string_licence, " ", "")) > 17 Then Return False
            Dim x As belviBex.belvibex_connexions.belvibex_sessions = New belviBex.belvibex_connexions.belvibex_sessions
            x.Timeout = 3000
            ' string_ucsn runs again here, so a WMI failure also shows its message box during
            ' activation.
            belvibex_licence_w = x.belvibex_w(string_licence, string_module, string_ucsn(), "LICENCE_SERVICE_KEY")
            x = Nothing
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Function

#Region " TextChanged "

    ''' <summary>
    ''' Keeps the stored key in step with the box as the user types and enables the activate button
    ''' only when text remains.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIS_LFMN_Licence_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.TextChanged
        Try
            ' Assigning the trimmed text raises TextChanged again when spaces were removed; that
            ' nested pass finds nothing left to trim.
            TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text = TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text.Trim
            ' The key is written to My.Settings on every change, before any activation and without
            ' calling Save.
            My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence = TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text.Trim
            ' Any edit makes the box editable again.
            TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.ReadOnly = False
            ' Example: " AB12 " is trimmed to "AB12" and enables "Activer"; "   " trims to
            ' nothing, so the button shows "..." and is disabled.
            If Not TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text = "" Then
                ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Text = "Activer"
                ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Enabled = True
            Else
                ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Text = "..."
                ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Enabled = False
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Same handling for the DRVT box; storing the already trimmed Text gives the same value as the
    ''' LFMN handler's extra Trim.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIS_DRVT_Licence_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.TextChanged
        Try
            TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text = TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text.Trim
            My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence = TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text
            TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ReadOnly = False
            If Not TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text = "" Then
                ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Text = "Activer"
                ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Enabled = True
            Else
                ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Text = "..."
                ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Enabled = False
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Sub

#End Region

End Class
