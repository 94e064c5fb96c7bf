<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Text4 As Bemessen.TextBoxNumeric
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Text3 As Bemessen.TextBoxNumeric
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Text2 As Bemessen.TextBoxNumeric
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Text1 As Bemessen.TextBoxNumeric
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Text7 As Bemessen.TextBoxNumeric
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Combo3 As System.Windows.Forms.ComboBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Combo2 As System.Windows.Forms.ComboBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Label10 As System.Windows.Forms.Label
	'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Label10 = New System.Windows.Forms.Label()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Combo1 = New System.Windows.Forms.ComboBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Combo2 = New System.Windows.Forms.ComboBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Combo3 = New System.Windows.Forms.ComboBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Text7 = New Bemessen.TextBoxNumeric()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Text1 = New Bemessen.TextBoxNumeric()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Text2 = New Bemessen.TextBoxNumeric()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Text3 = New Bemessen.TextBoxNumeric()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Text4 = New Bemessen.TextBoxNumeric()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.Command4 = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(12, 10)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(616, 16)
		Me.Label10.TabIndex = 0
		Me.Label10.Text = "Feld           Lasttyp            Lastart      Wert 1  Wert 2    Lage  Breite"
		Me.Label10.Font = New System.Drawing.Font("Courier New", 8.25!)
		'
		'List1
		'
		Me.List1.Location = New System.Drawing.Point(12, 28)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(616, 160)
		Me.List1.TabIndex = 1
		Me.List1.Font = New System.Drawing.Font("Courier New", 8.25!)
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 200)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(140, 16)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "Feld"
		'
		'Combo1
		'
		Me.Combo1.Location = New System.Drawing.Point(12, 218)
		Me.Combo1.Name = "Combo1"
		Me.Combo1.Size = New System.Drawing.Size(140, 21)
		Me.Combo1.TabIndex = 3
		Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(160, 200)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(150, 16)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "Lasttyp"
		'
		'Combo2
		'
		Me.Combo2.Location = New System.Drawing.Point(160, 218)
		Me.Combo2.Name = "Combo2"
		Me.Combo2.Size = New System.Drawing.Size(150, 21)
		Me.Combo2.TabIndex = 5
		Me.Combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Combo2.Items.AddRange(New Object() {"Einzellast", "Gleichlast im Feld", "Teilstreckenlast", "Trapezlast"})
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(318, 200)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(110, 16)
		Me.Label3.TabIndex = 6
		Me.Label3.Text = "Lastart"
		'
		'Combo3
		'
		Me.Combo3.Location = New System.Drawing.Point(318, 218)
		Me.Combo3.Name = "Combo3"
		Me.Combo3.Size = New System.Drawing.Size(110, 21)
		Me.Combo3.TabIndex = 7
		Me.Combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Combo3.Items.AddRange(New Object() {"Eigenlast", "Auflast", "Nutzlast", "Schneelast", "Andere"})
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(470, 200)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(120, 16)
		Me.Label9.TabIndex = 8
		Me.Label9.Text = "Höhe ü. M. [m]"
		'
		'Text7
		'
		Me.Text7.Location = New System.Drawing.Point(470, 218)
		Me.Text7.Name = "Text7"
		Me.Text7.Size = New System.Drawing.Size(70, 20)
		Me.Text7.TabIndex = 9
		Me.Text7.ReadOnly = True
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(12, 252)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(120, 16)
		Me.Label4.TabIndex = 10
		Me.Label4.Text = "Wert 1 (links)"
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(12, 270)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(70, 20)
		Me.Text1.TabIndex = 11
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(86, 272)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(44, 20)
		Me.Label5.TabIndex = 12
		Me.Label5.Text = "kN"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(140, 252)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(100, 16)
		Me.Label6.TabIndex = 13
		Me.Label6.Text = "Wert 2 (rechts)"
		'
		'Text2
		'
		Me.Text2.Location = New System.Drawing.Point(140, 270)
		Me.Text2.Name = "Text2"
		Me.Text2.Size = New System.Drawing.Size(70, 20)
		Me.Text2.TabIndex = 14
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(250, 252)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(120, 16)
		Me.Label7.TabIndex = 15
		Me.Label7.Text = "Lage von links [m]"
		'
		'Text3
		'
		Me.Text3.Location = New System.Drawing.Point(250, 270)
		Me.Text3.Name = "Text3"
		Me.Text3.Size = New System.Drawing.Size(70, 20)
		Me.Text3.TabIndex = 16
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(380, 252)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(90, 16)
		Me.Label8.TabIndex = 17
		Me.Label8.Text = "Breite [m]"
		'
		'Text4
		'
		Me.Text4.Location = New System.Drawing.Point(380, 270)
		Me.Text4.Name = "Text4"
		Me.Text4.Size = New System.Drawing.Size(70, 20)
		Me.Text4.TabIndex = 18
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(12, 312)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(118, 32)
		Me.Command1.TabIndex = 19
		Me.Command1.Text = "Hinzufügen"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(138, 312)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(118, 32)
		Me.Command2.TabIndex = 20
		Me.Command2.Text = "Ändern"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Command3
		'
		Me.Command3.Location = New System.Drawing.Point(264, 312)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(118, 32)
		Me.Command3.TabIndex = 21
		Me.Command3.Text = "Löschen"
		Me.Command3.UseVisualStyleBackColor = True
		'
		'Command4
		'
		Me.Command4.Location = New System.Drawing.Point(510, 312)
		Me.Command4.Name = "Command4"
		Me.Command4.Size = New System.Drawing.Size(118, 32)
		Me.Command4.TabIndex = 22
		Me.Command4.Text = "Zurück"
		Me.Command4.UseVisualStyleBackColor = True
		'
		'Form3
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(640, 356)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Combo3)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Combo2)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Combo1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Label10)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form3"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Lasten in einzelnen Feldern"
		Me.ControlBox = False
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
