Partial Public Class belvibex_Contribuables
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns "0" for every ProcedureName.
    ''' </summary>
    Private Function ProcedureId(ProcedureName As String) As String
        ProcedureId = "0"
    End Function

    Private Function Belvibex_Module_ID() As String
        '*** Valeur de retour par défaut
        Try
            ' Set before the read so that any failure path returns an empty string.
            Belvibex_Module_ID = ""
            '*** Retourner l'identification du Module
            Belvibex_Module_ID = belvibex_Public.appExcel.Names.Item("BELVIBEX_MODULE_ID").RefersToRange.Value
        Catch ex As Exception
            ' A missing "BELVIBEX_MODULE_ID" name or an unavailable workbook both end here with "".
            Belvibex_Module_ID = ""
        End Try
    End Function

    Private Sub affect_Tatouty()
        'Tatouage du code a faire une fois pour toute dans le module
        Try
            ' Spaces are stripped only to measure and cut long values: a 20-character serial keeps
            ' its first 17 characters, giving 7 + 17 + 2 = 26 characters. Shorter values are
            ' appended with their spaces kept.
            If Len(Replace(string_ucsn, " ", "")) > 17 Then
                tatouty = "CDNOQRZ" & Microsoft.VisualBasic.Left(Replace(string_ucsn, " ", ""), 17) & "73"
            Else
                ' The "....." value yields just "73", with no prefix.
                tatouty = IIf(string_ucsn = ".....", "", "CDNOQRZ" & string_ucsn) & "73"
            End If
        Catch
            ' Any failure leaves tatouty empty instead of throwing from the Load handler.
            tatouty = ""
        End Try
    End Sub

    Private Sub belvibex_Contribuables_Load(sender As Object, e As EventArgs) Handles Me.Load
        WindowState = System.Windows.Forms.FormWindowState.Maximized
        ' The marking code is built before any data is read, even when the file is missing.
        affect_Tatouty()

        ' With no file, the grid stays empty and nothing is decrypted.
        If My.Computer.FileSystem.FileExists(belvibex_Public.xlmDataBaseData_Contribuables) = True Then
            Contribuables.ReadXml(belvibex_Public.xlmDataBaseData_Contribuables)
            ' Runs right after ReadXml: when the current record has no IF_Num, it is removed through
            ' the binding source before decrypting, and the grid is bound afresh.
            If Len(ContribuablesBindingSource.Current("IF_Num").ToString) = 0 Then ContribuablesBindingSource.RemoveCurrent() : ContribuablesBindingSource.ResetBindings(True)

            ' From here on the table holds decrypted passwords in memory.
            For Each dr As DataRow In Contribuables.Contribuables.Rows
                dr("Password") = Decrypt(dr("Password").ToString)
            Next
        End If
    End Sub

End Class
