<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
#Region "Windows Form-Designer generierter Code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub
	'Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Wird vom Windows Form-Designer benötigt.
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Option1 = New System.Windows.Forms.RadioButton()
		Me.Option2 = New System.Windows.Forms.RadioButton()
		Me.Option3 = New System.Windows.Forms.RadioButton()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame1
		'
		Me.Frame1.Controls.Add(Me.Option1)
		Me.Frame1.Controls.Add(Me.Option2)
		Me.Frame1.Controls.Add(Me.Option3)
		Me.Frame1.Location = New System.Drawing.Point(12, 12)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(200, 100)
		Me.Frame1.TabIndex = 0
		Me.Frame1.Text = "Feuchteklasse"
		'
		'Option1
		'
		Me.Option1.Location = New System.Drawing.Point(12, 22)
		Me.Option1.Name = "Option1"
		Me.Option1.Size = New System.Drawing.Size(170, 20)
		Me.Option1.TabIndex = 1
		Me.Option1.Text = "Feuchteklasse 1"
		Me.Option1.UseVisualStyleBackColor = True
		'
		'Option2
		'
		Me.Option2.Location = New System.Drawing.Point(12, 46)
		Me.Option2.Name = "Option2"
		Me.Option2.Size = New System.Drawing.Size(170, 20)
		Me.Option2.TabIndex = 2
		Me.Option2.Text = "Feuchteklasse 2"
		Me.Option2.UseVisualStyleBackColor = True
		'
		'Option3
		'
		Me.Option3.Location = New System.Drawing.Point(12, 70)
		Me.Option3.Name = "Option3"
		Me.Option3.Size = New System.Drawing.Size(170, 20)
		Me.Option3.TabIndex = 3
		Me.Option3.Text = "Feuchteklasse 3"
		Me.Option3.UseVisualStyleBackColor = True
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(230, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(120, 20)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "ηw Festigkeit"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(350, 24)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(60, 20)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = ""
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(230, 48)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(120, 20)
		Me.Label3.TabIndex = 6
		Me.Label3.Text = "ηw Steifigkeit"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(350, 48)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(60, 20)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = ""
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(230, 72)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(120, 20)
		Me.Label5.TabIndex = 8
		Me.Label5.Text = "Kriechzahl φ"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(350, 72)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(60, 20)
		Me.Label6.TabIndex = 9
		Me.Label6.Text = ""
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(230, 96)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(120, 20)
		Me.Label7.TabIndex = 10
		Me.Label7.Text = "Kriechfaktor"
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(350, 96)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(60, 20)
		Me.Label8.TabIndex = 11
		Me.Label8.Text = ""
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(12, 128)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(118, 32)
		Me.Command2.TabIndex = 12
		Me.Command2.Text = "Zurück"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(300, 128)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(118, 32)
		Me.Command1.TabIndex = 13
		Me.Command1.Text = "Weiter"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Form4
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(430, 172)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Frame1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form4"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Beiwerte – SIA 265"
		Me.ControlBox = False
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
