<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.GroupBoxOptionsGenerales = New System.Windows.Forms.GroupBox()
        Me.lang = New System.Windows.Forms.ComboBox()
        Me.langueL = New System.Windows.Forms.Label()
        Me.GroupBoxOptionsInteface = New System.Windows.Forms.GroupBox()
        Me.joursL2 = New System.Windows.Forms.Label()
        Me.joursL1 = New System.Windows.Forms.Label()
        Me.nbAffTaches = New System.Windows.Forms.NumericUpDown()
        Me.nbAffAnnivs = New System.Windows.Forms.NumericUpDown()
        Me.periodeTacheL = New System.Windows.Forms.Label()
        Me.periodeAnnivL = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBoxOptionsGenerales.SuspendLayout()
        Me.GroupBoxOptionsInteface.SuspendLayout()
        CType(Me.nbAffTaches, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nbAffAnnivs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxOptionsGenerales
        '
        Me.GroupBoxOptionsGenerales.Controls.Add(Me.lang)
        Me.GroupBoxOptionsGenerales.Controls.Add(Me.langueL)
        Me.GroupBoxOptionsGenerales.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxOptionsGenerales.Name = "GroupBoxOptionsGenerales"
        Me.GroupBoxOptionsGenerales.Size = New System.Drawing.Size(312, 57)
        Me.GroupBoxOptionsGenerales.TabIndex = 0
        Me.GroupBoxOptionsGenerales.TabStop = False
        Me.GroupBoxOptionsGenerales.Text = "Options generales"
        '
        'lang
        '
        Me.lang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lang.Location = New System.Drawing.Point(114, 22)
        Me.lang.Name = "lang"
        Me.lang.Size = New System.Drawing.Size(176, 21)
        Me.lang.TabIndex = 1
        '
        'langueL
        '
        Me.langueL.AutoSize = True
        Me.langueL.Location = New System.Drawing.Point(15, 25)
        Me.langueL.Name = "langueL"
        Me.langueL.Size = New System.Drawing.Size(49, 13)
        Me.langueL.TabIndex = 0
        Me.langueL.Text = "Langue :"
        '
        'GroupBoxOptionsInteface
        '
        Me.GroupBoxOptionsInteface.Controls.Add(Me.joursL2)
        Me.GroupBoxOptionsInteface.Controls.Add(Me.joursL1)
        Me.GroupBoxOptionsInteface.Controls.Add(Me.nbAffTaches)
        Me.GroupBoxOptionsInteface.Controls.Add(Me.nbAffAnnivs)
        Me.GroupBoxOptionsInteface.Controls.Add(Me.periodeTacheL)
        Me.GroupBoxOptionsInteface.Controls.Add(Me.periodeAnnivL)
        Me.GroupBoxOptionsInteface.Location = New System.Drawing.Point(12, 75)
        Me.GroupBoxOptionsInteface.Name = "GroupBoxOptionsInteface"
        Me.GroupBoxOptionsInteface.Size = New System.Drawing.Size(312, 80)
        Me.GroupBoxOptionsInteface.TabIndex = 1
        Me.GroupBoxOptionsInteface.TabStop = False
        Me.GroupBoxOptionsInteface.Text = "Affichage"
        '
        'joursL2
        '
        Me.joursL2.AutoSize = True
        Me.joursL2.Location = New System.Drawing.Point(263, 51)
        Me.joursL2.Name = "joursL2"
        Me.joursL2.Size = New System.Drawing.Size(29, 13)
        Me.joursL2.TabIndex = 7
        Me.joursL2.Text = "jours"
        '
        'joursL1
        '
        Me.joursL1.AutoSize = True
        Me.joursL1.Location = New System.Drawing.Point(263, 25)
        Me.joursL1.Name = "joursL1"
        Me.joursL1.Size = New System.Drawing.Size(29, 13)
        Me.joursL1.TabIndex = 6
        Me.joursL1.Text = "jours"
        '
        'nbAffTaches
        '
        Me.nbAffTaches.Location = New System.Drawing.Point(211, 49)
        Me.nbAffTaches.Name = "nbAffTaches"
        Me.nbAffTaches.Size = New System.Drawing.Size(46, 20)
        Me.nbAffTaches.TabIndex = 5
        '
        'nbAffAnnivs
        '
        Me.nbAffAnnivs.Location = New System.Drawing.Point(211, 23)
        Me.nbAffAnnivs.Name = "nbAffAnnivs"
        Me.nbAffAnnivs.Size = New System.Drawing.Size(46, 20)
        Me.nbAffAnnivs.TabIndex = 4
        '
        'periodeTacheL
        '
        Me.periodeTacheL.AutoSize = True
        Me.periodeTacheL.Location = New System.Drawing.Point(15, 51)
        Me.periodeTacheL.Name = "periodeTacheL"
        Me.periodeTacheL.Size = New System.Drawing.Size(163, 13)
        Me.periodeTacheL.TabIndex = 1
        Me.periodeTacheL.Text = "Periode d'affichage des Taches :"
        '
        'periodeAnnivL
        '
        Me.periodeAnnivL.AutoSize = True
        Me.periodeAnnivL.Location = New System.Drawing.Point(15, 25)
        Me.periodeAnnivL.Name = "periodeAnnivL"
        Me.periodeAnnivL.Size = New System.Drawing.Size(190, 13)
        Me.periodeAnnivL.TabIndex = 0
        Me.periodeAnnivL.Text = "Periode d'affichage des Anniversaires :"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(211, 161)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(113, 29)
        Me.TableLayoutPanel1.TabIndex = 27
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
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 196)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBoxOptionsInteface)
        Me.Controls.Add(Me.GroupBoxOptionsGenerales)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Options"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AlwaysRemember"
        Me.GroupBoxOptionsGenerales.ResumeLayout(False)
        Me.GroupBoxOptionsGenerales.PerformLayout()
        Me.GroupBoxOptionsInteface.ResumeLayout(False)
        Me.GroupBoxOptionsInteface.PerformLayout()
        CType(Me.nbAffTaches, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nbAffAnnivs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxOptionsGenerales As System.Windows.Forms.GroupBox
    Friend WithEvents langueL As System.Windows.Forms.Label
    Friend WithEvents lang As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxOptionsInteface As System.Windows.Forms.GroupBox
    Friend WithEvents periodeTacheL As System.Windows.Forms.Label
    Friend WithEvents periodeAnnivL As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents nbAffTaches As System.Windows.Forms.NumericUpDown
    Friend WithEvents nbAffAnnivs As System.Windows.Forms.NumericUpDown
    Friend WithEvents joursL2 As System.Windows.Forms.Label
    Friend WithEvents joursL1 As System.Windows.Forms.Label

End Class
