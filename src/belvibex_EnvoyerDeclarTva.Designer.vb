<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class belvibex_EnvoyerDeclarTva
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(belvibex_EnvoyerDeclarTva))
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FormOption_RelDed_Generer = New System.Windows.Forms.CheckBox()
        Me.FormOption_RelDed_Fichier = New System.Windows.Forms.ComboBox()
        Me.FormOption_RelDed_Joindre = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FormOption_Etranger_Generer = New System.Windows.Forms.CheckBox()
        Me.FormOption_Etranger_Fichier = New System.Windows.Forms.ComboBox()
        Me.FormOption_Entranger_Saisie = New System.Windows.Forms.CheckBox()
        Me.FormOption_Etranger_Joindre = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FormOption_Regime = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FormOption_Periode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FormOption_ContribuableIF = New System.Windows.Forms.TextBox()
        Me.FormOption_ContribuableNom = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FormOption_Credit_Verifier = New System.Windows.Forms.CheckBox()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FormOption_RelDed_Generer)
        Me.GroupBox1.Controls.Add(Me.FormOption_RelDed_Fichier)
        Me.GroupBox1.Controls.Add(Me.FormOption_RelDed_Joindre)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 204)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 87)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Relevé des déductions"
        '
        'FormOption_RelDed_Generer
        '
        Me.FormOption_RelDed_Generer.AutoSize = True
        Me.FormOption_RelDed_Generer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_RelDed_Generer.Location = New System.Drawing.Point(17, 64)
        Me.FormOption_RelDed_Generer.Name = "FormOption_RelDed_Generer"
        Me.FormOption_RelDed_Generer.Size = New System.Drawing.Size(322, 19)
        Me.FormOption_RelDed_Generer.TabIndex = 7
        Me.FormOption_RelDed_Generer.Text = "Générer le fichier à partir de la déclaration et le joindre"
        Me.FormOption_RelDed_Generer.UseVisualStyleBackColor = True
        '
        'FormOption_RelDed_Fichier
        '
        Me.FormOption_RelDed_Fichier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FormOption_RelDed_Fichier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_RelDed_Fichier.FormattingEnabled = True
        Me.FormOption_RelDed_Fichier.Location = New System.Drawing.Point(34, 39)
        Me.FormOption_RelDed_Fichier.Name = "FormOption_RelDed_Fichier"
        Me.FormOption_RelDed_Fichier.Size = New System.Drawing.Size(334, 21)
        Me.FormOption_RelDed_Fichier.Sorted = True
        Me.FormOption_RelDed_Fichier.TabIndex = 2
        '
        'FormOption_RelDed_Joindre
        '
        Me.FormOption_RelDed_Joindre.AutoSize = True
        Me.FormOption_RelDed_Joindre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_RelDed_Joindre.Location = New System.Drawing.Point(17, 22)
        Me.FormOption_RelDed_Joindre.Name = "FormOption_RelDed_Joindre"
        Me.FormOption_RelDed_Joindre.Size = New System.Drawing.Size(159, 19)
        Me.FormOption_RelDed_Joindre.TabIndex = 6
        Me.FormOption_RelDed_Joindre.Text = "Joindre le fichier (EDI) ..."
        Me.FormOption_RelDed_Joindre.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FormOption_Etranger_Generer)
        Me.GroupBox2.Controls.Add(Me.FormOption_Etranger_Fichier)
        Me.GroupBox2.Controls.Add(Me.FormOption_Entranger_Saisie)
        Me.GroupBox2.Controls.Add(Me.FormOption_Etranger_Joindre)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 311)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(375, 113)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Liste des contribuables étrangers"
        '
        'FormOption_Etranger_Generer
        '
        Me.FormOption_Etranger_Generer.AutoSize = True
        Me.FormOption_Etranger_Generer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_Etranger_Generer.Location = New System.Drawing.Point(18, 90)
        Me.FormOption_Etranger_Generer.Name = "FormOption_Etranger_Generer"
        Me.FormOption_Etranger_Generer.Size = New System.Drawing.Size(322, 19)
        Me.FormOption_Etranger_Generer.TabIndex = 5
        Me.FormOption_Etranger_Generer.Text = "Générer le fichier à partir de la déclaration et le joindre"
        Me.FormOption_Etranger_Generer.UseVisualStyleBackColor = True
        '
        'FormOption_Etranger_Fichier
        '
        Me.FormOption_Etranger_Fichier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FormOption_Etranger_Fichier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_Etranger_Fichier.FormattingEnabled = True
        Me.FormOption_Etranger_Fichier.Location = New System.Drawing.Point(34, 65)
        Me.FormOption_Etranger_Fichier.Name = "FormOption_Etranger_Fichier"
        Me.FormOption_Etranger_Fichier.Size = New System.Drawing.Size(334, 21)
        Me.FormOption_Etranger_Fichier.TabIndex = 3
        '
        'FormOption_Entranger_Saisie
        '
        Me.FormOption_Entranger_Saisie.AutoSize = True
        Me.FormOption_Entranger_Saisie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_Entranger_Saisie.Location = New System.Drawing.Point(18, 22)
        Me.FormOption_Entranger_Saisie.Name = "FormOption_Entranger_Saisie"
        Me.FormOption_Entranger_Saisie.Size = New System.Drawing.Size(250, 19)
        Me.FormOption_Entranger_Saisie.TabIndex = 1
        Me.FormOption_Entranger_Saisie.Text = "Saisie de la liste à partir de la déclaration"
        Me.FormOption_Entranger_Saisie.UseVisualStyleBackColor = True
        '
        'FormOption_Etranger_Joindre
        '
        Me.FormOption_Etranger_Joindre.AutoSize = True
        Me.FormOption_Etranger_Joindre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_Etranger_Joindre.Location = New System.Drawing.Point(18, 48)
        Me.FormOption_Etranger_Joindre.Name = "FormOption_Etranger_Joindre"
        Me.FormOption_Etranger_Joindre.Size = New System.Drawing.Size(157, 19)
        Me.FormOption_Etranger_Joindre.TabIndex = 4
        Me.FormOption_Etranger_Joindre.Text = "Joindre le fichier (Pdf) ..."
        Me.FormOption_Etranger_Joindre.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(247, 427)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 4
        Me.Cancel_Button.Text = "Annuler"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.FormOption_Regime)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.FormOption_Periode)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.FormOption_ContribuableIF)
        Me.GroupBox3.Controls.Add(Me.FormOption_ContribuableNom)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(374, 105)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Création et saisie de la déclaration de TVA"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(217, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Régime :"
        '
        'FormOption_Regime
        '
        Me.FormOption_Regime.BackColor = System.Drawing.SystemColors.Info
        Me.FormOption_Regime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_Regime.Location = New System.Drawing.Point(275, 75)
        Me.FormOption_Regime.Name = "FormOption_Regime"
        Me.FormOption_Regime.ReadOnly = True
        Me.FormOption_Regime.Size = New System.Drawing.Size(89, 21)
        Me.FormOption_Regime.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Période :"
        '
        'FormOption_Periode
        '
        Me.FormOption_Periode.BackColor = System.Drawing.SystemColors.Info
        Me.FormOption_Periode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_Periode.Location = New System.Drawing.Point(70, 75)
        Me.FormOption_Periode.Name = "FormOption_Periode"
        Me.FormOption_Periode.ReadOnly = True
        Me.FormOption_Periode.Size = New System.Drawing.Size(142, 21)
        Me.FormOption_Periode.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "IF :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Nom :"
        '
        'FormOption_ContribuableIF
        '
        Me.FormOption_ContribuableIF.BackColor = System.Drawing.SystemColors.Info
        Me.FormOption_ContribuableIF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_ContribuableIF.Location = New System.Drawing.Point(70, 52)
        Me.FormOption_ContribuableIF.Name = "FormOption_ContribuableIF"
        Me.FormOption_ContribuableIF.ReadOnly = True
        Me.FormOption_ContribuableIF.Size = New System.Drawing.Size(294, 21)
        Me.FormOption_ContribuableIF.TabIndex = 2
        '
        'FormOption_ContribuableNom
        '
        Me.FormOption_ContribuableNom.BackColor = System.Drawing.SystemColors.Info
        Me.FormOption_ContribuableNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_ContribuableNom.Location = New System.Drawing.Point(70, 29)
        Me.FormOption_ContribuableNom.Name = "FormOption_ContribuableNom"
        Me.FormOption_ContribuableNom.ReadOnly = True
        Me.FormOption_ContribuableNom.Size = New System.Drawing.Size(294, 21)
        Me.FormOption_ContribuableNom.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.FormOption_Credit_Verifier)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 138)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(374, 45)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Crédit de la période précédente"
        '
        'FormOption_Credit_Verifier
        '
        Me.FormOption_Credit_Verifier.AutoSize = True
        Me.FormOption_Credit_Verifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormOption_Credit_Verifier.Location = New System.Drawing.Point(17, 22)
        Me.FormOption_Credit_Verifier.Name = "FormOption_Credit_Verifier"
        Me.FormOption_Credit_Verifier.Size = New System.Drawing.Size(250, 19)
        Me.FormOption_Credit_Verifier.TabIndex = 6
        Me.FormOption_Credit_Verifier.Text = "Vérifier le crédit de la période précédente"
        Me.FormOption_Credit_Verifier.UseVisualStyleBackColor = True
        '
        'belvibex_EnvoyerDeclarTva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 460)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "belvibex_EnvoyerDeclarTva"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "belviBex"
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FileSystemWatcher1 As IO.FileSystemWatcher
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FormOption_Etranger_Fichier As System.Windows.Forms.ComboBox
    Friend WithEvents FormOption_Entranger_Saisie As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FormOption_RelDed_Fichier As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents FormOption_ContribuableIF As System.Windows.Forms.TextBox
    Friend WithEvents FormOption_ContribuableNom As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FormOption_Regime As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FormOption_Periode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FormOption_Etranger_Generer As System.Windows.Forms.CheckBox
    Friend WithEvents FormOption_Etranger_Joindre As System.Windows.Forms.CheckBox
    Friend WithEvents FormOption_RelDed_Generer As System.Windows.Forms.CheckBox
    Friend WithEvents FormOption_RelDed_Joindre As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents FormOption_Credit_Verifier As System.Windows.Forms.CheckBox
End Class
