Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main form, or the form that the first argument names by its class name without
        ''' "belvibex_" (for example "AboutBox"). The declaration module that fills the options of
        ''' EnvoyerDeclarTva, and the caller that chooses the SIMPL page, are not in this program:
        ''' their arguments follow the form's name.
        ''' </summary>
        Private Function StartForm() As Global.System.Windows.Forms.Form
            Dim Args = Me.CommandLineArgs
            If Args.Count = 0 Then Return Global.belviBex.belvibex_ToDoListManager
            Dim StartedForm As Global.System.Windows.Forms.Form = CallByName(My.Forms, "belvibex_" & Args(0), CallType.Get)
            Select Case LCase(Args(0))
                Case "envoyerdeclartva"
                    NameOfSelectedFile = IO.Path.GetFileName(Args(1))
                    PathOfSelectedFile = IO.Path.GetDirectoryName(IO.Path.GetFullPath(Args(1)))
                    Option_EnvoyerDeclarTva_RelDed = True
                    Option_EnvoyerDeclarTva_Etranger = True
                    AddHandler StartedForm.FormClosed, AddressOf EnvoyerDeclarTva_Closed
                Case "simpl_popup"
                    SimplConnect_Popup_Url = Simpl_Connect_Link(Args(1), If(Args.Count > 2, Args(2), ""))
            End Select
            Return StartedForm
        End Function

        ''' <summary>
        ''' Hands the send options back to the caller, one name=value a line.
        ''' </summary>
        Private Sub EnvoyerDeclarTva_Closed(sender As Object, e As Global.System.Windows.Forms.FormClosedEventArgs)
            If CType(sender, Global.System.Windows.Forms.Form).DialogResult <> Global.System.Windows.Forms.DialogResult.OK Then Return
            Console.WriteLine("Option_EnvoyerDeclarTva_Credit_Verifier=" & Option_EnvoyerDeclarTva_Credit_Verifier)
            Console.WriteLine("Option_EnvoyerDeclarTva_RelDed_Joindre=" & Option_EnvoyerDeclarTva_RelDed_Joindre)
            Console.WriteLine("Option_EnvoyerDeclarTva_RelDed_Generer=" & Option_EnvoyerDeclarTva_RelDed_Generer)
            Console.WriteLine("Option_EnvoyerDeclarTva_RelDed_NameOfZipToJoindre=" & Option_EnvoyerDeclarTva_RelDed_NameOfZipToJoindre)
            Console.WriteLine("Option_EnvoyerDeclarTva_Etranger_Saisie=" & Option_EnvoyerDeclarTva_Etranger_Saisie)
            Console.WriteLine("Option_EnvoyerDeclarTva_Etranger_Joindre=" & Option_EnvoyerDeclarTva_Etranger_Joindre)
            Console.WriteLine("Option_EnvoyerDeclarTva_Etranger_Generer=" & Option_EnvoyerDeclarTva_Etranger_Generer)
            Console.WriteLine("Option_EnvoyerDeclarTva_Etranger_NameOfPdfToJoindre=" & Option_EnvoyerDeclarTva_Etranger_NameOfPdfToJoindre)
        End Sub
    End Class
End Namespace
