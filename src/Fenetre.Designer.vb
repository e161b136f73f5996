<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fenetre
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenetre))
        Me.toolBar = New System.Windows.Forms.ToolStrip()
        Me.fichierTool = New System.Windows.Forms.ToolStripDropDownButton()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.outilTool = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.helpTool = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dateOfTheDay = New System.Windows.Forms.ToolStripLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.onglet1 = New System.Windows.Forms.TabPage()
        Me.SplitContainerhaut = New System.Windows.Forms.SplitContainer()
        Me.GroupBoxAmis = New System.Windows.Forms.GroupBox()
        Me.DetailAmi = New System.Windows.Forms.TextBox()
        Me.visionAnniversaire = New System.Windows.Forms.ListView()
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SplitContainerBas = New System.Windows.Forms.SplitContainer()
        Me.GroupBoxTaches = New System.Windows.Forms.GroupBox()
        Me.visionTache = New System.Windows.Forms.ListView()
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBoxCalendrier = New System.Windows.Forms.GroupBox()
        Me.voirJour = New System.Windows.Forms.Button()
        Me.calendrier = New System.Windows.Forms.MonthCalendar()
        Me.onglet3 = New System.Windows.Forms.TabPage()
        Me.addFriend = New System.Windows.Forms.Button()
        Me.search = New System.Windows.Forms.TextBox()
        Me.searchL = New System.Windows.Forms.Label()
        Me.listAmis = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.onglet2 = New System.Windows.Forms.TabPage()
        Me.addTache = New System.Windows.Forms.Button()
        Me.ListTaches = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.del = New System.Windows.Forms.Button()
        Me.PanelCalendrier = New System.Windows.Forms.Panel()
        Me.toolBar.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.onglet1.SuspendLayout()
        Me.SplitContainerhaut.Panel1.SuspendLayout()
        Me.SplitContainerhaut.Panel2.SuspendLayout()
        Me.SplitContainerhaut.SuspendLayout()
        Me.GroupBoxAmis.SuspendLayout()
        Me.SplitContainerBas.Panel1.SuspendLayout()
        Me.SplitContainerBas.Panel2.SuspendLayout()
        Me.SplitContainerBas.SuspendLayout()
        Me.GroupBoxTaches.SuspendLayout()
        Me.GroupBoxCalendrier.SuspendLayout()
        Me.onglet3.SuspendLayout()
        Me.onglet2.SuspendLayout()
        Me.PanelCalendrier.SuspendLayout()
        Me.SuspendLayout()
        '
        'toolBar
        '
        Me.toolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fichierTool, Me.outilTool, Me.helpTool, Me.dateOfTheDay})
        Me.toolBar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.toolBar.Location = New System.Drawing.Point(0, 0)
        Me.toolBar.Name = "toolBar"
        Me.toolBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.toolBar.ShowItemToolTips = False
        Me.toolBar.Size = New System.Drawing.Size(815, 25)
        Me.toolBar.TabIndex = 1
        Me.toolBar.Text = "ToolStrip1"
        '
        'fichierTool
        '
        Me.fichierTool.AutoToolTip = False
        Me.fichierTool.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.fichierTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitterToolStripMenuItem})
        Me.fichierTool.Image = CType(resources.GetObject("fichierTool.Image"), System.Drawing.Image)
        Me.fichierTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.fichierTool.Name = "fichierTool"
        Me.fichierTool.ShowDropDownArrow = False
        Me.fichierTool.Size = New System.Drawing.Size(42, 22)
        Me.fichierTool.Text = "Fichier"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'outilTool
        '
        Me.outilTool.AutoToolTip = False
        Me.outilTool.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.outilTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.outilTool.Image = CType(resources.GetObject("outilTool.Image"), System.Drawing.Image)
        Me.outilTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.outilTool.Name = "outilTool"
        Me.outilTool.ShowDropDownArrow = False
        Me.outilTool.Size = New System.Drawing.Size(38, 22)
        Me.outilTool.Text = "Outils"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'helpTool
        '
        Me.helpTool.AutoToolTip = False
        Me.helpTool.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.helpTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem, Me.AProposToolStripMenuItem})
        Me.helpTool.Image = CType(resources.GetObject("helpTool.Image"), System.Drawing.Image)
        Me.helpTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.helpTool.Name = "helpTool"
        Me.helpTool.ShowDropDownArrow = False
        Me.helpTool.Size = New System.Drawing.Size(16, 22)
        Me.helpTool.Text = "?"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.AideToolStripMenuItem.Text = "Aide"
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.AProposToolStripMenuItem.Text = "A propos"
        '
        'dateOfTheDay
        '
        Me.dateOfTheDay.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.dateOfTheDay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.dateOfTheDay.Name = "dateOfTheDay"
        Me.dateOfTheDay.Size = New System.Drawing.Size(30, 22)
        Me.dateOfTheDay.Text = "Date"
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.onglet1)
        Me.TabControl.Controls.Add(Me.onglet3)
        Me.TabControl.Controls.Add(Me.onglet2)
        Me.TabControl.Location = New System.Drawing.Point(0, 28)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(815, 533)
        Me.TabControl.TabIndex = 2
        '
        'onglet1
        '
        Me.onglet1.Controls.Add(Me.SplitContainerhaut)
        Me.onglet1.Location = New System.Drawing.Point(4, 22)
        Me.onglet1.Name = "onglet1"
        Me.onglet1.Padding = New System.Windows.Forms.Padding(3)
        Me.onglet1.Size = New System.Drawing.Size(807, 507)
        Me.onglet1.TabIndex = 0
        Me.onglet1.Text = "En ce moment"
        Me.onglet1.UseVisualStyleBackColor = True
        '
        'SplitContainerhaut
        '
        Me.SplitContainerhaut.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerhaut.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerhaut.Name = "SplitContainerhaut"
        Me.SplitContainerhaut.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerhaut.Panel1
        '
        Me.SplitContainerhaut.Panel1.Controls.Add(Me.GroupBoxAmis)
        '
        'SplitContainerhaut.Panel2
        '
        Me.SplitContainerhaut.Panel2.Controls.Add(Me.SplitContainerBas)
        Me.SplitContainerhaut.Size = New System.Drawing.Size(807, 507)
        Me.SplitContainerhaut.SplitterDistance = 277
        Me.SplitContainerhaut.TabIndex = 0
        '
        'GroupBoxAmis
        '
        Me.GroupBoxAmis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxAmis.Controls.Add(Me.DetailAmi)
        Me.GroupBoxAmis.Controls.Add(Me.visionAnniversaire)
        Me.GroupBoxAmis.Location = New System.Drawing.Point(3, 3)
        Me.GroupBoxAmis.Name = "GroupBoxAmis"
        Me.GroupBoxAmis.Size = New System.Drawing.Size(801, 271)
        Me.GroupBoxAmis.TabIndex = 0
        Me.GroupBoxAmis.TabStop = False
        Me.GroupBoxAmis.Text = "Anniversaires"
        '
        'DetailAmi
        '
        Me.DetailAmi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailAmi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DetailAmi.Location = New System.Drawing.Point(3, 252)
        Me.DetailAmi.Name = "DetailAmi"
        Me.DetailAmi.ReadOnly = True
        Me.DetailAmi.Size = New System.Drawing.Size(795, 13)
        Me.DetailAmi.TabIndex = 1
        '
        'visionAnniversaire
        '
        Me.visionAnniversaire.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.visionAnniversaire.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.visionAnniversaire.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.visionAnniversaire.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader15, Me.ColumnHeader14, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13})
        Me.visionAnniversaire.FullRowSelect = True
        Me.visionAnniversaire.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.visionAnniversaire.Location = New System.Drawing.Point(3, 19)
        Me.visionAnniversaire.Name = "visionAnniversaire"
        Me.visionAnniversaire.Size = New System.Drawing.Size(795, 236)
        Me.visionAnniversaire.TabIndex = 0
        Me.visionAnniversaire.UseCompatibleStateImageBehavior = False
        Me.visionAnniversaire.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "id"
        Me.ColumnHeader15.Width = 0
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Date de l'anniversaire"
        Me.ColumnHeader14.Width = 163
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Ami"
        Me.ColumnHeader11.Width = 190
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = " "
        Me.ColumnHeader12.Width = 90
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Age"
        Me.ColumnHeader13.Width = 86
        '
        'SplitContainerBas
        '
        Me.SplitContainerBas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerBas.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainerBas.Location = New System.Drawing.Point(0, 3)
        Me.SplitContainerBas.Name = "SplitContainerBas"
        '
        'SplitContainerBas.Panel1
        '
        Me.SplitContainerBas.Panel1.Controls.Add(Me.GroupBoxTaches)
        '
        'SplitContainerBas.Panel2
        '
        Me.SplitContainerBas.Panel2.AutoScroll = True
        Me.SplitContainerBas.Panel2.Controls.Add(Me.GroupBoxCalendrier)
        Me.SplitContainerBas.Size = New System.Drawing.Size(807, 223)
        Me.SplitContainerBas.SplitterDistance = 557
        Me.SplitContainerBas.TabIndex = 2
        '
        'GroupBoxTaches
        '
        Me.GroupBoxTaches.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTaches.Controls.Add(Me.visionTache)
        Me.GroupBoxTaches.Location = New System.Drawing.Point(3, 3)
        Me.GroupBoxTaches.Name = "GroupBoxTaches"
        Me.GroupBoxTaches.Size = New System.Drawing.Size(545, 220)
        Me.GroupBoxTaches.TabIndex = 0
        Me.GroupBoxTaches.TabStop = False
        Me.GroupBoxTaches.Text = "Taches"
        '
        'visionTache
        '
        Me.visionTache.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.visionTache.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.visionTache.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.visionTache.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.visionTache.FullRowSelect = True
        Me.visionTache.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.visionTache.Location = New System.Drawing.Point(3, 17)
        Me.visionTache.Name = "visionTache"
        Me.visionTache.Size = New System.Drawing.Size(536, 200)
        Me.visionTache.TabIndex = 1
        Me.visionTache.UseCompatibleStateImageBehavior = False
        Me.visionTache.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "id"
        Me.ColumnHeader16.Width = 0
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Date de la Tache"
        Me.ColumnHeader17.Width = 130
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = " Tache"
        Me.ColumnHeader18.Width = 380
        '
        'GroupBoxCalendrier
        '
        Me.GroupBoxCalendrier.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxCalendrier.Controls.Add(Me.PanelCalendrier)
        Me.GroupBoxCalendrier.Location = New System.Drawing.Point(3, 3)
        Me.GroupBoxCalendrier.Name = "GroupBoxCalendrier"
        Me.GroupBoxCalendrier.Size = New System.Drawing.Size(240, 217)
        Me.GroupBoxCalendrier.TabIndex = 1
        Me.GroupBoxCalendrier.TabStop = False
        Me.GroupBoxCalendrier.Text = "Calendrier"
        '
        'voirJour
        '
        Me.voirJour.Location = New System.Drawing.Point(0, 167)
        Me.voirJour.Name = "voirJour"
        Me.voirJour.Size = New System.Drawing.Size(141, 23)
        Me.voirJour.TabIndex = 2
        Me.voirJour.Text = "Voir evenements"
        Me.voirJour.UseVisualStyleBackColor = True
        '
        'calendrier
        '
        Me.calendrier.Location = New System.Drawing.Point(0, 0)
        Me.calendrier.Name = "calendrier"
        Me.calendrier.TabIndex = 1
        '
        'onglet3
        '
        Me.onglet3.Controls.Add(Me.addFriend)
        Me.onglet3.Controls.Add(Me.search)
        Me.onglet3.Controls.Add(Me.searchL)
        Me.onglet3.Controls.Add(Me.listAmis)
        Me.onglet3.Location = New System.Drawing.Point(4, 22)
        Me.onglet3.Name = "onglet3"
        Me.onglet3.Size = New System.Drawing.Size(807, 507)
        Me.onglet3.TabIndex = 2
        Me.onglet3.Text = "Mes Amis"
        Me.onglet3.UseVisualStyleBackColor = True
        '
        'addFriend
        '
        Me.addFriend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addFriend.Location = New System.Drawing.Point(630, 478)
        Me.addFriend.Name = "addFriend"
        Me.addFriend.Size = New System.Drawing.Size(169, 23)
        Me.addFriend.TabIndex = 1
        Me.addFriend.Text = "Ajouter ami"
        Me.addFriend.UseVisualStyleBackColor = True
        '
        'search
        '
        Me.search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.search.Location = New System.Drawing.Point(110, 480)
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(184, 20)
        Me.search.TabIndex = 3
        '
        'searchL
        '
        Me.searchL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.searchL.AutoSize = True
        Me.searchL.Location = New System.Drawing.Point(20, 483)
        Me.searchL.Name = "searchL"
        Me.searchL.Size = New System.Drawing.Size(63, 13)
        Me.searchL.TabIndex = 2
        Me.searchL.Text = "Rechercher"
        '
        'listAmis
        '
        Me.listAmis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listAmis.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.listAmis.FullRowSelect = True
        Me.listAmis.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.listAmis.Location = New System.Drawing.Point(3, 3)
        Me.listAmis.Name = "listAmis"
        Me.listAmis.Size = New System.Drawing.Size(801, 469)
        Me.listAmis.TabIndex = 0
        Me.listAmis.UseCompatibleStateImageBehavior = False
        Me.listAmis.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ID"
        Me.ColumnHeader7.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Nom"
        Me.ColumnHeader1.Width = 168
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Prenom"
        Me.ColumnHeader2.Width = 125
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Date"
        Me.ColumnHeader3.Width = 91
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Adresse"
        Me.ColumnHeader4.Width = 173
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Telephone"
        Me.ColumnHeader5.Width = 89
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Portable"
        Me.ColumnHeader6.Width = 87
        '
        'onglet2
        '
        Me.onglet2.Controls.Add(Me.del)
        Me.onglet2.Controls.Add(Me.addTache)
        Me.onglet2.Controls.Add(Me.ListTaches)
        Me.onglet2.Location = New System.Drawing.Point(4, 22)
        Me.onglet2.Name = "onglet2"
        Me.onglet2.Padding = New System.Windows.Forms.Padding(3)
        Me.onglet2.Size = New System.Drawing.Size(807, 507)
        Me.onglet2.TabIndex = 1
        Me.onglet2.Text = "Mes Taches"
        Me.onglet2.UseVisualStyleBackColor = True
        '
        'addTache
        '
        Me.addTache.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addTache.Location = New System.Drawing.Point(632, 478)
        Me.addTache.Name = "addTache"
        Me.addTache.Size = New System.Drawing.Size(169, 23)
        Me.addTache.TabIndex = 2
        Me.addTache.Text = "Ajouter tache"
        Me.addTache.UseVisualStyleBackColor = True
        '
        'ListTaches
        '
        Me.ListTaches.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListTaches.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListTaches.FullRowSelect = True
        Me.ListTaches.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListTaches.Location = New System.Drawing.Point(3, 3)
        Me.ListTaches.Name = "ListTaches"
        Me.ListTaches.Size = New System.Drawing.Size(801, 469)
        Me.ListTaches.TabIndex = 1
        Me.ListTaches.UseCompatibleStateImageBehavior = False
        Me.ListTaches.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "ID"
        Me.ColumnHeader8.Width = 0
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date"
        Me.ColumnHeader9.Width = 168
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Tache"
        Me.ColumnHeader10.Width = 542
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60000
        '
        'del
        '
        Me.del.Location = New System.Drawing.Point(8, 478)
        Me.del.Name = "del"
        Me.del.Size = New System.Drawing.Size(165, 23)
        Me.del.TabIndex = 3
        Me.del.Text = "Purger Taches"
        Me.del.UseVisualStyleBackColor = True
        '
        'PanelCalendrier
        '
        Me.PanelCalendrier.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelCalendrier.AutoScroll = True
        Me.PanelCalendrier.Controls.Add(Me.voirJour)
        Me.PanelCalendrier.Controls.Add(Me.calendrier)
        Me.PanelCalendrier.Location = New System.Drawing.Point(6, 17)
        Me.PanelCalendrier.Name = "PanelCalendrier"
        Me.PanelCalendrier.Size = New System.Drawing.Size(228, 194)
        Me.PanelCalendrier.TabIndex = 2
        '
        'Fenetre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 562)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.toolBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "Fenetre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AlwaysRemember"
        Me.toolBar.ResumeLayout(False)
        Me.toolBar.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.onglet1.ResumeLayout(False)
        Me.SplitContainerhaut.Panel1.ResumeLayout(False)
        Me.SplitContainerhaut.Panel2.ResumeLayout(False)
        Me.SplitContainerhaut.ResumeLayout(False)
        Me.GroupBoxAmis.ResumeLayout(False)
        Me.GroupBoxAmis.PerformLayout()
        Me.SplitContainerBas.Panel1.ResumeLayout(False)
        Me.SplitContainerBas.Panel2.ResumeLayout(False)
        Me.SplitContainerBas.ResumeLayout(False)
        Me.GroupBoxTaches.ResumeLayout(False)
        Me.GroupBoxCalendrier.ResumeLayout(False)
        Me.onglet3.ResumeLayout(False)
        Me.onglet3.PerformLayout()
        Me.onglet2.ResumeLayout(False)
        Me.PanelCalendrier.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents toolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents onglet1 As System.Windows.Forms.TabPage
    Friend WithEvents onglet2 As System.Windows.Forms.TabPage
    Friend WithEvents onglet3 As System.Windows.Forms.TabPage
    Friend WithEvents listAmis As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents addFriend As System.Windows.Forms.Button
    Friend WithEvents fichierTool As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents helpTool As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListTaches As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents addTache As System.Windows.Forms.Button
    Friend WithEvents SplitContainerhaut As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBoxAmis As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxTaches As System.Windows.Forms.GroupBox
    Friend WithEvents visionAnniversaire As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents visionTache As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents outilTool As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dateOfTheDay As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DetailAmi As System.Windows.Forms.TextBox
    Friend WithEvents search As System.Windows.Forms.TextBox
    Friend WithEvents searchL As System.Windows.Forms.Label
    Friend WithEvents GroupBoxCalendrier As System.Windows.Forms.GroupBox
    Friend WithEvents calendrier As System.Windows.Forms.MonthCalendar
    Friend WithEvents SplitContainerBas As System.Windows.Forms.SplitContainer
    Friend WithEvents voirJour As System.Windows.Forms.Button
    Friend WithEvents del As System.Windows.Forms.Button
    Friend WithEvents PanelCalendrier As System.Windows.Forms.Panel

End Class
