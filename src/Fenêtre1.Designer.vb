<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fenêtre1
	Inherits System.Windows.Forms.Form
	
	Public openFileDialog1 As System.Windows.Forms.OpenFileDialog
	Public button2 As System.Windows.Forms.Button
	Public backgroundWorker1 As System.ComponentModel.BackgroundWorker
	Public progressBar1 As System.Windows.Forms.ProgressBar
	Public components As System.ComponentModel.IContainer
	Public serialPort1 As System.IO.Ports.SerialPort
	Public button4 As System.Windows.Forms.Button
	Public progressBar2 As System.Windows.Forms.ProgressBar
	Public progressBar3 As System.Windows.Forms.ProgressBar
	Public button3 As System.Windows.Forms.Button
	Public saveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Public button5 As System.Windows.Forms.Button
	Public button6 As System.Windows.Forms.Button
	Public button7 As System.Windows.Forms.Button
	Public button8 As System.Windows.Forms.Button
	Public button9 As System.Windows.Forms.Button
	Public label1 As System.Windows.Forms.Label
	Public button10 As System.Windows.Forms.Button
	Public pictureBox1 As System.Windows.Forms.PictureBox
	Public button1 As System.Windows.Forms.Button
	
	Public Sub New()
		MyBase.New()
		
		' Cet appel est requis par le Concepteur Windows Form.
		InitializeComponent()
	End Sub

	Public Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fenêtre1))
		Me.button1 = New System.Windows.Forms.Button
		Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.button2 = New System.Windows.Forms.Button
		Me.backgroundWorker1 = New System.ComponentModel.BackgroundWorker
		Me.progressBar1 = New System.Windows.Forms.ProgressBar
		Me.serialPort1 = New System.IO.Ports.SerialPort(Me.components)
		Me.button4 = New System.Windows.Forms.Button
		Me.progressBar2 = New System.Windows.Forms.ProgressBar
		Me.progressBar3 = New System.Windows.Forms.ProgressBar
		Me.button3 = New System.Windows.Forms.Button
		Me.saveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.button5 = New System.Windows.Forms.Button
		Me.button6 = New System.Windows.Forms.Button
		Me.button7 = New System.Windows.Forms.Button
		Me.button8 = New System.Windows.Forms.Button
		Me.button9 = New System.Windows.Forms.Button
		Me.label1 = New System.Windows.Forms.Label
		Me.button10 = New System.Windows.Forms.Button
		Me.pictureBox1 = New System.Windows.Forms.PictureBox
		CType(Me.pictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SuspendLayout
		'
		'button1
		'
		Me.button1.Cursor = System.Windows.Forms.Cursors.Default
		Me.button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button1.Location = New System.Drawing.Point(619, 185)
		Me.button1.Name = "button1"
		Me.button1.Size = New System.Drawing.Size(221, 60)
		Me.button1.TabIndex = 0
		Me.button1.Text = "Quitter"
		Me.button1.UseVisualStyleBackColor = true
		'
		'openFileDialog1
		'
		Me.openFileDialog1.FileName = "openFileDialog1"
		'
		'button2
		'
		Me.button2.Cursor = System.Windows.Forms.Cursors.Default
		Me.button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button2.Location = New System.Drawing.Point(11, 12)
		Me.button2.Name = "button2"
		Me.button2.Size = New System.Drawing.Size(589, 23)
		Me.button2.TabIndex = 1
		Me.button2.Text = "Savoir si je suis connecter à internet"
		Me.button2.UseVisualStyleBackColor = true
		'
		'progressBar1
		'
		Me.progressBar1.Cursor = System.Windows.Forms.Cursors.Default
		Me.progressBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.progressBar1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.progressBar1.Location = New System.Drawing.Point(11, 52)
		Me.progressBar1.Name = "progressBar1"
		Me.progressBar1.Size = New System.Drawing.Size(588, 50)
		Me.progressBar1.TabIndex = 2
		'
		'button4
		'
		Me.button4.Cursor = System.Windows.Forms.Cursors.Default
		Me.button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button4.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button4.Location = New System.Drawing.Point(619, 251)
		Me.button4.Name = "button4"
		Me.button4.Size = New System.Drawing.Size(221, 56)
		Me.button4.TabIndex = 5
		Me.button4.Text = "Redémarrer"
		Me.button4.UseVisualStyleBackColor = true
		'
		'progressBar2
		'
		Me.progressBar2.Cursor = System.Windows.Forms.Cursors.Default
		Me.progressBar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.progressBar2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.progressBar2.Location = New System.Drawing.Point(848, 1)
		Me.progressBar2.Name = "progressBar2"
		Me.progressBar2.Size = New System.Drawing.Size(10, 326)
		Me.progressBar2.TabIndex = 6
		'
		'progressBar3
		'
		Me.progressBar3.Cursor = System.Windows.Forms.Cursors.Default
		Me.progressBar3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.progressBar3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.progressBar3.Location = New System.Drawing.Point(-3, -2)
		Me.progressBar3.Name = "progressBar3"
		Me.progressBar3.Size = New System.Drawing.Size(10, 329)
		Me.progressBar3.TabIndex = 7
		'
		'button3
		'
		Me.button3.Cursor = System.Windows.Forms.Cursors.Default
		Me.button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button3.Location = New System.Drawing.Point(13, 124)
		Me.button3.Name = "button3"
		Me.button3.Size = New System.Drawing.Size(318, 23)
		Me.button3.TabIndex = 8
		Me.button3.Text = "Savoir ma version de Windows"
		Me.button3.UseVisualStyleBackColor = true
		'
		'button5
		'
		Me.button5.Cursor = System.Windows.Forms.Cursors.Default
		Me.button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button5.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button5.Location = New System.Drawing.Point(350, 124)
		Me.button5.Name = "button5"
		Me.button5.Size = New System.Drawing.Size(250, 23)
		Me.button5.TabIndex = 9
		Me.button5.Text = "Savoir le nom complet de windows"
		Me.button5.UseVisualStyleBackColor = true
		'
		'button6
		'
		Me.button6.Cursor = System.Windows.Forms.Cursors.Default
		Me.button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button6.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button6.Location = New System.Drawing.Point(14, 167)
		Me.button6.Name = "button6"
		Me.button6.Size = New System.Drawing.Size(317, 23)
		Me.button6.TabIndex = 10
		Me.button6.Text = "Savoir mon nom d'utillisateur"
		Me.button6.UseVisualStyleBackColor = true
		'
		'button7
		'
		Me.button7.Cursor = System.Windows.Forms.Cursors.Default
		Me.button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button7.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button7.Location = New System.Drawing.Point(350, 166)
		Me.button7.Name = "button7"
		Me.button7.Size = New System.Drawing.Size(250, 23)
		Me.button7.TabIndex = 11
		Me.button7.Text = "Stopper Windows"
		Me.button7.UseVisualStyleBackColor = true
		'
		'button8
		'
		Me.button8.Cursor = System.Windows.Forms.Cursors.Default
		Me.button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button8.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button8.Location = New System.Drawing.Point(14, 210)
		Me.button8.Name = "button8"
		Me.button8.Size = New System.Drawing.Size(317, 23)
		Me.button8.TabIndex = 12
		Me.button8.Text = "Savoir la version du .net framework"
		Me.button8.UseVisualStyleBackColor = true
		'
		'button9
		'
		Me.button9.Cursor = System.Windows.Forms.Cursors.Default
		Me.button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button9.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button9.Location = New System.Drawing.Point(350, 209)
		Me.button9.Name = "button9"
		Me.button9.Size = New System.Drawing.Size(250, 23)
		Me.button9.TabIndex = 13
		Me.button9.Text = "Savoir si le verouillage numérique est activée"
		Me.button9.UseVisualStyleBackColor = true
		'
		'label1
		'
		Me.label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.label1.Location = New System.Drawing.Point(32, 291)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(568, 23)
		Me.label1.TabIndex = 14
		Me.label1.Text = "Etat de la version"
		Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'button10
		'
		Me.button10.Cursor = System.Windows.Forms.Cursors.Default
		Me.button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.button10.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.button10.Location = New System.Drawing.Point(621, 12)
		Me.button10.Name = "button10"
		Me.button10.Size = New System.Drawing.Size(210, 23)
		Me.button10.TabIndex = 15
		Me.button10.Text = "A propos de VerifWindows 2.2"
		Me.button10.UseVisualStyleBackColor = true
		'
		'pictureBox1
		'
		Me.pictureBox1.Cursor = System.Windows.Forms.Cursors.Default
		Me.pictureBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"),System.Drawing.Image)
		Me.pictureBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.pictureBox1.Location = New System.Drawing.Point(661, 41)
		Me.pictureBox1.Name = "pictureBox1"
		Me.pictureBox1.Size = New System.Drawing.Size(135, 136)
		Me.pictureBox1.TabIndex = 16
		Me.pictureBox1.TabStop = false
		'
		'Fenêtre1
		'
		Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
		Me.ClientSize = New System.Drawing.Size(857, 321)
		Me.Controls.Add(Me.pictureBox1)
		Me.Controls.Add(Me.button10)
		Me.Controls.Add(Me.label1)
		Me.Controls.Add(Me.button9)
		Me.Controls.Add(Me.button8)
		Me.Controls.Add(Me.button7)
		Me.Controls.Add(Me.button6)
		Me.Controls.Add(Me.button5)
		Me.Controls.Add(Me.button3)
		Me.Controls.Add(Me.progressBar2)
		Me.Controls.Add(Me.button4)
		Me.Controls.Add(Me.progressBar1)
		Me.Controls.Add(Me.button2)
		Me.Controls.Add(Me.button1)
		Me.Controls.Add(Me.progressBar3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Name = "Fenêtre1"
		Me.Text = "VerifWindows 2.2"
		CType(Me.pictureBox1,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
		AddHandler Me.button1.Click, AddressOf Me.Fermer
		AddHandler Load, AddressOf Me.Form_Load
		AddHandler Me.button2.Click, AddressOf Me.button2_Click
		AddHandler Me.button3.Click, AddressOf Me.button3_Click
		AddHandler Me.button4.Click, AddressOf Me.button4_Click
		AddHandler Me.button5.Click, AddressOf Me.button5_Click
		AddHandler Me.button6.Click, AddressOf Me.button6_Click
		AddHandler Me.button7.Click, AddressOf Me.button7_Click
		AddHandler Me.button9.Click, AddressOf Me.button9_Click
		AddHandler Me.button8.Click, AddressOf Me.button8_Click
		AddHandler Shown, AddressOf Me.Fenêtre1_Shown
		AddHandler Me.button10.Click, AddressOf Me.button10_Click
	End Sub
	
End Class
