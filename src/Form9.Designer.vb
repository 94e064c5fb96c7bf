<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
#Region "Windows Form-Designer generierter Code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub
	'Wird vom Windows Form-Designer benötigt.
	Private components As System.ComponentModel.IContainer
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command8 As System.Windows.Forms.Button
	Public WithEvents Command10 As System.Windows.Forms.Button
	Public WithEvents TextBox1 As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Text1 = New System.Windows.Forms.TextBox()
		Me.Text2 = New System.Windows.Forms.TextBox()
		Me.Text3 = New System.Windows.Forms.TextBox()
		Me.Command10 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command6 = New System.Windows.Forms.Button()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.Command4 = New System.Windows.Forms.Button()
		Me.Command9 = New System.Windows.Forms.Button()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.Command5 = New System.Windows.Forms.Button()
		Me.Command8 = New System.Windows.Forms.Button()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 15)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(64, 20)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Objekt:"
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(80, 12)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(364, 20)
		Me.Text1.TabIndex = 1
		'
		'Text2
		'
		Me.Text2.Location = New System.Drawing.Point(80, 38)
		Me.Text2.Name = "Text2"
		Me.Text2.Size = New System.Drawing.Size(364, 20)
		Me.Text2.TabIndex = 2
		'
		'Text3
		'
		Me.Text3.Location = New System.Drawing.Point(80, 64)
		Me.Text3.Name = "Text3"
		Me.Text3.Size = New System.Drawing.Size(364, 20)
		Me.Text3.TabIndex = 3
		'
		'Command10
		'
		Me.Command10.Location = New System.Drawing.Point(12, 100)
		Me.Command10.Name = "Command10"
		Me.Command10.Size = New System.Drawing.Size(250, 30)
		Me.Command10.TabIndex = 4
		Me.Command10.Text = "Titelblatt drucken"
		Me.Command10.UseVisualStyleBackColor = True
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(12, 136)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(250, 30)
		Me.Command2.TabIndex = 5
		Me.Command2.Text = "Hauptdokument drucken"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Command6
		'
		Me.Command6.Location = New System.Drawing.Point(12, 136)
		Me.Command6.Name = "Command6"
		Me.Command6.Size = New System.Drawing.Size(250, 30)
		Me.Command6.TabIndex = 6
		Me.Command6.Text = "Imprimer le document principal"
		Me.Command6.UseVisualStyleBackColor = True
		Me.Command6.Visible = False
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(12, 136)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(250, 30)
		Me.Button1.TabIndex = 7
		Me.Button1.Text = "Print main document"
		Me.Button1.UseVisualStyleBackColor = True
		Me.Button1.Visible = False
		'
		'Command3
		'
		Me.Command3.Location = New System.Drawing.Point(12, 172)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(250, 30)
		Me.Command3.TabIndex = 8
		Me.Command3.Text = "Grafik drucken"
		Me.Command3.UseVisualStyleBackColor = True
		'
		'Command4
		'
		Me.Command4.Location = New System.Drawing.Point(12, 208)
		Me.Command4.Name = "Command4"
		Me.Command4.Size = New System.Drawing.Size(250, 30)
		Me.Command4.TabIndex = 9
		Me.Command4.Text = "Schnittkräfte und Auflagerkräfte drucken"
		Me.Command4.UseVisualStyleBackColor = True
		'
		'Command9
		'
		Me.Command9.Location = New System.Drawing.Point(12, 208)
		Me.Command9.Name = "Command9"
		Me.Command9.Size = New System.Drawing.Size(250, 30)
		Me.Command9.TabIndex = 10
		Me.Command9.Text = "Imprimer efforts tranchants et réactions"
		Me.Command9.UseVisualStyleBackColor = True
		Me.Command9.Visible = False
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(12, 208)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(250, 30)
		Me.Button2.TabIndex = 11
		Me.Button2.Text = "Print stress resultants and reactions"
		Me.Button2.UseVisualStyleBackColor = True
		Me.Button2.Visible = False
		'
		'Command5
		'
		Me.Command5.Location = New System.Drawing.Point(12, 244)
		Me.Command5.Name = "Command5"
		Me.Command5.Size = New System.Drawing.Size(250, 30)
		Me.Command5.TabIndex = 12
		Me.Command5.Text = "Produktinformation"
		Me.Command5.UseVisualStyleBackColor = True
		'
		'Command8
		'
		Me.Command8.Location = New System.Drawing.Point(12, 280)
		Me.Command8.Name = "Command8"
		Me.Command8.Size = New System.Drawing.Size(250, 30)
		Me.Command8.TabIndex = 13
		Me.Command8.UseVisualStyleBackColor = True
		Me.Command8.Visible = False
		'
		'Frame1
		'
		Me.Frame1.Controls.Add(Me.List1)
		Me.Frame1.Location = New System.Drawing.Point(274, 96)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(170, 184)
		Me.Frame1.TabIndex = 14
		Me.Frame1.Text = "Querschnitte"
		'
		'List1
		'
		Me.List1.Location = New System.Drawing.Point(8, 20)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(154, 156)
		Me.List1.TabIndex = 15
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(12, 298)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(100, 20)
		Me.Label3.TabIndex = 16
		Me.Label3.Text = "Druckmassstab:"
		'
		'TextBox1
		'
		Me.TextBox1.Location = New System.Drawing.Point(116, 295)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(50, 20)
		Me.TextBox1.TabIndex = 17
		Me.TextBox1.Text = "14.4"
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(332, 292)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(112, 30)
		Me.Command1.TabIndex = 18
		Me.Command1.Text = "Zurück"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Form9
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(456, 334)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Command8)
		Me.Controls.Add(Me.Command5)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.Command9)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.Command6)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command10)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "Form9"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Drucken"
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
