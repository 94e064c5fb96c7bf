<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form20
#Region "Windows Form-Designer generierter Code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Text1 = New System.Windows.Forms.TextBox()
		Me.Text2 = New System.Windows.Forms.TextBox()
		Me.Text3 = New System.Windows.Forms.TextBox()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 15)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(60, 18)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Objekt:"
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(80, 12)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(320, 20)
		Me.Text1.TabIndex = 1
		'
		'Text2
		'
		Me.Text2.Location = New System.Drawing.Point(80, 38)
		Me.Text2.Name = "Text2"
		Me.Text2.Size = New System.Drawing.Size(320, 20)
		Me.Text2.TabIndex = 2
		'
		'Text3
		'
		Me.Text3.Location = New System.Drawing.Point(80, 64)
		Me.Text3.Name = "Text3"
		Me.Text3.Size = New System.Drawing.Size(320, 20)
		Me.Text3.TabIndex = 3
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(170, 102)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(110, 30)
		Me.Command1.TabIndex = 4
		Me.Command1.Text = "Drucken"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(290, 102)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(110, 30)
		Me.Command2.TabIndex = 5
		Me.Command2.Text = "Zurück"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Form20
		'
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.ControlBox = False
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form20"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Pfosten drucken"
		Me.ClientSize = New System.Drawing.Size(412, 144)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
