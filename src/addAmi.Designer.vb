<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addAmi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(addAmi))
        Me.nomL = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.telephoneL = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.prenomL = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.portableL = New System.Windows.Forms.Label
        Me.nom = New System.Windows.Forms.TextBox
        Me.telephone = New System.Windows.Forms.TextBox
        Me.prenom = New System.Windows.Forms.TextBox
        Me.portable = New System.Windows.Forms.TextBox
        Me.adresseL = New System.Windows.Forms.Label
        Me.adresse = New System.Windows.Forms.TextBox
        Me.dateNaissanceL = New System.Windows.Forms.Label
        Me.DateNaissance = New System.Windows.Forms.DateTimePicker
        Me.effacer = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'nomL
        '
        Me.nomL.AutoSize = True
        Me.nomL.Location = New System.Drawing.Point(14, 51)
        Me.nomL.Name = "nomL"
        Me.nomL.Size = New System.Drawing.Size(38, 13)
        Me.nomL.TabIndex = 1
        Me.nomL.Text = "Nom : "
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(36, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 8)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Annuler"
        '
        'telephoneL
        '
        Me.telephoneL.AutoSize = True
        Me.telephoneL.Location = New System.Drawing.Point(14, 88)
        Me.telephoneL.Name = "telephoneL"
        Me.telephoneL.Size = New System.Drawing.Size(56, 13)
        Me.telephoneL.TabIndex = 2
        Me.telephoneL.Text = "Tel Fixe  : "
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(263, 118)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(113, 29)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(59, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(51, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(50, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'prenomL
        '
        Me.prenomL.AutoSize = True
        Me.prenomL.Location = New System.Drawing.Point(202, 51)
        Me.prenomL.Name = "prenomL"
        Me.prenomL.Size = New System.Drawing.Size(52, 13)
        Me.prenomL.TabIndex = 3
        Me.prenomL.Text = "Prenom : "
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(16, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "OK"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'portableL
        '
        Me.portableL.AutoSize = True
        Me.portableL.Location = New System.Drawing.Point(202, 84)
        Me.portableL.Name = "portableL"
        Me.portableL.Size = New System.Drawing.Size(73, 13)
        Me.portableL.TabIndex = 4
        Me.portableL.Text = "Tel Portable : "
        '
        'nom
        '
        Me.nom.Location = New System.Drawing.Point(87, 44)
        Me.nom.Name = "nom"
        Me.nom.Size = New System.Drawing.Size(100, 20)
        Me.nom.TabIndex = 1
        '
        'telephone
        '
        Me.telephone.Location = New System.Drawing.Point(87, 81)
        Me.telephone.Name = "telephone"
        Me.telephone.Size = New System.Drawing.Size(100, 20)
        Me.telephone.TabIndex = 3
        '
        'prenom
        '
        Me.prenom.Location = New System.Drawing.Point(275, 44)
        Me.prenom.Name = "prenom"
        Me.prenom.Size = New System.Drawing.Size(100, 20)
        Me.prenom.TabIndex = 2
        '
        'portable
        '
        Me.portable.Location = New System.Drawing.Point(275, 81)
        Me.portable.Name = "portable"
        Me.portable.Size = New System.Drawing.Size(100, 20)
        Me.portable.TabIndex = 4
        '
        'adresseL
        '
        Me.adresseL.AutoSize = True
        Me.adresseL.Location = New System.Drawing.Point(15, 121)
        Me.adresseL.Name = "adresseL"
        Me.adresseL.Size = New System.Drawing.Size(51, 13)
        Me.adresseL.TabIndex = 10
        Me.adresseL.Text = "Adresse :"
        '
        'adresse
        '
        Me.adresse.Location = New System.Drawing.Point(87, 118)
        Me.adresse.Name = "adresse"
        Me.adresse.Size = New System.Drawing.Size(100, 20)
        Me.adresse.TabIndex = 5
        '
        'dateNaissanceL
        '
        Me.dateNaissanceL.AutoSize = True
        Me.dateNaissanceL.Location = New System.Drawing.Point(14, 18)
        Me.dateNaissanceL.Name = "dateNaissanceL"
        Me.dateNaissanceL.Size = New System.Drawing.Size(104, 13)
        Me.dateNaissanceL.TabIndex = 12
        Me.dateNaissanceL.Text = "Date de Naissance :"
        '
        'DateNaissance
        '
        Me.DateNaissance.CustomFormat = "dd/MM/yyyy"
        Me.DateNaissance.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateNaissance.Location = New System.Drawing.Point(205, 12)
        Me.DateNaissance.Name = "DateNaissance"
        Me.DateNaissance.Size = New System.Drawing.Size(171, 20)
        Me.DateNaissance.TabIndex = 0
        '
        'effacer
        '
        Me.effacer.Location = New System.Drawing.Point(211, 121)
        Me.effacer.Name = "effacer"
        Me.effacer.Size = New System.Drawing.Size(49, 23)
        Me.effacer.TabIndex = 13
        Me.effacer.Text = "Effacer"
        Me.effacer.UseVisualStyleBackColor = True
        Me.effacer.Visible = False
        '
        'addAmi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 153)
        Me.Controls.Add(Me.effacer)
        Me.Controls.Add(Me.DateNaissance)
        Me.Controls.Add(Me.dateNaissanceL)
        Me.Controls.Add(Me.adresse)
        Me.Controls.Add(Me.adresseL)
        Me.Controls.Add(Me.portable)
        Me.Controls.Add(Me.prenom)
        Me.Controls.Add(Me.telephone)
        Me.Controls.Add(Me.nom)
        Me.Controls.Add(Me.portableL)
        Me.Controls.Add(Me.prenomL)
        Me.Controls.Add(Me.telephoneL)
        Me.Controls.Add(Me.nomL)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "addAmi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AlwaysRemember"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents nomL As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents telephoneL As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents prenomL As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents portableL As System.Windows.Forms.Label
    Friend WithEvents nom As System.Windows.Forms.TextBox
    Friend WithEvents telephone As System.Windows.Forms.TextBox
    Friend WithEvents prenom As System.Windows.Forms.TextBox
    Friend WithEvents portable As System.Windows.Forms.TextBox
    Friend WithEvents adresseL As System.Windows.Forms.Label
    Friend WithEvents adresse As System.Windows.Forms.TextBox
    Friend WithEvents dateNaissanceL As System.Windows.Forms.Label
    Friend WithEvents DateNaissance As System.Windows.Forms.DateTimePicker
    Friend WithEvents effacer As System.Windows.Forms.Button

End Class
