<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
	Public WithEvents Command6 As System.Windows.Forms.Button
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Option10 As System.Windows.Forms.RadioButton
	Public WithEvents Option9 As System.Windows.Forms.RadioButton
	Public WithEvents Option8 As System.Windows.Forms.RadioButton
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Option7 As System.Windows.Forms.RadioButton
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Option4 As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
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
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.Option4 = New System.Windows.Forms.RadioButton()
		Me.Option5 = New System.Windows.Forms.RadioButton()
		Me.Option6 = New System.Windows.Forms.RadioButton()
		Me.Option7 = New System.Windows.Forms.RadioButton()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me.Option8 = New System.Windows.Forms.RadioButton()
		Me.Option9 = New System.Windows.Forms.RadioButton()
		Me.Option10 = New System.Windows.Forms.RadioButton()
		Me.Frame4 = New System.Windows.Forms.GroupBox()
		Me.Combo1 = New System.Windows.Forms.ComboBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.Command4 = New System.Windows.Forms.Button()
		Me.Command5 = New System.Windows.Forms.Button()
		Me.Command6 = New System.Windows.Forms.Button()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame1
		'
		Me.Frame1.Controls.Add(Me.Option1)
		Me.Frame1.Controls.Add(Me.Option2)
		Me.Frame1.Controls.Add(Me.Option3)
		Me.Frame1.Location = New System.Drawing.Point(12, 12)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(150, 104)
		Me.Frame1.TabIndex = 0
		Me.Frame1.Text = "Sprache"
		'
		'Option1
		'
		Me.Option1.Location = New System.Drawing.Point(12, 22)
		Me.Option1.Name = "Option1"
		Me.Option1.Size = New System.Drawing.Size(130, 20)
		Me.Option1.TabIndex = 1
		Me.Option1.Text = "Deutsch"
		Me.Option1.UseVisualStyleBackColor = True
		Me.Option1.Checked = True
		'
		'Option2
		'
		Me.Option2.Location = New System.Drawing.Point(12, 48)
		Me.Option2.Name = "Option2"
		Me.Option2.Size = New System.Drawing.Size(130, 20)
		Me.Option2.TabIndex = 2
		Me.Option2.Text = "Français"
		Me.Option2.UseVisualStyleBackColor = True
		'
		'Option3
		'
		Me.Option3.Location = New System.Drawing.Point(12, 74)
		Me.Option3.Name = "Option3"
		Me.Option3.Size = New System.Drawing.Size(130, 20)
		Me.Option3.TabIndex = 3
		Me.Option3.Text = "English"
		Me.Option3.UseVisualStyleBackColor = True
		'
		'Frame2
		'
		Me.Frame2.Controls.Add(Me.Option4)
		Me.Frame2.Controls.Add(Me.Option5)
		Me.Frame2.Controls.Add(Me.Option6)
		Me.Frame2.Controls.Add(Me.Option7)
		Me.Frame2.Location = New System.Drawing.Point(174, 12)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(334, 104)
		Me.Frame2.TabIndex = 4
		Me.Frame2.Text = "Norm"
		'
		'Option4
		'
		Me.Option4.Location = New System.Drawing.Point(12, 18)
		Me.Option4.Name = "Option4"
		Me.Option4.Size = New System.Drawing.Size(150, 20)
		Me.Option4.TabIndex = 5
		Me.Option4.Text = "SIA 265"
		Me.Option4.UseVisualStyleBackColor = True
		Me.Option4.Checked = True
		'
		'Option5
		'
		Me.Option5.Location = New System.Drawing.Point(12, 39)
		Me.Option5.Name = "Option5"
		Me.Option5.Size = New System.Drawing.Size(150, 20)
		Me.Option5.TabIndex = 6
		Me.Option5.Text = "EN 1995-1-1 (D)"
		Me.Option5.UseVisualStyleBackColor = True
		'
		'Option6
		'
		Me.Option6.Location = New System.Drawing.Point(12, 60)
		Me.Option6.Name = "Option6"
		Me.Option6.Size = New System.Drawing.Size(150, 20)
		Me.Option6.TabIndex = 7
		Me.Option6.Text = "EN 1995-1-1 (UK)"
		Me.Option6.UseVisualStyleBackColor = True
		'
		'Option7
		'
		Me.Option7.Location = New System.Drawing.Point(12, 81)
		Me.Option7.Name = "Option7"
		Me.Option7.Size = New System.Drawing.Size(150, 20)
		Me.Option7.TabIndex = 8
		Me.Option7.Text = "EN 1995-1-1 (F)"
		Me.Option7.UseVisualStyleBackColor = True
		'
		'Frame3
		'
		Me.Frame3.Controls.Add(Me.Option8)
		Me.Frame3.Controls.Add(Me.Option9)
		Me.Frame3.Controls.Add(Me.Option10)
		Me.Frame3.Location = New System.Drawing.Point(12, 124)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Size = New System.Drawing.Size(240, 104)
		Me.Frame3.TabIndex = 9
		Me.Frame3.Text = "Bauteil"
		'
		'Option8
		'
		Me.Option8.Location = New System.Drawing.Point(12, 22)
		Me.Option8.Name = "Option8"
		Me.Option8.Size = New System.Drawing.Size(220, 20)
		Me.Option8.TabIndex = 10
		Me.Option8.Text = "Sparrenlage"
		Me.Option8.UseVisualStyleBackColor = True
		Me.Option8.Checked = True
		'
		'Option9
		'
		Me.Option9.Location = New System.Drawing.Point(12, 48)
		Me.Option9.Name = "Option9"
		Me.Option9.Size = New System.Drawing.Size(220, 20)
		Me.Option9.TabIndex = 11
		Me.Option9.Text = "Pfette, Träger"
		Me.Option9.UseVisualStyleBackColor = True
		'
		'Option10
		'
		Me.Option10.Location = New System.Drawing.Point(12, 74)
		Me.Option10.Name = "Option10"
		Me.Option10.Size = New System.Drawing.Size(220, 20)
		Me.Option10.TabIndex = 12
		Me.Option10.Text = "Platte (Dachkonstruktion)"
		Me.Option10.UseVisualStyleBackColor = True
		'
		'Frame4
		'
		Me.Frame4.Controls.Add(Me.Combo1)
		Me.Frame4.Controls.Add(Me.Label1)
		Me.Frame4.Location = New System.Drawing.Point(264, 124)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.Size = New System.Drawing.Size(244, 104)
		Me.Frame4.TabIndex = 13
		Me.Frame4.Text = "Nachweis"
		'
		'Combo1
		'
		Me.Combo1.Location = New System.Drawing.Point(12, 24)
		Me.Combo1.Name = "Combo1"
		Me.Combo1.Size = New System.Drawing.Size(220, 21)
		Me.Combo1.TabIndex = 14
		Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 60)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(220, 20)
		Me.Label1.TabIndex = 15
		Me.Label1.Text = ""
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(12, 240)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(118, 32)
		Me.Command1.TabIndex = 16
		Me.Command1.Text = "Träger"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(138, 240)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(118, 32)
		Me.Command2.TabIndex = 17
		Me.Command2.Text = "Pfosten"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Command3
		'
		Me.Command3.Location = New System.Drawing.Point(264, 240)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(118, 32)
		Me.Command3.TabIndex = 18
		Me.Command3.Text = "Wand M+N"
		Me.Command3.UseVisualStyleBackColor = True
		'
		'Command4
		'
		Me.Command4.Location = New System.Drawing.Point(390, 240)
		Me.Command4.Name = "Command4"
		Me.Command4.Size = New System.Drawing.Size(118, 32)
		Me.Command4.TabIndex = 19
		Me.Command4.Text = "Element V+N"
		Me.Command4.UseVisualStyleBackColor = True
		'
		'Command5
		'
		Me.Command5.Location = New System.Drawing.Point(12, 282)
		Me.Command5.Name = "Command5"
		Me.Command5.Size = New System.Drawing.Size(118, 32)
		Me.Command5.TabIndex = 20
		Me.Command5.Text = "Materialwerte"
		Me.Command5.UseVisualStyleBackColor = True
		'
		'Command6
		'
		Me.Command6.Location = New System.Drawing.Point(390, 282)
		Me.Command6.Name = "Command6"
		Me.Command6.Size = New System.Drawing.Size(118, 32)
		Me.Command6.TabIndex = 21
		Me.Command6.Text = "Beenden"
		Me.Command6.UseVisualStyleBackColor = True
		'
		'Form1
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(520, 326)
		Me.Controls.Add(Me.Command6)
		Me.Controls.Add(Me.Command5)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Bemessen"
		Me.Frame1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
