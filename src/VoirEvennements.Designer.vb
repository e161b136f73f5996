<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoirEvennements
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoirEvennements))
        Me.visionEvenements = New System.Windows.Forms.ListView()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.EvenementL = New System.Windows.Forms.GroupBox()
        Me.EvenementL.SuspendLayout()
        Me.SuspendLayout()
        '
        'visionEvenements
        '
        Me.visionEvenements.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.visionEvenements.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.visionEvenements.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.visionEvenements.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader14})
        Me.visionEvenements.FullRowSelect = True
        Me.visionEvenements.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.visionEvenements.Location = New System.Drawing.Point(6, 19)
        Me.visionEvenements.Name = "visionEvenements"
        Me.visionEvenements.Size = New System.Drawing.Size(400, 357)
        Me.visionEvenements.TabIndex = 1
        Me.visionEvenements.UseCompatibleStateImageBehavior = False
        Me.visionEvenements.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Evenement"
        Me.ColumnHeader14.Width = 390
        '
        'EvenementL
        '
        Me.EvenementL.Controls.Add(Me.visionEvenements)
        Me.EvenementL.Location = New System.Drawing.Point(12, 12)
        Me.EvenementL.Name = "EvenementL"
        Me.EvenementL.Size = New System.Drawing.Size(412, 382)
        Me.EvenementL.TabIndex = 2
        Me.EvenementL.TabStop = False
        Me.EvenementL.Text = "Evenements du"
        '
        'VoirEvennements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 406)
        Me.Controls.Add(Me.EvenementL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VoirEvennements"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AlwaysRemember"
        Me.EvenementL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents visionEvenements As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents EvenementL As System.Windows.Forms.GroupBox
End Class
