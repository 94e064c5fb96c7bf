<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form25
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
	Public WithEvents Text6 As Bemessen.TextBoxNumeric
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Text5 As Bemessen.TextBoxNumeric
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Text4 As Bemessen.TextBoxNumeric
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Option4 As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Text3 As Bemessen.TextBoxNumeric
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents _Text2_8 As Bemessen.TextBoxNumeric
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents _Text2_7 As Bemessen.TextBoxNumeric
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents _Text2_6 As Bemessen.TextBoxNumeric
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents _Text2_5 As Bemessen.TextBoxNumeric
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents _Text2_4 As Bemessen.TextBoxNumeric
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents _Text2_3 As Bemessen.TextBoxNumeric
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents _Text2_2 As Bemessen.TextBoxNumeric
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents _Text2_1 As Bemessen.TextBoxNumeric
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Text1 As Bemessen.TextBoxNumeric
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Text1 = New Bemessen.TextBoxNumeric()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me._Text2_1 = New Bemessen.TextBoxNumeric()
		Me.Label12 = New System.Windows.Forms.Label()
		Me._Text2_2 = New Bemessen.TextBoxNumeric()
		Me.Label13 = New System.Windows.Forms.Label()
		Me._Text2_3 = New Bemessen.TextBoxNumeric()
		Me.Label14 = New System.Windows.Forms.Label()
		Me._Text2_4 = New Bemessen.TextBoxNumeric()
		Me.Label15 = New System.Windows.Forms.Label()
		Me._Text2_5 = New Bemessen.TextBoxNumeric()
		Me.Label16 = New System.Windows.Forms.Label()
		Me._Text2_6 = New Bemessen.TextBoxNumeric()
		Me.Label17 = New System.Windows.Forms.Label()
		Me._Text2_7 = New Bemessen.TextBoxNumeric()
		Me.Label18 = New System.Windows.Forms.Label()
		Me._Text2_8 = New Bemessen.TextBoxNumeric()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Option1 = New System.Windows.Forms.RadioButton()
		Me.Option2 = New System.Windows.Forms.RadioButton()
		Me.Option3 = New System.Windows.Forms.RadioButton()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Text3 = New Bemessen.TextBoxNumeric()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.Option4 = New System.Windows.Forms.RadioButton()
		Me.Option5 = New System.Windows.Forms.RadioButton()
		Me.Option6 = New System.Windows.Forms.RadioButton()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Text4 = New Bemessen.TextBoxNumeric()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Text5 = New Bemessen.TextBoxNumeric()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Text6 = New Bemessen.TextBoxNumeric()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(160, 20)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Anzahl Felder (1 bis 8)"
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(180, 14)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(40, 20)
		Me.Text1.TabIndex = 1
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(12, 46)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(300, 20)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Feldlängen in der Horizontalen [m]"
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(12, 74)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(42, 20)
		Me.Label11.TabIndex = 3
		Me.Label11.Text = "Feld 1"
		'
		'_Text2_1
		'
		Me._Text2_1.Location = New System.Drawing.Point(56, 72)
		Me._Text2_1.Name = "_Text2_1"
		Me._Text2_1.Size = New System.Drawing.Size(55, 20)
		Me._Text2_1.TabIndex = 4
		Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(122, 74)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(42, 20)
		Me.Label12.TabIndex = 5
		Me.Label12.Text = "Feld 2"
		'
		'_Text2_2
		'
		Me._Text2_2.Location = New System.Drawing.Point(166, 72)
		Me._Text2_2.Name = "_Text2_2"
		Me._Text2_2.Size = New System.Drawing.Size(55, 20)
		Me._Text2_2.TabIndex = 6
		Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(232, 74)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(42, 20)
		Me.Label13.TabIndex = 7
		Me.Label13.Text = "Feld 3"
		'
		'_Text2_3
		'
		Me._Text2_3.Location = New System.Drawing.Point(276, 72)
		Me._Text2_3.Name = "_Text2_3"
		Me._Text2_3.Size = New System.Drawing.Size(55, 20)
		Me._Text2_3.TabIndex = 8
		Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
		'
		'Label14
		'
		Me.Label14.Location = New System.Drawing.Point(342, 74)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(42, 20)
		Me.Label14.TabIndex = 9
		Me.Label14.Text = "Feld 4"
		'
		'_Text2_4
		'
		Me._Text2_4.Location = New System.Drawing.Point(386, 72)
		Me._Text2_4.Name = "_Text2_4"
		Me._Text2_4.Size = New System.Drawing.Size(55, 20)
		Me._Text2_4.TabIndex = 10
		Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
		'
		'Label15
		'
		Me.Label15.Location = New System.Drawing.Point(12, 102)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(42, 20)
		Me.Label15.TabIndex = 11
		Me.Label15.Text = "Feld 5"
		'
		'_Text2_5
		'
		Me._Text2_5.Location = New System.Drawing.Point(56, 100)
		Me._Text2_5.Name = "_Text2_5"
		Me._Text2_5.Size = New System.Drawing.Size(55, 20)
		Me._Text2_5.TabIndex = 12
		Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(122, 102)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(42, 20)
		Me.Label16.TabIndex = 13
		Me.Label16.Text = "Feld 6"
		'
		'_Text2_6
		'
		Me._Text2_6.Location = New System.Drawing.Point(166, 100)
		Me._Text2_6.Name = "_Text2_6"
		Me._Text2_6.Size = New System.Drawing.Size(55, 20)
		Me._Text2_6.TabIndex = 14
		Me.Text2.SetIndex(Me._Text2_6, CType(6, Short))
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(232, 102)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(42, 20)
		Me.Label17.TabIndex = 15
		Me.Label17.Text = "Feld 7"
		'
		'_Text2_7
		'
		Me._Text2_7.Location = New System.Drawing.Point(276, 100)
		Me._Text2_7.Name = "_Text2_7"
		Me._Text2_7.Size = New System.Drawing.Size(55, 20)
		Me._Text2_7.TabIndex = 16
		Me.Text2.SetIndex(Me._Text2_7, CType(7, Short))
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(342, 102)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(42, 20)
		Me.Label18.TabIndex = 17
		Me.Label18.Text = "Feld 8"
		'
		'_Text2_8
		'
		Me._Text2_8.Location = New System.Drawing.Point(386, 100)
		Me._Text2_8.Name = "_Text2_8"
		Me._Text2_8.Size = New System.Drawing.Size(55, 20)
		Me._Text2_8.TabIndex = 18
		Me.Text2.SetIndex(Me._Text2_8, CType(8, Short))
		'
		'Frame1
		'
		Me.Frame1.Controls.Add(Me.Option1)
		Me.Frame1.Controls.Add(Me.Option2)
		Me.Frame1.Controls.Add(Me.Option3)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Text3)
		Me.Frame1.Location = New System.Drawing.Point(12, 134)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(210, 130)
		Me.Frame1.TabIndex = 19
		Me.Frame1.Text = "Linker Rand"
		'
		'Option1
		'
		Me.Option1.Location = New System.Drawing.Point(12, 22)
		Me.Option1.Name = "Option1"
		Me.Option1.Size = New System.Drawing.Size(180, 20)
		Me.Option1.TabIndex = 20
		Me.Option1.Text = "gelenkig"
		Me.Option1.UseVisualStyleBackColor = True
		'
		'Option2
		'
		Me.Option2.Location = New System.Drawing.Point(12, 46)
		Me.Option2.Name = "Option2"
		Me.Option2.Size = New System.Drawing.Size(180, 20)
		Me.Option2.TabIndex = 21
		Me.Option2.Text = "eingespannt"
		Me.Option2.UseVisualStyleBackColor = True
		'
		'Option3
		'
		Me.Option3.Location = New System.Drawing.Point(12, 70)
		Me.Option3.Name = "Option3"
		Me.Option3.Size = New System.Drawing.Size(180, 20)
		Me.Option3.TabIndex = 22
		Me.Option3.Text = "Kragarm"
		Me.Option3.UseVisualStyleBackColor = True
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(12, 100)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(100, 20)
		Me.Label3.TabIndex = 23
		Me.Label3.Text = "Kraglänge [m]"
		'
		'Text3
		'
		Me.Text3.Location = New System.Drawing.Point(120, 98)
		Me.Text3.Name = "Text3"
		Me.Text3.Size = New System.Drawing.Size(60, 20)
		Me.Text3.TabIndex = 24
		'
		'Frame2
		'
		Me.Frame2.Controls.Add(Me.Option4)
		Me.Frame2.Controls.Add(Me.Option5)
		Me.Frame2.Controls.Add(Me.Option6)
		Me.Frame2.Controls.Add(Me.Label4)
		Me.Frame2.Controls.Add(Me.Text4)
		Me.Frame2.Location = New System.Drawing.Point(236, 134)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(210, 130)
		Me.Frame2.TabIndex = 25
		Me.Frame2.Text = "Rechter Rand"
		'
		'Option4
		'
		Me.Option4.Location = New System.Drawing.Point(12, 22)
		Me.Option4.Name = "Option4"
		Me.Option4.Size = New System.Drawing.Size(180, 20)
		Me.Option4.TabIndex = 26
		Me.Option4.Text = "gelenkig"
		Me.Option4.UseVisualStyleBackColor = True
		'
		'Option5
		'
		Me.Option5.Location = New System.Drawing.Point(12, 46)
		Me.Option5.Name = "Option5"
		Me.Option5.Size = New System.Drawing.Size(180, 20)
		Me.Option5.TabIndex = 27
		Me.Option5.Text = "eingespannt"
		Me.Option5.UseVisualStyleBackColor = True
		'
		'Option6
		'
		Me.Option6.Location = New System.Drawing.Point(12, 70)
		Me.Option6.Name = "Option6"
		Me.Option6.Size = New System.Drawing.Size(180, 20)
		Me.Option6.TabIndex = 28
		Me.Option6.Text = "Kragarm"
		Me.Option6.UseVisualStyleBackColor = True
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(12, 100)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(100, 20)
		Me.Label4.TabIndex = 29
		Me.Label4.Text = "Kraglänge [m]"
		'
		'Text4
		'
		Me.Text4.Location = New System.Drawing.Point(120, 98)
		Me.Text4.Name = "Text4"
		Me.Text4.Size = New System.Drawing.Size(60, 20)
		Me.Text4.TabIndex = 30
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(12, 278)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(120, 20)
		Me.Label5.TabIndex = 31
		Me.Label5.Text = "Sprungmass [m]"
		'
		'Text5
		'
		Me.Text5.Location = New System.Drawing.Point(140, 276)
		Me.Text5.Name = "Text5"
		Me.Text5.Size = New System.Drawing.Size(60, 20)
		Me.Text5.TabIndex = 32
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(236, 278)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(120, 20)
		Me.Label6.TabIndex = 33
		Me.Label6.Text = "Dachneigung [°]"
		'
		'Text6
		'
		Me.Text6.Location = New System.Drawing.Point(364, 276)
		Me.Text6.Name = "Text6"
		Me.Text6.Size = New System.Drawing.Size(60, 20)
		Me.Text6.TabIndex = 34
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(12, 312)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(118, 32)
		Me.Command2.TabIndex = 35
		Me.Command2.Text = "Zurück"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(328, 312)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(118, 32)
		Me.Command1.TabIndex = 36
		Me.Command1.Text = "Weiter"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Form25
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(460, 356)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Text6)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me._Text2_8)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me._Text2_7)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me._Text2_6)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me._Text2_5)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me._Text2_4)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me._Text2_3)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me._Text2_2)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me._Text2_1)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form25"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Statisches System"
		Me.ControlBox = False
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
