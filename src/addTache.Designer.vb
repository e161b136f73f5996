<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addTache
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(addTache))
        Me.dateTacheL = New System.Windows.Forms.Label
        Me.DateTache = New System.Windows.Forms.DateTimePicker
        Me.tacheL = New System.Windows.Forms.Label
        Me.tache = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.effacer = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dateTacheL
        '
        Me.dateTacheL.AutoSize = True
        Me.dateTacheL.Location = New System.Drawing.Point(14, 18)
        Me.dateTacheL.Name = "dateTacheL"
        Me.dateTacheL.Size = New System.Drawing.Size(36, 13)
        Me.dateTacheL.TabIndex = 2
        Me.dateTacheL.Text = "Date :"
        '
        'DateTache
        '
        Me.DateTache.CustomFormat = "dd/MM/yyyy"
        Me.DateTache.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTache.Location = New System.Drawing.Point(87, 12)
        Me.DateTache.Name = "DateTache"
        Me.DateTache.Size = New System.Drawing.Size(171, 20)
        Me.DateTache.TabIndex = 0
        '
        'tacheL
        '
        Me.tacheL.AutoSize = True
        Me.tacheL.Location = New System.Drawing.Point(14, 51)
        Me.tacheL.Name = "tacheL"
        Me.tacheL.Size = New System.Drawing.Size(44, 13)
        Me.tacheL.TabIndex = 3
        Me.tacheL.Text = "Tache :"
        '
        'tache
        '
        Me.tache.Location = New System.Drawing.Point(87, 44)
        Me.tache.Name = "tache"
        Me.tache.Size = New System.Drawing.Size(289, 20)
        Me.tache.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(263, 78)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(113, 29)
        Me.TableLayoutPanel1.TabIndex = 4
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
        'effacer
        '
        Me.effacer.Location = New System.Drawing.Point(211, 81)
        Me.effacer.Name = "effacer"
        Me.effacer.Size = New System.Drawing.Size(49, 23)
        Me.effacer.TabIndex = 5
        Me.effacer.Text = "Effacer"
        Me.effacer.UseVisualStyleBackColor = True
        Me.effacer.Visible = False
        '
        'addTache
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 113)
        Me.Controls.Add(Me.effacer)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.tache)
        Me.Controls.Add(Me.tacheL)
        Me.Controls.Add(Me.DateTache)
        Me.Controls.Add(Me.dateTacheL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "addTache"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AlwaysRemember"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dateTacheL As System.Windows.Forms.Label
    Friend WithEvents DateTache As System.Windows.Forms.DateTimePicker
    Friend WithEvents tacheL As System.Windows.Forms.Label
    Friend WithEvents tache As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents effacer As System.Windows.Forms.Button

End Class
