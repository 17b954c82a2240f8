' Keeps each licence-key box on the licence management form in step with its application setting
' and its activation button. Each of the ten TextChanged handlers is tied to one TextBox, one
' My.Settings entry and one ButtonSave control. On every edit, the handler trims the text, copies
' it into the setting and unlocks the box. It then labels and enables the button according to
' whether any key text remains. Errors in a handler are caught and shown in a message box. A
' separate button closes the form.
Partial Public Class belvibex_Gestion_Licences
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The nine handlers below repeat these steps for their own box, setting and button, so a
    ''' change to this sequence usually needs making in all ten.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.TextChanged
        Try

            ' When trimming removes something, this assignment raises TextChanged again, and a
            ' nested run handles the already-trimmed value, which has nothing left to trim. For
            ' example, pasting "  AB12 " leaves "AB12". A space typed at either end disappears at
            ' once.
            Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text = Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text.Trim
            ' The setting takes the trimmed value in memory on every keystroke, including the
            ' empty string; nothing in this handler saves settings to disk.
            My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence = Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text
            ' Any edit makes the box editable again, whatever had set it to read-only before.
            Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.ReadOnly = False

            ' Input made only of spaces trims to "" and falls into the Else branch, so a box
            ' holding just whitespace leaves the button disabled with the "..." label.
            If Me.TextBox_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLIS_DRVPNR_Licence.Enabled = False
            End If

        Catch ex As Exception
            ' Passing True asks for file and line data. Frame 0 is the method where the exception
            ' was thrown, and GetFileLineNumber gives 0 when no debug symbols are available.
            Dim st As StackTrace = New StackTrace(ex, True)
            ' The message joins the exception text, this handler's name as passed through
            ' ProcedureId, and that line number. Catching here keeps the exception from escaping
            ' the event handler.
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same trim, store, unlock and button-state steps as the first handler, for the ETATVENTES box
    ''' and its setting and button.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.TextChanged
        Try

            ' For example, "  XY  " becomes "XY". The nested TextChanged run this causes sees "XY"
            ' and makes no further change.
            Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text = Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text.Trim
            My.Settings.BELVIBEX_SIMPLIS_ETATVENTES_Licence = Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text
            Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.ReadOnly = False

            ' An empty box, whether cleared or emptied by trimming, disables the button. Any
            ' remaining character enables it as "Activer".
            If Me.TextBox_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLIS_ETATVENTES_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the DTS licence box, its setting and its activation button consistent, using the same
    ''' steps as the handlers above.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIR_DTS_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLIR_DTS_Licence.TextChanged
        Try

            Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text = Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text.Trim
            ' The setting mirrors the box on each change, so clearing the box also clears the
            ' stored key in memory.
            My.Settings.BELVIBEX_SIMPLIR_DTS_Licence = Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text
            Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ReadOnly = False

            If Me.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the RELDED licence box with the same trim, store, unlock and enable sequence.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.TextChanged
        Try

            Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text = Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text.Trim
            My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence = Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text
            Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.ReadOnly = False

            ' A one-character key such as "K" is enough to enable the button. Only the empty
            ' string disables it.
            If Me.TextBox_BELVIBEX_SIMPLTVA_RELDED_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLTVA_RELDED_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the DPAPSA box. It differs from the others only in trimming a second time before
    ''' storing.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.TextChanged
        Try

            Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text = Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text.Trim
            ' The Text value was already trimmed just above, so this second Trim stores the same
            ' string the other handlers store.
            My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence = Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text.Trim
            Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.ReadOnly = False

            If Me.TextBox_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLIS_DPAPSA_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the DPPRF box with the same steps and the same double trim as the DPAPSA handler.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.TextChanged
        Try

            Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text = Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text.Trim
            ' As in the DPAPSA handler, the extra Trim does not change the stored value, because
            ' the box text is already trimmed.
            My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence = Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text.Trim
            Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.ReadOnly = False

            If Me.TextBox_BELVIBEX_SIMPLIS_DPPRF_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLIS_DPPRF_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the DPNS licence box, its setting and its activation button with the shared
    ''' sequence.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIR_DPNS_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.TextChanged
        Try

            Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text = Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text.Trim
            My.Settings.BELVIBEX_SIMPLIR_DPNS_Licence = Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text
            Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.ReadOnly = False

            ' The check compares the trimmed text, so "   " counts as empty here, and "A B" keeps
            ' its inner space and counts as filled.
            If Me.TextBox_BELVIBEX_SIMPLIR_DPNS_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLIR_DPNS_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the RASRF licence box with the shared trim, store, unlock and button-state steps.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIR_RASRF_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.TextChanged
        Try

            Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text = Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text.Trim
            My.Settings.BELVIBEX_SIMPLIR_RASRF_Licence = Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text
            Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.ReadOnly = False

            If Me.TextBox_BELVIBEX_SIMPLIR_RASRF_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLIR_RASRF_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the DRASRF licence box. It is independent of the RASRF handler above: each writes
    ''' only its own setting and button.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.TextChanged
        Try

            Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text = Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text.Trim
            My.Settings.BELVIBEX_SIMPLIR_DRASRF_Licence = Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text
            Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.ReadOnly = False

            If Me.TextBox_BELVIBEX_SIMPLIR_DRASRF_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPLIR_DRASRF_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the CONNECT licence box, the last of the ten handlers, with the same sequence.
    ''' </summary>
    Private Sub TextBox_BELVIBEX_SIMPL_CONNECT_Licence_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BELVIBEX_SIMPL_CONNECT_Licence.TextChanged
        Try

            Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text = Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text.Trim
            My.Settings.BELVIBEX_SIMPL_CONNECT_Licence = Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text
            Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.ReadOnly = False

            ' Choosing "Activer" versus "..." here is the only place in this form section that
            ' decides this button's label and enabled state.
            If Me.TextBox_BELVIBEX_SIMPL_CONNECT_Licence.Text <> "" Then
                Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Text = "Activer"
                Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Enabled = True
            Else
                Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Text = "..."
                Me.ButtonSave_BELVIBEX_SIMPL_CONNECT_Licence.Enabled = False
            End If

        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & _
                   "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod.Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form. The settings were already updated in memory by the TextChanged handlers,
    ''' and nothing here saves them.
    ''' </summary>
    Private Sub Button_Fermer_Click(sender As Object, e As EventArgs) Handles Button_Fermer.Click
        Me.Close()
    End Sub


End Class
