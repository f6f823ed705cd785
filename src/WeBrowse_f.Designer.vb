Partial Class WeBrowse_f
    Inherits VelerSoftware.WizardLib.AeroForm
    Public WithEvents tabControl1 As System.Windows.Forms.TabControl
    Public WithEvents tabPage1 As System.Windows.Forms.TabPage
    Public WithEvents tabPage2 As System.Windows.Forms.TabPage
    Public WithEvents panel2 As System.Windows.Forms.Panel
    Public WithEvents webBrowser1 As System.Windows.Forms.WebBrowser
    Public WithEvents panel1 As System.Windows.Forms.Panel
    Public WithEvents button3 As System.Windows.Forms.Button
    Public WithEvents textBox1 As System.Windows.Forms.TextBox
    Public WithEvents button2 As System.Windows.Forms.Button
    Public WithEvents button1 As System.Windows.Forms.Button
    Public WithEvents button4 As System.Windows.Forms.Button
    Public WithEvents textBox2 As System.Windows.Forms.TextBox
    Public WithEvents notifyIcon1 As System.Windows.Forms.NotifyIcon
    Public WithEvents button10 As System.Windows.Forms.Button
    Public WithEvents label2 As System.Windows.Forms.Label
    Public WithEvents button9 As System.Windows.Forms.Button
    Public WithEvents label1 As System.Windows.Forms.Label
    Public WithEvents tabPage3 As System.Windows.Forms.TabPage
    Public WithEvents panel3 As System.Windows.Forms.Panel
    Public WithEvents webBrowser2 As System.Windows.Forms.WebBrowser
    Public WithEvents panel4 As System.Windows.Forms.Panel
    Public WithEvents button5 As System.Windows.Forms.Button
    Public WithEvents textBox3 As System.Windows.Forms.TextBox
    Public WithEvents button6 As System.Windows.Forms.Button
    Public WithEvents textBox4 As System.Windows.Forms.TextBox
    Public WithEvents button7 As System.Windows.Forms.Button
    Public WithEvents button8 As System.Windows.Forms.Button
    Public WithEvents tabPage4 As System.Windows.Forms.TabPage
    Public WithEvents contextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Public WithEvents fermerNavigoExpressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents aProposDeNavigoExpressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WeBrowse_f))
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.webBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.button4 = New System.Windows.Forms.Button()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.button3 = New System.Windows.Forms.Button()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.button2 = New System.Windows.Forms.Button()
        Me.button1 = New System.Windows.Forms.Button()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.button10 = New System.Windows.Forms.Button()
        Me.label2 = New System.Windows.Forms.Label()
        Me.button9 = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.notifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.contextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.fermerNavigoExpressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aProposDeNavigoExpressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabPage3 = New System.Windows.Forms.TabPage()
        Me.panel3 = New System.Windows.Forms.Panel()
        Me.webBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.panel4 = New System.Windows.Forms.Panel()
        Me.button5 = New System.Windows.Forms.Button()
        Me.textBox3 = New System.Windows.Forms.TextBox()
        Me.button6 = New System.Windows.Forms.Button()
        Me.textBox4 = New System.Windows.Forms.TextBox()
        Me.button7 = New System.Windows.Forms.Button()
        Me.button8 = New System.Windows.Forms.Button()
        Me.tabPage4 = New System.Windows.Forms.TabPage()
        Me.HostPanel.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.contextMenuStrip1.SuspendLayout()
        Me.tabPage3.SuspendLayout()
        Me.panel3.SuspendLayout()
        Me.panel4.SuspendLayout()
        Me.SuspendLayout()
        Me.HostPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HostPanel.Controls.Add(Me.tabControl1)
        Me.HostPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HostPanel.Location = New System.Drawing.Point(0, 0)
        Me.HostPanel.Size = New System.Drawing.Size(996, 517)
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.tabControl1.Location = New System.Drawing.Point(0, 3)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(996, 514)
        Me.tabControl1.TabIndex = 0
        Me.tabPage1.Controls.Add(Me.panel2)
        Me.tabPage1.Controls.Add(Me.panel1)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(988, 488)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "Onglet 1"
        Me.tabPage1.UseVisualStyleBackColor = True
        Me.panel2.Controls.Add(Me.webBrowser1)
        Me.panel2.Location = New System.Drawing.Point(-1, 42)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(986, 443)
        Me.panel2.TabIndex = 1
        Me.webBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.webBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webBrowser1.Name = "webBrowser1"
        Me.webBrowser1.Size = New System.Drawing.Size(986, 443)
        Me.webBrowser1.TabIndex = 0
        Me.webBrowser1.Url = New System.Uri("http://www.google.fr", System.UriKind.Absolute)
        Me.panel1.Controls.Add(Me.button4)
        Me.panel1.Controls.Add(Me.textBox2)
        Me.panel1.Controls.Add(Me.button3)
        Me.panel1.Controls.Add(Me.textBox1)
        Me.panel1.Controls.Add(Me.button2)
        Me.panel1.Controls.Add(Me.button1)
        Me.panel1.Location = New System.Drawing.Point(0, 1)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(988, 38)
        Me.panel1.TabIndex = 0
        Me.button4.BackgroundImage = CType(resources.GetObject("button4.BackgroundImage"), System.Drawing.Image)
        Me.button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button4.Location = New System.Drawing.Point(935, 2)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(47, 33)
        Me.button4.TabIndex = 5
        Me.button4.UseVisualStyleBackColor = True
        Me.textBox2.Location = New System.Drawing.Point(712, 6)
        Me.textBox2.Name = "textBox2"
        Me.textBox2.Size = New System.Drawing.Size(217, 22)
        Me.textBox2.TabIndex = 4
        Me.textBox2.Text = "Entrez un mot à rechercher"
        Me.button3.BackgroundImage = CType(resources.GetObject("button3.BackgroundImage"), System.Drawing.Image)
        Me.button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button3.Location = New System.Drawing.Point(676, 3)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(29, 23)
        Me.button3.TabIndex = 3
        Me.button3.UseVisualStyleBackColor = True
        Me.textBox1.Location = New System.Drawing.Point(71, 5)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(599, 22)
        Me.textBox1.TabIndex = 2
        Me.textBox1.Text = "Entrez un URL ici et cliquez sur la flèche de droite"
        Me.button2.BackgroundImage = CType(resources.GetObject("button2.BackgroundImage"), System.Drawing.Image)
        Me.button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button2.Location = New System.Drawing.Point(48, 11)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(17, 16)
        Me.button2.TabIndex = 1
        Me.button2.UseVisualStyleBackColor = True
        Me.button1.BackgroundImage = CType(resources.GetObject("button1.BackgroundImage"), System.Drawing.Image)
        Me.button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button1.Location = New System.Drawing.Point(4, 4)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(38, 31)
        Me.button1.TabIndex = 0
        Me.button1.UseVisualStyleBackColor = True
        Me.tabPage2.Controls.Add(Me.button10)
        Me.tabPage2.Controls.Add(Me.label2)
        Me.tabPage2.Controls.Add(Me.button9)
        Me.tabPage2.Controls.Add(Me.label1)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(988, 488)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = "Onglet 2"
        Me.tabPage2.UseVisualStyleBackColor = True
        Me.button10.Location = New System.Drawing.Point(41, 135)
        Me.button10.Name = "button10"
        Me.button10.Size = New System.Drawing.Size(670, 23)
        Me.button10.TabIndex = 3
        Me.button10.Text = "Ouvrir une nouvelle fenêtre Navigo Express"
        Me.button10.UseVisualStyleBackColor = True
        Me.label2.Location = New System.Drawing.Point(9, 71)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(873, 23)
        Me.label2.TabIndex = 2
        Me.label2.Text = "Si vous cliquez sur ""Télécharger"", allez à l'onglet 1 et vous serez sur le site de téléchargement de Navigo Luxe, qui a cette fonction"
        Me.button9.Location = New System.Drawing.Point(91, 47)
        Me.button9.Name = "button9"
        Me.button9.Size = New System.Drawing.Size(431, 23)
        Me.button9.TabIndex = 1
        Me.button9.Text = "Télécharger"
        Me.button9.UseVisualStyleBackColor = True
        Me.label1.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.label1.Location = New System.Drawing.Point(8, 3)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(717, 31)
        Me.label1.TabIndex = 0
        Me.label1.Text = "La navigation par onglets n'est pas disponible dans Navigo Express"
        Me.notifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        Me.notifyIcon1.BalloonTipText = "Un problème au niveau de votre connexion Internet empèche Navigo Express d'accéder au web. Consultez Navigo"
        Me.notifyIcon1.BalloonTipTitle = "Problème de connexion internet - Navigo est hors-connexion"
        Me.notifyIcon1.ContextMenuStrip = Me.contextMenuStrip1
        Me.notifyIcon1.Icon = CType(resources.GetObject("notifyIcon1.Icon"), System.Drawing.Icon)
        Me.notifyIcon1.Text = "Navigo Express"
        Me.notifyIcon1.Visible = True
        Me.contextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fermerNavigoExpressToolStripMenuItem, Me.aProposDeNavigoExpressToolStripMenuItem})
        Me.contextMenuStrip1.Name = "contextMenuStrip1"
        Me.contextMenuStrip1.Size = New System.Drawing.Size(221, 48)
        Me.fermerNavigoExpressToolStripMenuItem.Name = "fermerNavigoExpressToolStripMenuItem"
        Me.fermerNavigoExpressToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.fermerNavigoExpressToolStripMenuItem.Text = "Fermer Navigo Express"
        Me.aProposDeNavigoExpressToolStripMenuItem.Name = "aProposDeNavigoExpressToolStripMenuItem"
        Me.aProposDeNavigoExpressToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.aProposDeNavigoExpressToolStripMenuItem.Text = "A propos de Navigo Express"
        Me.tabPage3.Controls.Add(Me.panel3)
        Me.tabPage3.Controls.Add(Me.panel4)
        Me.tabPage3.Location = New System.Drawing.Point(4, 22)
        Me.tabPage3.Name = "tabPage3"
        Me.tabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage3.Size = New System.Drawing.Size(988, 488)
        Me.tabPage3.TabIndex = 0
        Me.tabPage3.Text = "Onglet 1"
        Me.tabPage3.UseVisualStyleBackColor = True
        Me.panel3.Controls.Add(Me.webBrowser2)
        Me.panel3.Location = New System.Drawing.Point(-1, 42)
        Me.panel3.Name = "panel3"
        Me.panel3.Size = New System.Drawing.Size(986, 443)
        Me.panel3.TabIndex = 1
        Me.webBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.webBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webBrowser2.Name = "webBrowser2"
        Me.webBrowser2.Size = New System.Drawing.Size(986, 443)
        Me.webBrowser2.TabIndex = 0
        Me.webBrowser2.Url = New System.Uri("http://www.google.fr", System.UriKind.Absolute)
        Me.panel4.Controls.Add(Me.button5)
        Me.panel4.Controls.Add(Me.textBox3)
        Me.panel4.Controls.Add(Me.button6)
        Me.panel4.Controls.Add(Me.textBox4)
        Me.panel4.Controls.Add(Me.button7)
        Me.panel4.Controls.Add(Me.button8)
        Me.panel4.Location = New System.Drawing.Point(0, 1)
        Me.panel4.Name = "panel4"
        Me.panel4.Size = New System.Drawing.Size(988, 38)
        Me.panel4.TabIndex = 0
        Me.button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button5.Location = New System.Drawing.Point(935, 2)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(47, 33)
        Me.button5.TabIndex = 5
        Me.button5.UseVisualStyleBackColor = True
        Me.textBox3.Location = New System.Drawing.Point(712, 6)
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New System.Drawing.Size(217, 20)
        Me.textBox3.TabIndex = 4
        Me.textBox3.Text = "Entrez un mot à rechercher"
        Me.button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button6.Location = New System.Drawing.Point(676, 3)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(29, 23)
        Me.button6.TabIndex = 3
        Me.button6.UseVisualStyleBackColor = True
        Me.textBox4.Location = New System.Drawing.Point(71, 5)
        Me.textBox4.Name = "textBox4"
        Me.textBox4.Size = New System.Drawing.Size(599, 20)
        Me.textBox4.TabIndex = 2
        Me.textBox4.Text = "Entrez un URL ici et cliquez sur la flèche de droite"
        Me.button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button7.Location = New System.Drawing.Point(48, 11)
        Me.button7.Name = "button7"
        Me.button7.Size = New System.Drawing.Size(17, 16)
        Me.button7.TabIndex = 1
        Me.button7.UseVisualStyleBackColor = True
        Me.button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button8.Location = New System.Drawing.Point(4, 4)
        Me.button8.Name = "button8"
        Me.button8.Size = New System.Drawing.Size(38, 31)
        Me.button8.TabIndex = 0
        Me.button8.UseVisualStyleBackColor = True
        Me.tabPage4.Location = New System.Drawing.Point(4, 22)
        Me.tabPage4.Name = "tabPage4"
        Me.tabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage4.Size = New System.Drawing.Size(660, 237)
        Me.tabPage4.TabIndex = 1
        Me.tabPage4.Text = "tabPage2"
        Me.tabPage4.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(996, 517)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "WeBrowse"
        Me.Text = "Navigo Express"
        Me.Controls.SetChildIndex(Me.HostPanel, 0)
        Me.HostPanel.ResumeLayout(False)
        Me.tabControl1.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.panel2.ResumeLayout(False)
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.tabPage2.ResumeLayout(False)
        Me.contextMenuStrip1.ResumeLayout(False)
        Me.tabPage3.ResumeLayout(False)
        Me.panel3.ResumeLayout(False)
        Me.panel4.ResumeLayout(False)
        Me.panel4.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
