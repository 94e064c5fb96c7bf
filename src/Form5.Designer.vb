Partial Class Form5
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
	'Hinweis: Die folgende Prozedur wird vom Windows Form-Designer benötigt.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label53 = New System.Windows.Forms.Label()
		Me.Label54 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Check4 = New System.Windows.Forms.CheckBox()
		Me.Text1 = New Bemessen.TextBoxNumeric()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.Option4 = New System.Windows.Forms.RadioButton()
		Me.Option5 = New System.Windows.Forms.RadioButton()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Text11 = New Bemessen.TextBoxNumeric()
		Me.Label34 = New System.Windows.Forms.Label()
		Me.Check5 = New System.Windows.Forms.CheckBox()
		Me.Text3 = New Bemessen.TextBoxNumeric()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me.Option6 = New System.Windows.Forms.RadioButton()
		Me.Option7 = New System.Windows.Forms.RadioButton()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Text12 = New Bemessen.TextBoxNumeric()
		Me.Label35 = New System.Windows.Forms.Label()
		Me.Check6 = New System.Windows.Forms.CheckBox()
		Me.Combo1 = New System.Windows.Forms.ComboBox()
		Me.Text5 = New Bemessen.TextBoxNumeric()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.Frame4 = New System.Windows.Forms.GroupBox()
		Me.Option8 = New System.Windows.Forms.RadioButton()
		Me.Option9 = New System.Windows.Forms.RadioButton()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Text14 = New Bemessen.TextBoxNumeric()
		Me.Label36 = New System.Windows.Forms.Label()
		Me.Option1 = New System.Windows.Forms.RadioButton()
		Me.Check1 = New System.Windows.Forms.CheckBox()
		Me.Check7 = New System.Windows.Forms.CheckBox()
		Me.Label26 = New System.Windows.Forms.Label()
		Me.Text23 = New Bemessen.TextBoxNumeric()
		Me.Label47 = New System.Windows.Forms.Label()
		Me.Combo2 = New System.Windows.Forms.ComboBox()
		Me.Label27 = New System.Windows.Forms.Label()
		Me.Text13 = New Bemessen.TextBoxNumeric()
		Me.Text7 = New Bemessen.TextBoxNumeric()
		Me.Label25 = New System.Windows.Forms.Label()
		Me.Frame5 = New System.Windows.Forms.GroupBox()
		Me.Option10 = New System.Windows.Forms.RadioButton()
		Me.Option11 = New System.Windows.Forms.RadioButton()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.Text15 = New Bemessen.TextBoxNumeric()
		Me.Label37 = New System.Windows.Forms.Label()
		Me.Option2 = New System.Windows.Forms.RadioButton()
		Me.Check2 = New System.Windows.Forms.CheckBox()
		Me.Check8 = New System.Windows.Forms.CheckBox()
		Me.Text9 = New Bemessen.TextBoxNumeric()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Frame6 = New System.Windows.Forms.GroupBox()
		Me.Option12 = New System.Windows.Forms.RadioButton()
		Me.Option13 = New System.Windows.Forms.RadioButton()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.Text16 = New Bemessen.TextBoxNumeric()
		Me.Label38 = New System.Windows.Forms.Label()
		Me.Option3 = New System.Windows.Forms.RadioButton()
		Me.Check3 = New System.Windows.Forms.CheckBox()
		Me.Label40 = New System.Windows.Forms.Label()
		Me.Label39 = New System.Windows.Forms.Label()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command4 = New System.Windows.Forms.Button()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(12, 12)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(110, 20)
		Me.Label13.TabIndex = 0
		Me.Label13.Text = "Bauteil:"
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(126, 12)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(240, 20)
		Me.Label18.TabIndex = 1
		Me.Label18.Text = ""
		'
		'Label15
		'
		Me.Label15.Location = New System.Drawing.Point(12, 34)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(110, 20)
		Me.Label15.TabIndex = 2
		Me.Label15.Text = "Sprungmass [m]:"
		'
		'Label19
		'
		Me.Label19.Location = New System.Drawing.Point(126, 34)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(80, 20)
		Me.Label19.TabIndex = 3
		Me.Label19.Text = ""
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(12, 56)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(110, 20)
		Me.Label17.TabIndex = 4
		Me.Label17.Text = "Dachneigung [°]:"
		'
		'Label20
		'
		Me.Label20.Location = New System.Drawing.Point(126, 56)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(80, 20)
		Me.Label20.TabIndex = 5
		Me.Label20.Text = ""
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(380, 12)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(80, 20)
		Me.Label16.TabIndex = 6
		Me.Label16.Text = "Nachweis:"
		'
		'Label14
		'
		Me.Label14.Location = New System.Drawing.Point(464, 12)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(300, 20)
		Me.Label14.TabIndex = 7
		Me.Label14.Text = ""
		'
		'Label53
		'
		Me.Label53.Location = New System.Drawing.Point(380, 34)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(80, 20)
		Me.Label53.TabIndex = 8
		Me.Label53.Text = "Lastfall:"
		'
		'Label54
		'
		Me.Label54.Location = New System.Drawing.Point(464, 34)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(300, 20)
		Me.Label54.TabIndex = 9
		Me.Label54.Text = ""
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(12, 84)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(110, 30)
		Me.Label1.TabIndex = 10
		Me.Label1.Text = "Lastart"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(380, 84)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(120, 30)
		Me.Label3.TabIndex = 11
		Me.Label3.Text = "Eingabe"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(652, 84)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(66, 30)
		Me.Label6.TabIndex = 12
		Me.Label6.Text = "im Grund [kN/m]"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(724, 84)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(54, 30)
		Me.Label10.TabIndex = 13
		Me.Label10.Text = "Last-faktor"
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(770, 84)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(80, 30)
		Me.Label11.TabIndex = 14
		Me.Label11.Text = "Bemessungswert [kN/m]"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(862, 84)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(160, 30)
		Me.Label12.TabIndex = 15
		Me.Label12.Text = "Einwirkung"
		'
		'Check4
		'
		Me.Check4.Location = New System.Drawing.Point(12, 122)
		Me.Check4.Name = "Check4"
		Me.Check4.Size = New System.Drawing.Size(110, 20)
		Me.Check4.TabIndex = 16
		Me.Check4.Text = "Eigenlast"
		Me.Check4.UseVisualStyleBackColor = True
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(380, 122)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(60, 20)
		Me.Text1.TabIndex = 17
		Me.Text1.Enabled = False
		'
		'Label22
		'
		Me.Label22.Location = New System.Drawing.Point(444, 124)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(60, 20)
		Me.Label22.TabIndex = 18
		Me.Label22.Text = "kN/m2 D"
		'
		'Frame2
		'
		Me.Frame2.Controls.Add(Me.Option4)
		Me.Frame2.Controls.Add(Me.Option5)
		Me.Frame2.Location = New System.Drawing.Point(506, 110)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(140, 38)
		Me.Frame2.TabIndex = 19
		Me.Frame2.Enabled = False
		'
		'Option4
		'
		Me.Option4.Location = New System.Drawing.Point(6, 14)
		Me.Option4.Name = "Option4"
		Me.Option4.Size = New System.Drawing.Size(66, 20)
		Me.Option4.TabIndex = 20
		Me.Option4.Text = "kN/m2"
		Me.Option4.UseVisualStyleBackColor = True
		Me.Option4.Checked = True
		'
		'Option5
		'
		Me.Option5.Location = New System.Drawing.Point(72, 14)
		Me.Option5.Name = "Option5"
		Me.Option5.Size = New System.Drawing.Size(62, 20)
		Me.Option5.TabIndex = 21
		Me.Option5.Text = "kN/m"
		Me.Option5.UseVisualStyleBackColor = True
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(652, 124)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(66, 20)
		Me.Label5.TabIndex = 22
		Me.Label5.Text = "0.00"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Text11
		'
		Me.Text11.Location = New System.Drawing.Point(724, 122)
		Me.Text11.Name = "Text11"
		Me.Text11.Size = New System.Drawing.Size(50, 20)
		Me.Text11.TabIndex = 23
		Me.Text11.Enabled = False
		'
		'Label34
		'
		Me.Label34.Location = New System.Drawing.Point(780, 124)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(70, 20)
		Me.Label34.TabIndex = 24
		Me.Label34.Text = "0.00"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Check5
		'
		Me.Check5.Location = New System.Drawing.Point(12, 168)
		Me.Check5.Name = "Check5"
		Me.Check5.Size = New System.Drawing.Size(110, 20)
		Me.Check5.TabIndex = 25
		Me.Check5.Text = "Auflast"
		Me.Check5.UseVisualStyleBackColor = True
		'
		'Text3
		'
		Me.Text3.Location = New System.Drawing.Point(380, 168)
		Me.Text3.Name = "Text3"
		Me.Text3.Size = New System.Drawing.Size(60, 20)
		Me.Text3.TabIndex = 26
		Me.Text3.Enabled = False
		'
		'Label23
		'
		Me.Label23.Location = New System.Drawing.Point(444, 170)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(60, 20)
		Me.Label23.TabIndex = 27
		Me.Label23.Text = "kN/m2 D"
		'
		'Frame3
		'
		Me.Frame3.Controls.Add(Me.Option6)
		Me.Frame3.Controls.Add(Me.Option7)
		Me.Frame3.Location = New System.Drawing.Point(506, 156)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Size = New System.Drawing.Size(140, 38)
		Me.Frame3.TabIndex = 28
		Me.Frame3.Enabled = False
		'
		'Option6
		'
		Me.Option6.Location = New System.Drawing.Point(6, 14)
		Me.Option6.Name = "Option6"
		Me.Option6.Size = New System.Drawing.Size(66, 20)
		Me.Option6.TabIndex = 29
		Me.Option6.Text = "kN/m2"
		Me.Option6.UseVisualStyleBackColor = True
		Me.Option6.Checked = True
		'
		'Option7
		'
		Me.Option7.Location = New System.Drawing.Point(72, 14)
		Me.Option7.Name = "Option7"
		Me.Option7.Size = New System.Drawing.Size(62, 20)
		Me.Option7.TabIndex = 30
		Me.Option7.Text = "kN/m"
		Me.Option7.UseVisualStyleBackColor = True
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(652, 170)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(66, 20)
		Me.Label7.TabIndex = 31
		Me.Label7.Text = "0.00"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Text12
		'
		Me.Text12.Location = New System.Drawing.Point(724, 168)
		Me.Text12.Name = "Text12"
		Me.Text12.Size = New System.Drawing.Size(50, 20)
		Me.Text12.TabIndex = 32
		Me.Text12.Enabled = False
		'
		'Label35
		'
		Me.Label35.Location = New System.Drawing.Point(780, 170)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(70, 20)
		Me.Label35.TabIndex = 33
		Me.Label35.Text = "0.00"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Check6
		'
		Me.Check6.Location = New System.Drawing.Point(12, 214)
		Me.Check6.Name = "Check6"
		Me.Check6.Size = New System.Drawing.Size(110, 20)
		Me.Check6.TabIndex = 34
		Me.Check6.Text = "Nutzlast"
		Me.Check6.UseVisualStyleBackColor = True
		'
		'Combo1
		'
		Me.Combo1.Location = New System.Drawing.Point(126, 214)
		Me.Combo1.Name = "Combo1"
		Me.Combo1.Size = New System.Drawing.Size(245, 21)
		Me.Combo1.TabIndex = 35
		Me.Combo1.Enabled = False
		'
		'Text5
		'
		Me.Text5.Location = New System.Drawing.Point(380, 214)
		Me.Text5.Name = "Text5"
		Me.Text5.Size = New System.Drawing.Size(60, 20)
		Me.Text5.TabIndex = 36
		Me.Text5.Enabled = False
		'
		'Label24
		'
		Me.Label24.Location = New System.Drawing.Point(444, 216)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(60, 20)
		Me.Label24.TabIndex = 37
		Me.Label24.Text = "kN/m2 D"
		'
		'Frame4
		'
		Me.Frame4.Controls.Add(Me.Option8)
		Me.Frame4.Controls.Add(Me.Option9)
		Me.Frame4.Location = New System.Drawing.Point(506, 202)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.Size = New System.Drawing.Size(140, 38)
		Me.Frame4.TabIndex = 38
		Me.Frame4.Enabled = False
		'
		'Option8
		'
		Me.Option8.Location = New System.Drawing.Point(6, 14)
		Me.Option8.Name = "Option8"
		Me.Option8.Size = New System.Drawing.Size(66, 20)
		Me.Option8.TabIndex = 39
		Me.Option8.Text = "kN/m2"
		Me.Option8.UseVisualStyleBackColor = True
		Me.Option8.Checked = True
		'
		'Option9
		'
		Me.Option9.Location = New System.Drawing.Point(72, 14)
		Me.Option9.Name = "Option9"
		Me.Option9.Size = New System.Drawing.Size(62, 20)
		Me.Option9.TabIndex = 40
		Me.Option9.Text = "kN/m"
		Me.Option9.UseVisualStyleBackColor = True
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(652, 216)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(66, 20)
		Me.Label9.TabIndex = 41
		Me.Label9.Text = "0.00"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Text14
		'
		Me.Text14.Location = New System.Drawing.Point(724, 214)
		Me.Text14.Name = "Text14"
		Me.Text14.Size = New System.Drawing.Size(50, 20)
		Me.Text14.TabIndex = 42
		Me.Text14.Enabled = False
		'
		'Label36
		'
		Me.Label36.Location = New System.Drawing.Point(780, 216)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(70, 20)
		Me.Label36.TabIndex = 43
		Me.Label36.Text = "0.00"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Option1
		'
		Me.Option1.Location = New System.Drawing.Point(862, 214)
		Me.Option1.Name = "Option1"
		Me.Option1.Size = New System.Drawing.Size(74, 20)
		Me.Option1.TabIndex = 44
		Me.Option1.Text = "leitend"
		Me.Option1.UseVisualStyleBackColor = True
		Me.Option1.Visible = False
		'
		'Check1
		'
		Me.Check1.Location = New System.Drawing.Point(938, 214)
		Me.Check1.Name = "Check1"
		Me.Check1.Size = New System.Drawing.Size(90, 20)
		Me.Check1.TabIndex = 45
		Me.Check1.Text = "begleitend"
		Me.Check1.UseVisualStyleBackColor = True
		Me.Check1.Visible = False
		'
		'Check7
		'
		Me.Check7.Location = New System.Drawing.Point(12, 260)
		Me.Check7.Name = "Check7"
		Me.Check7.Size = New System.Drawing.Size(110, 20)
		Me.Check7.TabIndex = 46
		Me.Check7.Text = "Schneelast"
		Me.Check7.UseVisualStyleBackColor = True
		'
		'Label26
		'
		Me.Label26.Location = New System.Drawing.Point(126, 243)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(60, 16)
		Me.Label26.TabIndex = 47
		Me.Label26.Text = "Höhe ü. M."
		'
		'Text23
		'
		Me.Text23.Location = New System.Drawing.Point(126, 260)
		Me.Text23.Name = "Text23"
		Me.Text23.Size = New System.Drawing.Size(55, 20)
		Me.Text23.TabIndex = 48
		Me.Text23.Text = "0"
		Me.Text23.Enabled = False
		'
		'Label47
		'
		Me.Label47.Location = New System.Drawing.Point(190, 243)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(60, 16)
		Me.Label47.TabIndex = 49
		Me.Label47.Text = "Zone"
		'
		'Combo2
		'
		Me.Combo2.Location = New System.Drawing.Point(190, 260)
		Me.Combo2.Name = "Combo2"
		Me.Combo2.Size = New System.Drawing.Size(60, 21)
		Me.Combo2.TabIndex = 50
		Me.Combo2.Enabled = False
		'
		'Label27
		'
		Me.Label27.Location = New System.Drawing.Point(258, 243)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(80, 16)
		Me.Label27.TabIndex = 51
		Me.Label27.Text = "Formbeiwert"
		'
		'Text13
		'
		Me.Text13.Location = New System.Drawing.Point(258, 260)
		Me.Text13.Name = "Text13"
		Me.Text13.Size = New System.Drawing.Size(50, 20)
		Me.Text13.TabIndex = 52
		Me.Text13.Enabled = False
		'
		'Text7
		'
		Me.Text7.Location = New System.Drawing.Point(380, 260)
		Me.Text7.Name = "Text7"
		Me.Text7.Size = New System.Drawing.Size(60, 20)
		Me.Text7.TabIndex = 53
		Me.Text7.Enabled = False
		'
		'Label25
		'
		Me.Label25.Location = New System.Drawing.Point(444, 262)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(60, 20)
		Me.Label25.TabIndex = 54
		Me.Label25.Text = "kN/m2 D"
		'
		'Frame5
		'
		Me.Frame5.Controls.Add(Me.Option10)
		Me.Frame5.Controls.Add(Me.Option11)
		Me.Frame5.Location = New System.Drawing.Point(506, 248)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.Size = New System.Drawing.Size(140, 38)
		Me.Frame5.TabIndex = 55
		Me.Frame5.Enabled = False
		'
		'Option10
		'
		Me.Option10.Location = New System.Drawing.Point(6, 14)
		Me.Option10.Name = "Option10"
		Me.Option10.Size = New System.Drawing.Size(66, 20)
		Me.Option10.TabIndex = 56
		Me.Option10.Text = "kN/m2"
		Me.Option10.UseVisualStyleBackColor = True
		Me.Option10.Checked = True
		'
		'Option11
		'
		Me.Option11.Location = New System.Drawing.Point(72, 14)
		Me.Option11.Name = "Option11"
		Me.Option11.Size = New System.Drawing.Size(62, 20)
		Me.Option11.TabIndex = 57
		Me.Option11.Text = "kN/m"
		Me.Option11.UseVisualStyleBackColor = True
		'
		'Label32
		'
		Me.Label32.Location = New System.Drawing.Point(652, 262)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(66, 20)
		Me.Label32.TabIndex = 58
		Me.Label32.Text = "0.00"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Text15
		'
		Me.Text15.Location = New System.Drawing.Point(724, 260)
		Me.Text15.Name = "Text15"
		Me.Text15.Size = New System.Drawing.Size(50, 20)
		Me.Text15.TabIndex = 59
		Me.Text15.Enabled = False
		'
		'Label37
		'
		Me.Label37.Location = New System.Drawing.Point(780, 262)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(70, 20)
		Me.Label37.TabIndex = 60
		Me.Label37.Text = "0.00"
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Option2
		'
		Me.Option2.Location = New System.Drawing.Point(862, 260)
		Me.Option2.Name = "Option2"
		Me.Option2.Size = New System.Drawing.Size(74, 20)
		Me.Option2.TabIndex = 61
		Me.Option2.Text = "leitend"
		Me.Option2.UseVisualStyleBackColor = True
		Me.Option2.Visible = False
		'
		'Check2
		'
		Me.Check2.Location = New System.Drawing.Point(938, 260)
		Me.Check2.Name = "Check2"
		Me.Check2.Size = New System.Drawing.Size(90, 20)
		Me.Check2.TabIndex = 62
		Me.Check2.Text = "begleitend"
		Me.Check2.UseVisualStyleBackColor = True
		Me.Check2.Visible = False
		'
		'Check8
		'
		Me.Check8.Location = New System.Drawing.Point(12, 306)
		Me.Check8.Name = "Check8"
		Me.Check8.Size = New System.Drawing.Size(110, 20)
		Me.Check8.TabIndex = 63
		Me.Check8.Text = "Andere"
		Me.Check8.UseVisualStyleBackColor = True
		'
		'Text9
		'
		Me.Text9.Location = New System.Drawing.Point(380, 306)
		Me.Text9.Name = "Text9"
		Me.Text9.Size = New System.Drawing.Size(60, 20)
		Me.Text9.TabIndex = 64
		Me.Text9.Enabled = False
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(444, 308)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(60, 20)
		Me.Label8.TabIndex = 65
		Me.Label8.Text = "kN/m2 D"
		'
		'Frame6
		'
		Me.Frame6.Controls.Add(Me.Option12)
		Me.Frame6.Controls.Add(Me.Option13)
		Me.Frame6.Location = New System.Drawing.Point(506, 294)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.Size = New System.Drawing.Size(140, 38)
		Me.Frame6.TabIndex = 66
		Me.Frame6.Enabled = False
		'
		'Option12
		'
		Me.Option12.Location = New System.Drawing.Point(6, 14)
		Me.Option12.Name = "Option12"
		Me.Option12.Size = New System.Drawing.Size(66, 20)
		Me.Option12.TabIndex = 67
		Me.Option12.Text = "kN/m2"
		Me.Option12.UseVisualStyleBackColor = True
		Me.Option12.Checked = True
		'
		'Option13
		'
		Me.Option13.Location = New System.Drawing.Point(72, 14)
		Me.Option13.Name = "Option13"
		Me.Option13.Size = New System.Drawing.Size(62, 20)
		Me.Option13.TabIndex = 68
		Me.Option13.Text = "kN/m"
		Me.Option13.UseVisualStyleBackColor = True
		'
		'Label33
		'
		Me.Label33.Location = New System.Drawing.Point(652, 308)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(66, 20)
		Me.Label33.TabIndex = 69
		Me.Label33.Text = "0.00"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Text16
		'
		Me.Text16.Location = New System.Drawing.Point(724, 306)
		Me.Text16.Name = "Text16"
		Me.Text16.Size = New System.Drawing.Size(50, 20)
		Me.Text16.TabIndex = 70
		Me.Text16.Enabled = False
		'
		'Label38
		'
		Me.Label38.Location = New System.Drawing.Point(780, 308)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(70, 20)
		Me.Label38.TabIndex = 71
		Me.Label38.Text = "0.00"
		Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Option3
		'
		Me.Option3.Location = New System.Drawing.Point(862, 306)
		Me.Option3.Name = "Option3"
		Me.Option3.Size = New System.Drawing.Size(74, 20)
		Me.Option3.TabIndex = 72
		Me.Option3.Text = "leitend"
		Me.Option3.UseVisualStyleBackColor = True
		Me.Option3.Visible = False
		'
		'Check3
		'
		Me.Check3.Location = New System.Drawing.Point(938, 306)
		Me.Check3.Name = "Check3"
		Me.Check3.Size = New System.Drawing.Size(90, 20)
		Me.Check3.TabIndex = 73
		Me.Check3.Text = "begleitend"
		Me.Check3.UseVisualStyleBackColor = True
		Me.Check3.Visible = False
		'
		'Label40
		'
		Me.Label40.Location = New System.Drawing.Point(700, 354)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(72, 20)
		Me.Label40.TabIndex = 74
		Me.Label40.Text = "Summe"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label39
		'
		Me.Label39.Location = New System.Drawing.Point(780, 354)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(70, 20)
		Me.Label39.TabIndex = 75
		Me.Label39.Text = "0.00"
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(12, 392)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(118, 32)
		Me.Command2.TabIndex = 76
		Me.Command2.Text = "Zurück"
		Me.Command2.UseVisualStyleBackColor = True
		'
		'Command4
		'
		Me.Command4.Location = New System.Drawing.Point(420, 392)
		Me.Command4.Name = "Command4"
		Me.Command4.Size = New System.Drawing.Size(200, 32)
		Me.Command4.TabIndex = 77
		Me.Command4.Text = "Lasten in einzelnen Feldern"
		Me.Command4.UseVisualStyleBackColor = True
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(910, 392)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(118, 32)
		Me.Command1.TabIndex = 78
		Me.Command1.Text = "Berechnen"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'Form5
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(1040, 436)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Label39)
		Me.Controls.Add(Me.Label40)
		Me.Controls.Add(Me.Check3)
		Me.Controls.Add(Me.Option3)
		Me.Controls.Add(Me.Label38)
		Me.Controls.Add(Me.Text16)
		Me.Controls.Add(Me.Label33)
		Me.Controls.Add(Me.Frame6)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Text9)
		Me.Controls.Add(Me.Check8)
		Me.Controls.Add(Me.Check2)
		Me.Controls.Add(Me.Option2)
		Me.Controls.Add(Me.Label37)
		Me.Controls.Add(Me.Text15)
		Me.Controls.Add(Me.Label32)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.Label25)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me.Text13)
		Me.Controls.Add(Me.Label27)
		Me.Controls.Add(Me.Combo2)
		Me.Controls.Add(Me.Label47)
		Me.Controls.Add(Me.Text23)
		Me.Controls.Add(Me.Label26)
		Me.Controls.Add(Me.Check7)
		Me.Controls.Add(Me.Check1)
		Me.Controls.Add(Me.Option1)
		Me.Controls.Add(Me.Label36)
		Me.Controls.Add(Me.Text14)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Label24)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Combo1)
		Me.Controls.Add(Me.Check6)
		Me.Controls.Add(Me.Label35)
		Me.Controls.Add(Me.Text12)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Label23)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Check5)
		Me.Controls.Add(Me.Label34)
		Me.Controls.Add(Me.Text11)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Check4)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label54)
		Me.Controls.Add(Me.Label53)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label20)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label13)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form5"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Gleichlasten"
		Me.ControlBox = False
		Me.Frame2.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
