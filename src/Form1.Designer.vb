<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCreerSaisie = New System.Windows.Forms.Button()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.edtDossier = New System.Windows.Forms.TextBox()
        Me.edtChantier = New System.Windows.Forms.TextBox()
        Me.edtQuantite = New System.Windows.Forms.TextBox()
        Me.edtUnite = New System.Windows.Forms.TextBox()
        Me.edtElement = New System.Windows.Forms.TextBox()
        Me.edtDebourse = New System.Windows.Forms.TextBox()
        Me.edtSalarie = New System.Windows.Forms.TextBox()
        Me.edtMO = New System.Windows.Forms.TextBox()
        Me.edtTempsH = New System.Windows.Forms.TextBox()
        Me.edtInformation = New System.Windows.Forms.TextBox()
        Me.cbxFacturable = New System.Windows.Forms.CheckBox()
        Me.btnUnload = New System.Windows.Forms.Button()
        Me.txtRetour = New System.Windows.Forms.RichTextBox()
        Me.btnSwitch = New System.Windows.Forms.Button()
        Me.edtDateDemandeString = New System.Windows.Forms.TextBox()
        Me.edtCheminDLL = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.edtUser = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.edtPassword = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCreerSaisie
        '
        Me.btnCreerSaisie.Location = New System.Drawing.Point(40, 350)
        Me.btnCreerSaisie.Name = "btnCreerSaisie"
        Me.btnCreerSaisie.Size = New System.Drawing.Size(75, 23)
        Me.btnCreerSaisie.TabIndex = 18
        Me.btnCreerSaisie.Text = "Créer saisie"
        Me.btnCreerSaisie.UseVisualStyleBackColor = True
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(204, 66)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 3
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Chantier"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(37, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Elément"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Quantité"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(233, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Unité"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(37, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Déboursé"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(37, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Salarié"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(233, 157)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "MO"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(37, 185)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Temps (H)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(37, 245)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Information"
        '
        'edtDossier
        '
        Me.edtDossier.Location = New System.Drawing.Point(6, 19)
        Me.edtDossier.Name = "edtDossier"
        Me.edtDossier.Size = New System.Drawing.Size(100, 20)
        Me.edtDossier.TabIndex = 5
        Me.edtDossier.Text = "MDE_DOS_DEMO"
        '
        'edtChantier
        '
        Me.edtChantier.Location = New System.Drawing.Point(108, 19)
        Me.edtChantier.Name = "edtChantier"
        Me.edtChantier.Size = New System.Drawing.Size(100, 20)
        Me.edtChantier.TabIndex = 7
        Me.edtChantier.Text = "00000001"
        '
        'edtQuantite
        '
        Me.edtQuantite.Location = New System.Drawing.Point(108, 99)
        Me.edtQuantite.Name = "edtQuantite"
        Me.edtQuantite.Size = New System.Drawing.Size(100, 20)
        Me.edtQuantite.TabIndex = 10
        Me.edtQuantite.Text = "7"
        '
        'edtUnite
        '
        Me.edtUnite.Location = New System.Drawing.Point(271, 99)
        Me.edtUnite.Name = "edtUnite"
        Me.edtUnite.Size = New System.Drawing.Size(100, 20)
        Me.edtUnite.TabIndex = 11
        Me.edtUnite.Text = "U"
        '
        'edtElement
        '
        Me.edtElement.Location = New System.Drawing.Point(108, 73)
        Me.edtElement.Name = "edtElement"
        Me.edtElement.Size = New System.Drawing.Size(100, 20)
        Me.edtElement.TabIndex = 9
        Me.edtElement.Text = "R1G1020604028"
        '
        'edtDebourse
        '
        Me.edtDebourse.Location = New System.Drawing.Point(108, 129)
        Me.edtDebourse.Name = "edtDebourse"
        Me.edtDebourse.Size = New System.Drawing.Size(100, 20)
        Me.edtDebourse.TabIndex = 12
        Me.edtDebourse.Text = "33"
        '
        'edtSalarie
        '
        Me.edtSalarie.Location = New System.Drawing.Point(108, 157)
        Me.edtSalarie.Name = "edtSalarie"
        Me.edtSalarie.Size = New System.Drawing.Size(100, 20)
        Me.edtSalarie.TabIndex = 13
        Me.edtSalarie.Text = "10101"
        '
        'edtMO
        '
        Me.edtMO.Location = New System.Drawing.Point(271, 157)
        Me.edtMO.Name = "edtMO"
        Me.edtMO.Size = New System.Drawing.Size(100, 20)
        Me.edtMO.TabIndex = 14
        Me.edtMO.Text = "MOCHANTIER_38"
        '
        'edtTempsH
        '
        Me.edtTempsH.Location = New System.Drawing.Point(108, 185)
        Me.edtTempsH.Name = "edtTempsH"
        Me.edtTempsH.Size = New System.Drawing.Size(100, 20)
        Me.edtTempsH.TabIndex = 15
        Me.edtTempsH.Tag = ""
        Me.edtTempsH.Text = "8"
        '
        'edtInformation
        '
        Me.edtInformation.Location = New System.Drawing.Point(108, 245)
        Me.edtInformation.Multiline = True
        Me.edtInformation.Name = "edtInformation"
        Me.edtInformation.Size = New System.Drawing.Size(369, 99)
        Me.edtInformation.TabIndex = 17
        '
        'cbxFacturable
        '
        Me.cbxFacturable.AutoSize = True
        Me.cbxFacturable.Checked = True
        Me.cbxFacturable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxFacturable.Location = New System.Drawing.Point(108, 222)
        Me.cbxFacturable.Name = "cbxFacturable"
        Me.cbxFacturable.Size = New System.Drawing.Size(76, 17)
        Me.cbxFacturable.TabIndex = 16
        Me.cbxFacturable.Text = "Facturable"
        Me.cbxFacturable.UseVisualStyleBackColor = True
        '
        'btnUnload
        '
        Me.btnUnload.Location = New System.Drawing.Point(285, 66)
        Me.btnUnload.Name = "btnUnload"
        Me.btnUnload.Size = New System.Drawing.Size(75, 23)
        Me.btnUnload.TabIndex = 4
        Me.btnUnload.Text = "Unload"
        Me.btnUnload.UseVisualStyleBackColor = True
        '
        'txtRetour
        '
        Me.txtRetour.Location = New System.Drawing.Point(28, 379)
        Me.txtRetour.Name = "txtRetour"
        Me.txtRetour.Size = New System.Drawing.Size(453, 89)
        Me.txtRetour.TabIndex = 19
        Me.txtRetour.Text = ""
        '
        'btnSwitch
        '
        Me.btnSwitch.Location = New System.Drawing.Point(19, 45)
        Me.btnSwitch.Name = "btnSwitch"
        Me.btnSwitch.Size = New System.Drawing.Size(75, 23)
        Me.btnSwitch.TabIndex = 6
        Me.btnSwitch.Text = "Switch"
        Me.btnSwitch.UseVisualStyleBackColor = True
        '
        'edtDateDemandeString
        '
        Me.edtDateDemandeString.Location = New System.Drawing.Point(108, 47)
        Me.edtDateDemandeString.Name = "edtDateDemandeString"
        Me.edtDateDemandeString.Size = New System.Drawing.Size(100, 20)
        Me.edtDateDemandeString.TabIndex = 8
        Me.edtDateDemandeString.Text = "25/03/2015"
        '
        'edtCheminDLL
        '
        Me.edtCheminDLL.Location = New System.Drawing.Point(90, 19)
        Me.edtCheminDLL.Name = "edtCheminDLL"
        Me.edtCheminDLL.Size = New System.Drawing.Size(367, 20)
        Me.edtCheminDLL.TabIndex = 0
        Me.edtCheminDLL.Text = "C:\Program Files (x86)\Sage\Multi Devis Entreprise\MDE_SAV"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(19, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Chemin DLL"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(53, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "User"
        '
        'edtUser
        '
        Me.edtUser.Location = New System.Drawing.Point(88, 54)
        Me.edtUser.Name = "edtUser"
        Me.edtUser.Size = New System.Drawing.Size(100, 20)
        Me.edtUser.TabIndex = 1
        Me.edtUser.Text = "Admin"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(29, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Password"
        '
        'edtPassword
        '
        Me.edtPassword.Location = New System.Drawing.Point(88, 83)
        Me.edtPassword.Name = "edtPassword"
        Me.edtPassword.Size = New System.Drawing.Size(100, 20)
        Me.edtPassword.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.btnUnload)
        Me.GroupBox1.Controls.Add(Me.edtCheminDLL)
        Me.GroupBox1.Controls.Add(Me.edtPassword)
        Me.GroupBox1.Controls.Add(Me.edtUser)
        Me.GroupBox1.Controls.Add(Me.btnLoad)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(515, 132)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Connexion"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbxFacturable)
        Me.GroupBox2.Controls.Add(Me.edtElement)
        Me.GroupBox2.Controls.Add(Me.txtRetour)
        Me.GroupBox2.Controls.Add(Me.edtInformation)
        Me.GroupBox2.Controls.Add(Me.edtTempsH)
        Me.GroupBox2.Controls.Add(Me.edtMO)
        Me.GroupBox2.Controls.Add(Me.edtSalarie)
        Me.GroupBox2.Controls.Add(Me.edtDebourse)
        Me.GroupBox2.Controls.Add(Me.edtUnite)
        Me.GroupBox2.Controls.Add(Me.edtQuantite)
        Me.GroupBox2.Controls.Add(Me.edtDateDemandeString)
        Me.GroupBox2.Controls.Add(Me.edtChantier)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.btnCreerSaisie)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(515, 490)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Régie"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnSwitch)
        Me.GroupBox3.Controls.Add(Me.edtDossier)
        Me.GroupBox3.Location = New System.Drawing.Point(384, 51)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(116, 75)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dossier"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 657)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "JALSARIO Test DLL Saisie Régie"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCreerSaisie As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents edtDossier As System.Windows.Forms.TextBox
    Friend WithEvents edtChantier As System.Windows.Forms.TextBox
    Friend WithEvents edtQuantite As System.Windows.Forms.TextBox
    Friend WithEvents edtUnite As System.Windows.Forms.TextBox
    Friend WithEvents edtElement As System.Windows.Forms.TextBox
    Friend WithEvents edtDebourse As System.Windows.Forms.TextBox
    Friend WithEvents edtSalarie As System.Windows.Forms.TextBox
    Friend WithEvents edtMO As System.Windows.Forms.TextBox
    Friend WithEvents edtTempsH As System.Windows.Forms.TextBox
    Friend WithEvents edtInformation As System.Windows.Forms.TextBox
    Friend WithEvents cbxFacturable As System.Windows.Forms.CheckBox
    Friend WithEvents btnUnload As System.Windows.Forms.Button
    Friend WithEvents txtRetour As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSwitch As System.Windows.Forms.Button
    Friend WithEvents edtDateDemandeString As System.Windows.Forms.TextBox
    Friend WithEvents edtCheminDLL As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents edtUser As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents edtPassword As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox

End Class
