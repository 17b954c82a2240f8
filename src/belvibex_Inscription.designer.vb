<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class belvibex_Inscription
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(belvibex_Inscription))
        Me.TextBox_email = New System.Windows.Forms.TextBox()
        Me.TextBox_prenom = New System.Windows.Forms.TextBox()
        Me.TextBox_nom = New System.Windows.Forms.TextBox()
        Me.TextBox_fonction = New System.Windows.Forms.TextBox()
        Me.TextBox_societe = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Envoyer_Button = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Save_Boutton = New System.Windows.Forms.Button()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox_email
        '
        Me.TextBox_email.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_email.Location = New System.Drawing.Point(142, 155)
        Me.TextBox_email.Multiline = True
        Me.TextBox_email.Name = "TextBox_email"
        Me.TextBox_email.Size = New System.Drawing.Size(411, 24)
        Me.TextBox_email.TabIndex = 0
        '
        'TextBox_prenom
        '
        Me.TextBox_prenom.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_prenom.Location = New System.Drawing.Point(142, 215)
        Me.TextBox_prenom.Multiline = True
        Me.TextBox_prenom.Name = "TextBox_prenom"
        Me.TextBox_prenom.Size = New System.Drawing.Size(411, 24)
        Me.TextBox_prenom.TabIndex = 2
        '
        'TextBox_nom
        '
        Me.TextBox_nom.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_nom.Location = New System.Drawing.Point(142, 185)
        Me.TextBox_nom.Multiline = True
        Me.TextBox_nom.Name = "TextBox_nom"
        Me.TextBox_nom.Size = New System.Drawing.Size(411, 24)
        Me.TextBox_nom.TabIndex = 1
        '
        'TextBox_fonction
        '
        Me.TextBox_fonction.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_fonction.Location = New System.Drawing.Point(142, 245)
        Me.TextBox_fonction.Multiline = True
        Me.TextBox_fonction.Name = "TextBox_fonction"
        Me.TextBox_fonction.Size = New System.Drawing.Size(411, 24)
        Me.TextBox_fonction.TabIndex = 3
        '
        'TextBox_societe
        '
        Me.TextBox_societe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_societe.Location = New System.Drawing.Point(142, 275)
        Me.TextBox_societe.Multiline = True
        Me.TextBox_societe.Name = "TextBox_societe"
        Me.TextBox_societe.Size = New System.Drawing.Size(411, 24)
        Me.TextBox_societe.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 155)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Adresse mail (*) ............"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 189)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 18)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Nom ......................."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 219)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 18)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Prénom ...................."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 249)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(154, 18)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Fonction ....................."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 279)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(166, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Société .........................."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 316)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "(*) Champs obligatoires"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.Location = New System.Drawing.Point(469, 356)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(84, 29)
        Me.Cancel_Button.TabIndex = 6
        Me.Cancel_Button.Text = "Annuler"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'Envoyer_Button
        '
        Me.Envoyer_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Envoyer_Button.Location = New System.Drawing.Point(379, 356)
        Me.Envoyer_Button.Name = "Envoyer_Button"
        Me.Envoyer_Button.Size = New System.Drawing.Size(84, 29)
        Me.Envoyer_Button.TabIndex = 5
        Me.Envoyer_Button.Text = "Envoyer"
        Me.Envoyer_Button.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(16, 11)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(537, 119)
        Me.RichTextBox1.TabIndex = 13
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Save_Boutton
        '
        Me.Save_Boutton.Enabled = False
        Me.Save_Boutton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Boutton.Location = New System.Drawing.Point(289, 356)
        Me.Save_Boutton.Name = "Save_Boutton"
        Me.Save_Boutton.Size = New System.Drawing.Size(84, 29)
        Me.Save_Boutton.TabIndex = 14
        Me.Save_Boutton.Text = "Enregistrer"
        Me.Save_Boutton.UseVisualStyleBackColor = True
        '
        'TextBox_id
        '
        Me.TextBox_id.Enabled = False
        Me.TextBox_id.Location = New System.Drawing.Point(14, 349)
        Me.TextBox_id.Multiline = True
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.ReadOnly = True
        Me.TextBox_id.Size = New System.Drawing.Size(43, 36)
        Me.TextBox_id.TabIndex = 15
        Me.TextBox_id.Visible = False
        '
        'belvibex_Inscription
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(565, 397)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox_id)
        Me.Controls.Add(Me.Save_Boutton)
        Me.Controls.Add(Me.Envoyer_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_societe)
        Me.Controls.Add(Me.TextBox_fonction)
        Me.Controls.Add(Me.TextBox_nom)
        Me.Controls.Add(Me.TextBox_prenom)
        Me.Controls.Add(Me.TextBox_email)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "belvibex_Inscription"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "belviBex - Inscription"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox_email As TextBox
    Friend WithEvents TextBox_prenom As TextBox
    Friend WithEvents TextBox_nom As TextBox
    Friend WithEvents TextBox_fonction As TextBox
    Friend WithEvents TextBox_societe As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents Envoyer_Button As Button
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Save_Boutton As Button
    Friend WithEvents TextBox_id As TextBox
End Class
