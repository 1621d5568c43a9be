<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ecran_de_démarrage1
	Inherits System.Windows.Forms.Form
	
	Public label1 As System.Windows.Forms.Label
	
	Public Sub New()
		MyBase.New()
		
		' Cet appel est requis par le Concepteur Windows Form.
		InitializeComponent()
	End Sub

	Public Sub InitializeComponent()
		Me.label1 = New System.Windows.Forms.Label
		Me.SuspendLayout
		'
		'label1
		'
		Me.label1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label1.Name = "label1"
		Me.label1.TabIndex = 0
		Me.label1.Text = "VerifWindows 2.2"
		Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Ecran_de_démarrage1
		'
		Me.ClientSize = New System.Drawing.Size(400, 200)
		Me.Controls.Add(Me.label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "Ecran_de_démarrage1"
		Me.ShowInTaskbar = false
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "VerifWindows 2.2"
		Me.ResumeLayout(false)
	End Sub
	
End Class
