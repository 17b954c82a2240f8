Imports System.IO

Public Class belvibex_EnvoyerDeclarTva

    ''' <summary>
    ''' Fills the dialog from the module-level Option_EnvoyerDeclarTva_* values and preselects files
    ''' found next to NameOfSelectedFile.
    ''' </summary>
    Private Sub belvibex_EnvoyerDeclarTva_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        '/ Initialisation des champs
        FormOption_ContribuableNom.Text = Option_EnvoyerDeclarTva_ContribuableNom
        FormOption_ContribuableIF.Text = Option_EnvoyerDeclarTva_ContribuableIF
        FormOption_Periode.Text = Option_EnvoyerDeclarTva_Periode
        FormOption_Regime.Text = Option_EnvoyerDeclarTva_Regime

        '/ Controle de credit par défaut
        FormOption_Credit_Verifier.Checked = True

        '/ Relevé des déductions par défaut
        If Option_EnvoyerDeclarTva_RelDed Then

            '/ Traitement des fichier EDI (.zip et parmi ceux-ci les .xml)
            Try
                ' Only the top level of the declaration's folder is listed. If listing fails, the
                ' outer Catch leaves both options unchecked and still enabled.
                For Each zip As String In System.IO.Directory.GetFiles(PathOfSelectedFile)
                    ' GetExtension returns an empty string for a name without extension.
                    ' Lowercasing also accepts ".ZIP".
                    If LCase(Path.GetExtension(zip).ToString) = ".zip" Then '/ élimination des fichiers sans extension
                        FormOption_RelDed_Fichier.Items.Add(Path.GetFileName(zip))
                    End If
                Next

                If FormOption_RelDed_Fichier.Items.Count > 0 Then
                    Try '/ Positionnement automatique sur le nom de fichier Zip
                        ' The name is derived from the declaration file name, with a
                        ' case-sensitive replacement. For example, "X_Declaration.xml" gives
                        ' "X_ReleveDeductions_xml.zip". A name without "Declaration" only gets the
                        ' new extension.
                        Dim filename_zip As String = Replace(Path.GetFileNameWithoutExtension(NameOfSelectedFile), "Declaration", "ReleveDeductions_xml") & ".zip"
                        ' FindString does a case-insensitive prefix match and returns -1 when
                        ' nothing matches, which leaves no file selected while Joindre is still
                        ' checked. OK will then ask for a file. The index is taken from the sorted
                        ' list.
                        FormOption_RelDed_Fichier.SelectedIndex = FormOption_RelDed_Fichier.FindString(filename_zip).ToString
                    Catch ex As Exception

                    End Try
                    '/ Choix par défaut <Joindre le fichier>
                    FormOption_RelDed_Joindre.Checked = True
                Else
                    '/ Pas de fichier <Relevé des déductions> dans le répertoire sélectionné
                    FormOption_RelDed_Joindre.Checked = False
                    ' Joindre must stay disabled here, because the Generer handler only unchecks
                    ' Joindre while it is enabled.
                    FormOption_RelDed_Joindre.Enabled = False
                    '/ Choix par défaut <Générer le fichier>
                    FormOption_RelDed_Generer.Checked = True
                End If

            Catch ex As Exception

            End Try
        Else
            '/ Pas de <Relevé des déductions>
            FormOption_RelDed_Joindre.Checked = False
            FormOption_RelDed_Generer.Checked = False
            FormOption_RelDed_Joindre.Enabled = False
            FormOption_RelDed_Generer.Enabled = False
        End If

        '/ Liste des contribuables étrangers par défaut
        If Option_EnvoyerDeclarTva_Etranger Then
            '/ Choix par défaut <Saisie de la liste à partir de la déclaration électronique>
            FormOption_Entranger_Saisie.Checked = True

            '/ Traitement des fichiers Pdf
            Try
                For Each zip As String In System.IO.Directory.GetFiles(PathOfSelectedFile)
                    If LCase(Path.GetExtension(zip).ToString) = ".pdf" Then '/ élimination des fichiers sans extension
                        FormOption_Etranger_Fichier.Items.Add(Path.GetFileName(zip))
                    End If
                Next

                If FormOption_Etranger_Fichier.Items.Count > 0 Then
                    Try '/ Positionnement automatique sur le nom de fichier Pdf
                        Dim filename_pdf As String = Replace(Path.GetFileNameWithoutExtension(NameOfSelectedFile), "Declaration", "ListeContribuablesEtrangers") & ".pdf"
                        ' This list is not sorted, so items keep the order returned by GetFiles.
                        FormOption_Etranger_Fichier.SelectedIndex = FormOption_Etranger_Fichier.FindString(filename_pdf).ToString
                    Catch ex As Exception

                    End Try
                    '/ Choix par défaut <Joindre le fichier>
                    FormOption_Etranger_Joindre.Checked = True
                Else
                    '/ Pas de fichier <Liste des contribuables étrangers> dans le répertoire sélectionné
                    FormOption_Etranger_Joindre.Checked = False
                    FormOption_Etranger_Joindre.Enabled = False
                    '/ Choix par défaut <Générer le fichier>
                    FormOption_Etranger_Generer.Checked = True
                End If

            Catch ex As Exception

            End Try
        Else
            '/ Pas de <Etranger>
            FormOption_Entranger_Saisie.Checked = False
            ' With no foreign list, all three options are cleared and locked, so OK saves False
            ' for each.
            FormOption_Entranger_Saisie.Enabled = False
            FormOption_Etranger_Joindre.Checked = False
            FormOption_Etranger_Joindre.Enabled = False
            FormOption_Etranger_Generer.Checked = False
            FormOption_Etranger_Generer.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Validates the choices and copies every choice back to the module-level options. Nothing is
    ''' saved if a file is missing.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        '/ Controle des choix
        If (((FormOption_RelDed_Joindre.Checked = True) And (IsNothing(FormOption_RelDed_Fichier.SelectedItem)))) Or _
           (((FormOption_Etranger_Joindre.Checked = True) And (IsNothing(FormOption_Etranger_Fichier.SelectedItem)))) Then

            ' Only the first missing file is reported per click. The red warning is cleared when
            ' the option is unchecked or a file is picked.
            If ((FormOption_RelDed_Joindre.Checked = True) And (IsNothing(FormOption_RelDed_Fichier.SelectedItem))) Then '/ Relevé des déductions
                MsgBox("Sélectionnez un fichier Zip <Relevé des déductions> dans la liste", MsgBoxStyle.Critical, "belviBex")
                FormOption_RelDed_Joindre.ForeColor = Color.Red
                Exit Sub
            End If

            If ((FormOption_Etranger_Joindre.Checked = True) And (IsNothing(FormOption_Etranger_Fichier.SelectedItem))) Then '/ Liste des contribuables étrangers
                FormOption_Etranger_Joindre.ForeColor = Color.Red
                MsgBox("Sélectionnez un fichier Pdf <Liste contribuables étrangers> dans la liste", MsgBoxStyle.Critical, "belviBex")
                Exit Sub
            End If
        End If

        '/ Sauvegarde des choix
        Option_EnvoyerDeclarTva_Credit_Verifier = FormOption_Credit_Verifier.Checked

        Option_EnvoyerDeclarTva_RelDed_Joindre = FormOption_RelDed_Joindre.Checked
        Option_EnvoyerDeclarTva_RelDed_Generer = FormOption_RelDed_Generer.Checked
        ' SelectedItem is Nothing when no file is chosen, for example with Generer. The exception
        ' is swallowed and the option keeps its previous value.
        Try '/ Récupération du nom de fichier Zip en cas d'erreur sur le pointeur SelectedItem
            Option_EnvoyerDeclarTva_RelDed_NameOfZipToJoindre = FormOption_RelDed_Fichier.SelectedItem.ToString
        Catch ex As Exception

        End Try

        Option_EnvoyerDeclarTva_Etranger_Saisie = FormOption_Entranger_Saisie.Checked
        Option_EnvoyerDeclarTva_Etranger_Joindre = FormOption_Etranger_Joindre.Checked
        Option_EnvoyerDeclarTva_Etranger_Generer = FormOption_Etranger_Generer.Checked
        Try '/ Récupération du nom de fichier Pdf en cas d'erreur sur le pointeur SelectedItem
            Option_EnvoyerDeclarTva_Etranger_NameOfPdfToJoindre = FormOption_Etranger_Fichier.SelectedItem.ToString
        Catch ex As Exception

        End Try

        '/ Fermeture de la fenêtre de gestion des options
        DialogResult = DialogResult.OK
        Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        '/ Fermeture de la fenêtre de gestion des options
        DialogResult = DialogResult.Cancel
        Close()

    End Sub


    ''' <summary>
    ''' Joindre and Generer exclude each other, but both may be left unchecked. The default colour
    ''' is copied from the credit check box.
    ''' </summary>
    Private Sub FormOption_ReleveDed_Joindre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormOption_RelDed_Joindre.CheckedChanged

        If FormOption_RelDed_Joindre.Checked Then
            FormOption_RelDed_Generer.Checked = False
        Else
            FormOption_RelDed_Joindre.ForeColor = FormOption_Credit_Verifier.ForeColor
        End If
    End Sub

    ''' <summary>
    ''' Unchecking Joindre here clears any red warning through its own handler.
    ''' </summary>
    Private Sub FormOption_ReleveDed_GenererEtJoindre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormOption_RelDed_Generer.CheckedChanged

        If FormOption_RelDed_Generer.Checked Then
            If FormOption_RelDed_Joindre.Enabled Then
                FormOption_RelDed_Joindre.Checked = False
            End If
        End If
    End Sub

    Private Sub FormOption_Etranger_Joindre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormOption_Etranger_Joindre.CheckedChanged

        If FormOption_Etranger_Joindre.Checked Then
            FormOption_Etranger_Generer.Checked = False
        Else
            FormOption_Etranger_Joindre.ForeColor = FormOption_Credit_Verifier.ForeColor
        End If
    End Sub

    Private Sub FormOption_Etranger_GenererEtJoindre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormOption_Etranger_Generer.CheckedChanged

        If FormOption_Etranger_Generer.Checked Then
            If FormOption_Etranger_Joindre.Enabled Then
                FormOption_Etranger_Joindre.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Choosing a file clears the red warning set by OK.
    ''' </summary>
    Private Sub FormOption_RelDed_Fichier_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormOption_RelDed_Fichier.SelectedIndexChanged
        FormOption_RelDed_Joindre.ForeColor = FormOption_Credit_Verifier.ForeColor
    End Sub

    Private Sub FormOption_Etranger_Fichier_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormOption_Etranger_Fichier.SelectedIndexChanged
        FormOption_Etranger_Joindre.ForeColor = FormOption_Credit_Verifier.ForeColor
    End Sub
End Class
