<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form28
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
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Option8 As System.Windows.Forms.RadioButton
	Public WithEvents Option7 As System.Windows.Forms.RadioButton
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Option4 As System.Windows.Forms.RadioButton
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
		Me.Option4 = New System.Windows.Forms.RadioButton()
		Me.Option5 = New System.Windows.Forms.RadioButton()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.Option6 = New System.Windows.Forms.RadioButton()
		Me.Option7 = New System.Windows.Forms.RadioButton()
		Me.Option8 = New System.Windows.Forms.RadioButton()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame1
		'
		Me.Frame1.Controls.Add(Me.Option1)
		Me.Frame1.Controls.Add(Me.Option2)
		Me.Frame1.Controls.Add(Me.Option3)
		Me.Frame1.Controls.Add(Me.Option4)
		Me.Frame1.Controls.Add(Me.Option5)
		Me.Frame1.Location = New System.Drawing.Point(12, 12)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(220, 148)
		Me.Frame1.TabIndex = 0
		Me.Frame1.Text = "Lasteinwirkungsdauer"
		'
		'Option1
		'
		Me.Option1.Location = New System.Drawing.Point(12, 22)
		Me.Option1.Name = "Option1"
		Me.Option1.Size = New System.Drawing.Size(190, 20)
		Me.Option1.TabIndex = 1
		Me.Option1.Text = "ständig"
		Me.Option1.UseVisualStyleBackColor = True
		'
		'Option2
		'
		Me.Option2.Location = New System.Drawing.Point(12, 46)
		Me.Option2.Name = "Option2"
		Me.Option2.Size = New System.Drawing.Size(190, 20)
		Me.Option2.TabIndex = 2
		Me.Option2.Text = "lang"
		Me.Option2.UseVisualStyleBackColor = True
		'
		'Option3
		'
		Me.Option3.Location = New System.Drawing.Point(12, 70)
		Me.Option3.Name = "Option3"
		Me.Option3.Size = New System.Drawing.Size(190, 20)
		Me.Option3.TabIndex = 3
		Me.Option3.Text = "mittel"
		Me.Option3.UseVisualStyleBackColor = True
		'
		'Option4
		'
		Me.Option4.Location = New System.Drawing.Point(12, 94)
		Me.Option4.Name = "Option4"
		Me.Option4.Size = New System.Drawing.Size(190, 20)
		Me.Option4.TabIndex = 4
		Me.Option4.Text = "kurz"
		Me.Option4.UseVisualStyleBackColor = True
		'
		'Option5
		'
		Me.Option5.Location = New System.Drawing.Point(12, 118)
		Me.Option5.Name = "Option5"
		Me.Option5.Size = New System.Drawing.Size(190, 20)
		Me.Option5.TabIndex = 5
		Me.Option5.Text = "sehr kurz"
		Me.Option5.UseVisualStyleBackColor = True
		'
		'Frame2
		'
		Me.Frame2.Controls.Add(Me.Option6)
		Me.Frame2.Controls.Add(Me.Option7)
		Me.Frame2.Controls.Add(Me.Option8)
		Me.Frame2.Location = New System.Drawing.Point(244, 12)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(200, 100)
		Me.Frame2.TabIndex = 6
		Me.Frame2.Text = "Nutzungsklasse"
		'
		'Option6
		'
		Me.Option6.Location = New System.Drawing.Point(12, 22)
		Me.Option6.Name = "Option6"
		Me.Option6.Size = New System.Drawing.Size(170, 20)
		Me.Option6.TabIndex = 7
		Me.Option6.Text = "Nutzungsklasse 1"
		Me.Option6.UseVisualStyleBackColor = True
		'
		'Option7
		'
		Me.Option7.Location = New System.Drawing.Point(12, 46)
		Me.Option7.Name = "Option7"
		Me.Option7.Size = New System.Drawing.Size(170, 20)
		Me.Option7.TabIndex = 8
		Me.Option7.Text = "Nutzungsklasse 2"
		Me.Option7.UseVisualStyleBackColor = True
		'
		'Option8
		'
		Me.Option8.Location = New System.Drawing.Point(12, 70)
		Me.Option8.Name = "Option8"
		Me.Option8.Size = New System.Drawing.Size(170, 20)
		Me.Option8.TabIndex = 9
		Me.Option8.Text = "Nutzungsklasse 3"
		Me.Option8.UseVisualStyleBackColor = True
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(256, 120)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(110, 20)
		Me.Label1.TabIndex = 10
		Me.Label1.Text = "kmod"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(372, 120)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(60, 20)
		Me.Label2.TabIndex = 11
		Me.Label2.Text = ""
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(256, 142)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(110, 20)
		Me.Label3.TabIndex = 12
		Me.Label3.Text = "kdef"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(372, 142)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(60, 20)
		Me.Label4.TabIndex = 13
		Me.Label4.Text = ""
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(256, 164)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(110, 20)
		Me.Label5.TabIndex = 14
		Me.Label5.Text = "Kriechfaktor"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(372, 164)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(60, 20)
		Me.Label6.TabIndex = 15
		Me.Label6.Text = ""
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(12, 196)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(118, 32)
		Me.Command2.TabIndex = 16
		Me.Command2.Text = "Zurück"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(326, 196)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(118, 32)
		Me.Command1.TabIndex = 17
		Me.Command1.Text = "Weiter"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Form28
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(456, 240)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form28"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Beiwerte – EN 1995-1-1"
		Me.ControlBox = False
		Me.Frame1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
