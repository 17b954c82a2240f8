''' <summary>
''' Drives the registration window on a machine id that no earlier test has used, because the
''' constructor writes a new one each time. On the first opening the email is empty and only Envoyer
''' is enabled. Sending a filled form hides the window. The second opening shows the stored fields
''' with only Save enabled, and the third confirms the saved change. Refused sends are checked
''' through the dialog texts that Messages collects.
''' </summary>
Public Class InscriptionTests

    ''' <summary>
    ''' Le service garde les inscrits tant qu'il tourne : chaque test prend une machine nouvelle.
    ''' </summary>
    Public Sub New()
        MachineId("INS-" & Guid.NewGuid.ToString("N"))
    End Sub

    ''' <summary>
    ''' Each call builds a new form and shows it under Messages, so a dialog raised while loading is
    ''' answered instead of blocking. The tests reopen the window this way to read back what the
    ''' previous instance stored.
    ''' </summary>
    Private Shared Function Opened() As belvibex_Inscription
        Dim Form As New belvibex_Inscription
        Messages(Sub() Form.Show())
        Return Form
    End Function

    <Fact>
    Public Sub Inscription_RegistersNewMachineThenShowsAndUpdatesIt()
        Using Form = Opened()
            Assert.Equal("", Form.TextBox_email.Text)
            Assert.True(Form.Envoyer_Button.Enabled)
            Assert.False(Form.Save_Boutton.Enabled)
            Form.TextBox_email.Text = "k.alaoui@cabinet.ma"
            Form.TextBox_nom.Text = "Alaoui"
            Form.TextBox_prenom.Text = "Karim"
            Form.TextBox_fonction.Text = "Comptable"
            Form.TextBox_societe.Text = "Cabinet Atlas"
            Messages(Sub() Form.Envoyer_Button.PerformClick())
            Assert.False(Form.Visible)
        End Using
        Using Form = Opened()
            Assert.Equal({"k.alaoui@cabinet.ma", "Alaoui", "Karim", "Comptable", "Cabinet Atlas"}, {Form.TextBox_email.Text, Form.TextBox_nom.Text, Form.TextBox_prenom.Text, Form.TextBox_fonction.Text, Form.TextBox_societe.Text})
            Assert.False(Form.Envoyer_Button.Enabled)
            Assert.True(Form.Save_Boutton.Enabled)
            Form.TextBox_fonction.Text = "Expert-comptable"
            Messages(Sub() Form.Save_Boutton.PerformClick())
            Assert.False(Form.Visible)
        End Using
        Using Form = Opened()
            Assert.Equal("Expert-comptable", Form.TextBox_fonction.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Envoyer_RefusesEmptyOrWrongEmail()
        Using Form = Opened()
            Assert.Equal({"Le champs adresse mail est vide."}, Messages(Sub() Form.Envoyer_Button.PerformClick()))
            Form.TextBox_email.Text = "k.alaoui@cabinet"
            Assert.Equal({"email incorrect : k.alaoui@cabinet"}, Messages(Sub() Form.Envoyer_Button.PerformClick()))
            Assert.True(Form.Visible)
        End Using
        ' A refused send leaves the machine unregistered, so a fresh opening still offers Envoyer.
        Using Form = Opened()
            Assert.True(Form.Envoyer_Button.Enabled)
        End Using
    End Sub
End Class
