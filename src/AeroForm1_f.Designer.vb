Partial Class AeroForm1_f
    Inherits VelerSoftware.WizardLib.AeroForm

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AeroForm1_f))
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.button1 = New System.Windows.Forms.Button()
        Me.button2 = New System.Windows.Forms.Button()
        Me.HostPanel.SuspendLayout()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HostPanel
        '
        Me.HostPanel.Controls.Add(Me.button2)
        Me.HostPanel.Controls.Add(Me.button1)
        Me.HostPanel.Controls.Add(Me.label3)
        Me.HostPanel.Controls.Add(Me.label2)
        Me.HostPanel.Controls.Add(Me.label1)
        Me.HostPanel.Controls.Add(Me.pictureBox1)
        Me.HostPanel.Size = New System.Drawing.Size(680, 206)
        '
        'pictureBox1
        '
        Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"), System.Drawing.Image)
        Me.pictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(223, 200)
        Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictureBox1.TabIndex = 0
        Me.pictureBox1.TabStop = False
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(232, 3)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(430, 42)
        Me.label1.TabIndex = 1
        Me.label1.Text = "Navigo Express 1.0"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(232, 45)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(430, 23)
        Me.label2.TabIndex = 2
        Me.label2.Text = "Edition à adaptation automatique (passe du 32 au 64 bits si nécessaire)"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(233, 60)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(177, 24)
        Me.label3.TabIndex = 3
        Me.label3.Text = "Contoso Studio Navigo "
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(250, 113)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(138, 23)
        Me.button1.TabIndex = 4
        Me.button1.Text = "Licence"
        Me.button1.UseVisualStyleBackColor = True
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(394, 113)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(114, 23)
        Me.button2.TabIndex = 5
        Me.button2.Text = "Retour"
        Me.button2.UseVisualStyleBackColor = True
        '
        'AeroForm1_f
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(761, 266)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "AeroForm1"
        Me.ShowIcon = False
        Me.Text = "A propos de Navigo Express"
        Me.HostPanel.ResumeLayout(False)
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents button2 As System.Windows.Forms.Button
    Public WithEvents button1 As System.Windows.Forms.Button
    Public WithEvents label3 As System.Windows.Forms.Label
    Public WithEvents label2 As System.Windows.Forms.Label
    Public WithEvents label1 As System.Windows.Forms.Label
    Public WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents components As System.ComponentModel.IContainer

End Class
