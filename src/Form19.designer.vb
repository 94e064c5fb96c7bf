Partial Class Form19
    Inherits System.Windows.Forms.Form
#Region "Vom Windows Form-Designer generierter Code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form19))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command_12 = New System.Windows.Forms.Button
        Me.Command_51 = New System.Windows.Forms.Button
        Me.Command_32 = New System.Windows.Forms.Button
        Me.Command_11 = New System.Windows.Forms.Button
        Me.Command_21 = New System.Windows.Forms.Button
        Me.Command_41 = New System.Windows.Forms.Button
        Me.Command_31 = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Line16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Text2 = New Bemessen.TextBoxNumeric
        Me.Command7 = New System.Windows.Forms.Button
        Me.Text9 = New Bemessen.TextBoxNumeric
        Me.Text8 = New Bemessen.TextBoxNumeric
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text6 = New Bemessen.TextBoxNumeric
        Me.Command6 = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Option9 = New System.Windows.Forms.RadioButton
        Me.Option8 = New System.Windows.Forms.RadioButton
        Me.Option7 = New System.Windows.Forms.RadioButton
        Me.Option6 = New System.Windows.Forms.RadioButton
        Me.Option5 = New System.Windows.Forms.RadioButton
        Me.Option4 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Text5 = New Bemessen.TextBoxNumeric
        Me.Text4 = New Bemessen.TextBoxNumeric
        Me.Text3 = New Bemessen.TextBoxNumeric
        Me.Text1 = New Bemessen.TextBoxNumeric
        Me.Command1 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me._Label24_2 = New System.Windows.Forms.Label
        Me._Label23_4 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me._Label16_6 = New System.Windows.Forms.Label
        Me._Label16_5 = New System.Windows.Forms.Label
        Me._Label16_4 = New System.Windows.Forms.Label
        Me._Label16_3 = New System.Windows.Forms.Label
        Me._Label16_2 = New System.Windows.Forms.Label
        Me._Label16_1 = New System.Windows.Forms.Label
        Me._Label16_0 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me._Label23_3 = New System.Windows.Forms.Label
        Me._Label23_2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me._Label24_1 = New System.Windows.Forms.Label
        Me._Label23_1 = New System.Windows.Forms.Label
        Me._Label24_0 = New System.Windows.Forms.Label
        Me._Label23_0 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me._Label18_6 = New System.Windows.Forms.Label
        Me._Label18_5 = New System.Windows.Forms.Label
        Me._Label18_4 = New System.Windows.Forms.Label
        Me._Label18_3 = New System.Windows.Forms.Label
        Me._Label18_2 = New System.Windows.Forms.Label
        Me._Label18_1 = New System.Windows.Forms.Label
        Me._Label18_0 = New System.Windows.Forms.Label
        Me._Label15_6 = New System.Windows.Forms.Label
        Me._Label15_5 = New System.Windows.Forms.Label
        Me._Label15_4 = New System.Windows.Forms.Label
        Me._Label15_3 = New System.Windows.Forms.Label
        Me._Label15_2 = New System.Windows.Forms.Label
        Me._Label15_1 = New System.Windows.Forms.Label
        Me._Label15_0 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me._Label13_7 = New System.Windows.Forms.Label
        Me._Label13_6 = New System.Windows.Forms.Label
        Me._Label13_5 = New System.Windows.Forms.Label
        Me._Label13_4 = New System.Windows.Forms.Label
        Me._Label13_3 = New System.Windows.Forms.Label
        Me._Label13_2 = New System.Windows.Forms.Label
        Me._Label13_1 = New System.Windows.Forms.Label
        Me._Label13_0 = New System.Windows.Forms.Label
        Me._Label12_6 = New System.Windows.Forms.Label
        Me._Label12_5 = New System.Windows.Forms.Label
        Me._Label12_4 = New System.Windows.Forms.Label
        Me._Label12_3 = New System.Windows.Forms.Label
        Me._Label12_2 = New System.Windows.Forms.Label
        Me._Label12_1 = New System.Windows.Forms.Label
        Me._Label12_0 = New System.Windows.Forms.Label
        Me._Label9_6 = New System.Windows.Forms.Label
        Me._Label9_5 = New System.Windows.Forms.Label
        Me._Label9_4 = New System.Windows.Forms.Label
        Me._Label9_3 = New System.Windows.Forms.Label
        Me._Label9_2 = New System.Windows.Forms.Label
        Me._Label9_1 = New System.Windows.Forms.Label
        Me._Label9_0 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me._Label6_6 = New System.Windows.Forms.Label
        Me._Label6_5 = New System.Windows.Forms.Label
        Me._Label6_4 = New System.Windows.Forms.Label
        Me._Label6_3 = New System.Windows.Forms.Label
        Me._Label6_2 = New System.Windows.Forms.Label
        Me._Label6_1 = New System.Windows.Forms.Label
        Me._Label6_0 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.Licht_12 = New System.Windows.Forms.PictureBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Licht_51 = New System.Windows.Forms.PictureBox
        Me.Licht_32 = New System.Windows.Forms.PictureBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Licht_11 = New System.Windows.Forms.PictureBox
        Me.Licht_21 = New System.Windows.Forms.PictureBox
        Me.Licht_41 = New System.Windows.Forms.PictureBox
        Me.Licht_31 = New System.Windows.Forms.PictureBox
        Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label23 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label24 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.Frame6.SuspendLayout()
        CType(Me.Licht_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Licht_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Licht_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Licht_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Licht_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Licht_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Licht_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Command_12
        '
        Me.Command_12.BackColor = System.Drawing.SystemColors.Control
        Me.Command_12.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command_12, "Command_12")
        Me.Command_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command_12.Name = "Command_12"
        Me.ToolTip1.SetToolTip(Me.Command_12, resources.GetString("Command_12.ToolTip"))
        Me.Command_12.UseVisualStyleBackColor = False
        '
        'Command_51
        '
        Me.Command_51.BackColor = System.Drawing.SystemColors.Control
        Me.Command_51.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command_51, "Command_51")
        Me.Command_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command_51.Name = "Command_51"
        Me.ToolTip1.SetToolTip(Me.Command_51, resources.GetString("Command_51.ToolTip"))
        Me.Command_51.UseVisualStyleBackColor = False
        '
        'Command_32
        '
        Me.Command_32.BackColor = System.Drawing.SystemColors.Control
        Me.Command_32.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command_32, "Command_32")
        Me.Command_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command_32.Name = "Command_32"
        Me.ToolTip1.SetToolTip(Me.Command_32, resources.GetString("Command_32.ToolTip"))
        Me.Command_32.UseVisualStyleBackColor = False
        '
        'Command_11
        '
        Me.Command_11.BackColor = System.Drawing.SystemColors.Control
        Me.Command_11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command_11, "Command_11")
        Me.Command_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command_11.Name = "Command_11"
        Me.ToolTip1.SetToolTip(Me.Command_11, resources.GetString("Command_11.ToolTip"))
        Me.Command_11.UseVisualStyleBackColor = False
        '
        'Command_21
        '
        Me.Command_21.BackColor = System.Drawing.SystemColors.Control
        Me.Command_21.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command_21, "Command_21")
        Me.Command_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command_21.Name = "Command_21"
        Me.ToolTip1.SetToolTip(Me.Command_21, resources.GetString("Command_21.ToolTip"))
        Me.Command_21.UseVisualStyleBackColor = False
        '
        'Command_41
        '
        Me.Command_41.BackColor = System.Drawing.SystemColors.Control
        Me.Command_41.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command_41, "Command_41")
        Me.Command_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command_41.Name = "Command_41"
        Me.ToolTip1.SetToolTip(Me.Command_41, resources.GetString("Command_41.ToolTip"))
        Me.Command_41.UseVisualStyleBackColor = False
        '
        'Command_31
        '
        Me.Command_31.BackColor = System.Drawing.SystemColors.Control
        Me.Command_31.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command_31, "Command_31")
        Me.Command_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command_31.Name = "Command_31"
        Me.ToolTip1.SetToolTip(Me.Command_31, resources.GetString("Command_31.ToolTip"))
        Me.Command_31.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line16, Me.Line15, Me.Line14, Me.Line13, Me.Line12, Me.Line11, Me.Line10, Me.Line9, Me.Line8, Me.Line7, Me.Line6, Me.Line5, Me.Line4, Me.Line3, Me.Line2, Me.Line1, Me.Shape1})
        Me.ShapeContainer1.TabStop = False
        '
        'Line16
        '
        resources.ApplyResources(Me.Line16, "Line16")
        Me.Line16.Name = "Line16"
        '
        'Line15
        '
        resources.ApplyResources(Me.Line15, "Line15")
        Me.Line15.Name = "Line15"
        '
        'Line14
        '
        resources.ApplyResources(Me.Line14, "Line14")
        Me.Line14.Name = "Line14"
        '
        'Line13
        '
        resources.ApplyResources(Me.Line13, "Line13")
        Me.Line13.Name = "Line13"
        '
        'Line12
        '
        resources.ApplyResources(Me.Line12, "Line12")
        Me.Line12.Name = "Line12"
        '
        'Line11
        '
        resources.ApplyResources(Me.Line11, "Line11")
        Me.Line11.Name = "Line11"
        '
        'Line10
        '
        resources.ApplyResources(Me.Line10, "Line10")
        Me.Line10.Name = "Line10"
        '
        'Line9
        '
        resources.ApplyResources(Me.Line9, "Line9")
        Me.Line9.Name = "Line9"
        '
        'Line8
        '
        resources.ApplyResources(Me.Line8, "Line8")
        Me.Line8.Name = "Line8"
        '
        'Line7
        '
        resources.ApplyResources(Me.Line7, "Line7")
        Me.Line7.Name = "Line7"
        '
        'Line6
        '
        resources.ApplyResources(Me.Line6, "Line6")
        Me.Line6.Name = "Line6"
        '
        'Line5
        '
        resources.ApplyResources(Me.Line5, "Line5")
        Me.Line5.Name = "Line5"
        '
        'Line4
        '
        resources.ApplyResources(Me.Line4, "Line4")
        Me.Line4.Name = "Line4"
        '
        'Line3
        '
        resources.ApplyResources(Me.Line3, "Line3")
        Me.Line3.Name = "Line3"
        '
        'Line2
        '
        resources.ApplyResources(Me.Line2, "Line2")
        Me.Line2.Name = "Line2"
        '
        'Line1
        '
        resources.ApplyResources(Me.Line1, "Line1")
        Me.Line1.Name = "Line1"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.Shape1, "Shape1")
        Me.Shape1.Name = "Shape1"
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text2, "Text2")
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.SystemColors.Control
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command7, "Command7")
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Name = "Command7"
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.Color.Blue
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text9, "Text9")
        Me.Text9.ForeColor = System.Drawing.Color.Yellow
        Me.Text9.Name = "Text9"
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.Color.Blue
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text8, "Text8")
        Me.Text8.ForeColor = System.Drawing.Color.Yellow
        Me.Text8.Name = "Text8"
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text7, "Text7")
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Name = "Text7"
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text6, "Text6")
        Me.Text6.Name = "Text6"
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.SystemColors.Control
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command6, "Command6")
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Name = "Command6"
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Option1)
        Me.Frame1.Controls.Add(Me.Option9)
        Me.Frame1.Controls.Add(Me.Option8)
        Me.Frame1.Controls.Add(Me.Option7)
        Me.Frame1.Controls.Add(Me.Option6)
        Me.Frame1.Controls.Add(Me.Option5)
        Me.Frame1.Controls.Add(Me.Option4)
        Me.Frame1.Controls.Add(Me.Option3)
        Me.Frame1.Controls.Add(Me.Option2)
        resources.ApplyResources(Me.Frame1, "Frame1")
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Name = "Frame1"
        Me.Frame1.TabStop = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Option1, "Option1")
        Me.Option1.Name = "Option1"
        Me.Option1.TabStop = True
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Option9
        '
        Me.Option9.BackColor = System.Drawing.SystemColors.Control
        Me.Option9.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Option9, "Option9")
        Me.Option9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option9.Name = "Option9"
        Me.Option9.TabStop = True
        Me.Option9.UseVisualStyleBackColor = False
        '
        'Option8
        '
        Me.Option8.BackColor = System.Drawing.SystemColors.Control
        Me.Option8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Option8, "Option8")
        Me.Option8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option8.Name = "Option8"
        Me.Option8.TabStop = True
        Me.Option8.UseVisualStyleBackColor = False
        '
        'Option7
        '
        Me.Option7.BackColor = System.Drawing.SystemColors.Control
        Me.Option7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Option7, "Option7")
        Me.Option7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option7.Name = "Option7"
        Me.Option7.TabStop = True
        Me.Option7.UseVisualStyleBackColor = False
        '
        'Option6
        '
        Me.Option6.BackColor = System.Drawing.SystemColors.Control
        Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Option6, "Option6")
        Me.Option6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.Name = "Option6"
        Me.Option6.TabStop = True
        Me.Option6.UseVisualStyleBackColor = False
        '
        'Option5
        '
        Me.Option5.BackColor = System.Drawing.SystemColors.Control
        Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Option5, "Option5")
        Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.Name = "Option5"
        Me.Option5.TabStop = True
        Me.Option5.UseVisualStyleBackColor = False
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Option4, "Option4")
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Name = "Option4"
        Me.Option4.TabStop = True
        Me.Option4.UseVisualStyleBackColor = False
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Option3, "Option3")
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Name = "Option3"
        Me.Option3.TabStop = True
        Me.Option3.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Option2, "Option2")
        Me.Option2.Name = "Option2"
        Me.Option2.TabStop = True
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text5, "Text5")
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Name = "Text5"
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text4, "Text4")
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text3, "Text3")
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Name = "Text3"
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text1, "Text1")
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Name = "Text1"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command1, "Command1")
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Name = "Command1"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Name = "Label17"
        '
        '_Label24_2
        '
        resources.ApplyResources(Me._Label24_2, "_Label24_2")
        Me._Label24_2.BackColor = System.Drawing.Color.Transparent
        Me._Label24_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label24_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.SetIndex(Me._Label24_2, CType(2, Short))
        Me._Label24_2.Name = "_Label24_2"
        '
        '_Label23_4
        '
        resources.ApplyResources(Me._Label23_4, "_Label23_4")
        Me._Label23_4.BackColor = System.Drawing.Color.Transparent
        Me._Label23_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_4, CType(4, Short))
        Me._Label23_4.Name = "_Label23_4"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Name = "Label30"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Name = "Label29"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Name = "Label33"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.Name = "Label32"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Name = "Label31"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Name = "Label27"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Name = "Label26"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Name = "Label25"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.Name = "Label19"
        '
        '_Label16_6
        '
        Me._Label16_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label16_6, "_Label16_6")
        Me._Label16_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.SetIndex(Me._Label16_6, CType(6, Short))
        Me._Label16_6.Name = "_Label16_6"
        '
        '_Label16_5
        '
        Me._Label16_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label16_5, "_Label16_5")
        Me._Label16_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.SetIndex(Me._Label16_5, CType(5, Short))
        Me._Label16_5.Name = "_Label16_5"
        '
        '_Label16_4
        '
        Me._Label16_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label16_4, "_Label16_4")
        Me._Label16_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.SetIndex(Me._Label16_4, CType(4, Short))
        Me._Label16_4.Name = "_Label16_4"
        '
        '_Label16_3
        '
        Me._Label16_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label16_3, "_Label16_3")
        Me._Label16_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.SetIndex(Me._Label16_3, CType(3, Short))
        Me._Label16_3.Name = "_Label16_3"
        '
        '_Label16_2
        '
        Me._Label16_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label16_2, "_Label16_2")
        Me._Label16_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.SetIndex(Me._Label16_2, CType(2, Short))
        Me._Label16_2.Name = "_Label16_2"
        '
        '_Label16_1
        '
        Me._Label16_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label16_1, "_Label16_1")
        Me._Label16_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.SetIndex(Me._Label16_1, CType(1, Short))
        Me._Label16_1.Name = "_Label16_1"
        '
        '_Label16_0
        '
        Me._Label16_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label16_0, "_Label16_0")
        Me._Label16_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.SetIndex(Me._Label16_0, CType(0, Short))
        Me._Label16_0.Name = "_Label16_0"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Name = "Label14"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Name = "Label21"
        '
        '_Label23_3
        '
        resources.ApplyResources(Me._Label23_3, "_Label23_3")
        Me._Label23_3.BackColor = System.Drawing.Color.Transparent
        Me._Label23_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_3, CType(3, Short))
        Me._Label23_3.Name = "_Label23_3"
        '
        '_Label23_2
        '
        resources.ApplyResources(Me._Label23_2, "_Label23_2")
        Me._Label23_2.BackColor = System.Drawing.Color.Transparent
        Me._Label23_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_2, CType(2, Short))
        Me._Label23_2.Name = "_Label23_2"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Name = "Label7"
        '
        '_Label24_1
        '
        Me._Label24_1.BackColor = System.Drawing.Color.Transparent
        Me._Label24_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label24_1, "_Label24_1")
        Me._Label24_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.SetIndex(Me._Label24_1, CType(1, Short))
        Me._Label24_1.Name = "_Label24_1"
        '
        '_Label23_1
        '
        Me._Label23_1.BackColor = System.Drawing.Color.Transparent
        Me._Label23_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label23_1, "_Label23_1")
        Me._Label23_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_1, CType(1, Short))
        Me._Label23_1.Name = "_Label23_1"
        '
        '_Label24_0
        '
        resources.ApplyResources(Me._Label24_0, "_Label24_0")
        Me._Label24_0.BackColor = System.Drawing.Color.Transparent
        Me._Label24_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label24_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.SetIndex(Me._Label24_0, CType(0, Short))
        Me._Label24_0.Name = "_Label24_0"
        '
        '_Label23_0
        '
        resources.ApplyResources(Me._Label23_0, "_Label23_0")
        Me._Label23_0.BackColor = System.Drawing.Color.Transparent
        Me._Label23_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_0, CType(0, Short))
        Me._Label23_0.Name = "_Label23_0"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Name = "Label20"
        '
        '_Label18_6
        '
        Me._Label18_6.BackColor = System.Drawing.Color.Transparent
        Me._Label18_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label18_6, "_Label18_6")
        Me._Label18_6.ForeColor = System.Drawing.Color.Red
        Me.Label18.SetIndex(Me._Label18_6, CType(6, Short))
        Me._Label18_6.Name = "_Label18_6"
        '
        '_Label18_5
        '
        Me._Label18_5.BackColor = System.Drawing.Color.Transparent
        Me._Label18_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label18_5, "_Label18_5")
        Me._Label18_5.ForeColor = System.Drawing.Color.Red
        Me.Label18.SetIndex(Me._Label18_5, CType(5, Short))
        Me._Label18_5.Name = "_Label18_5"
        '
        '_Label18_4
        '
        Me._Label18_4.BackColor = System.Drawing.Color.Transparent
        Me._Label18_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label18_4, "_Label18_4")
        Me._Label18_4.ForeColor = System.Drawing.Color.Red
        Me.Label18.SetIndex(Me._Label18_4, CType(4, Short))
        Me._Label18_4.Name = "_Label18_4"
        '
        '_Label18_3
        '
        Me._Label18_3.BackColor = System.Drawing.Color.Transparent
        Me._Label18_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label18_3, "_Label18_3")
        Me._Label18_3.ForeColor = System.Drawing.Color.Red
        Me.Label18.SetIndex(Me._Label18_3, CType(3, Short))
        Me._Label18_3.Name = "_Label18_3"
        '
        '_Label18_2
        '
        Me._Label18_2.BackColor = System.Drawing.Color.Transparent
        Me._Label18_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label18_2, "_Label18_2")
        Me._Label18_2.ForeColor = System.Drawing.Color.Red
        Me.Label18.SetIndex(Me._Label18_2, CType(2, Short))
        Me._Label18_2.Name = "_Label18_2"
        '
        '_Label18_1
        '
        Me._Label18_1.BackColor = System.Drawing.Color.Transparent
        Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label18_1, "_Label18_1")
        Me._Label18_1.ForeColor = System.Drawing.Color.Red
        Me.Label18.SetIndex(Me._Label18_1, CType(1, Short))
        Me._Label18_1.Name = "_Label18_1"
        '
        '_Label18_0
        '
        Me._Label18_0.BackColor = System.Drawing.Color.Transparent
        Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label18_0, "_Label18_0")
        Me._Label18_0.ForeColor = System.Drawing.Color.Red
        Me.Label18.SetIndex(Me._Label18_0, CType(0, Short))
        Me._Label18_0.Name = "_Label18_0"
        '
        '_Label15_6
        '
        Me._Label15_6.BackColor = System.Drawing.Color.Transparent
        Me._Label15_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label15_6, "_Label15_6")
        Me._Label15_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.SetIndex(Me._Label15_6, CType(6, Short))
        Me._Label15_6.Name = "_Label15_6"
        '
        '_Label15_5
        '
        Me._Label15_5.BackColor = System.Drawing.Color.Transparent
        Me._Label15_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label15_5, "_Label15_5")
        Me._Label15_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.SetIndex(Me._Label15_5, CType(5, Short))
        Me._Label15_5.Name = "_Label15_5"
        '
        '_Label15_4
        '
        Me._Label15_4.BackColor = System.Drawing.Color.Transparent
        Me._Label15_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label15_4, "_Label15_4")
        Me._Label15_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
        Me._Label15_4.Name = "_Label15_4"
        '
        '_Label15_3
        '
        Me._Label15_3.BackColor = System.Drawing.Color.Transparent
        Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label15_3, "_Label15_3")
        Me._Label15_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
        Me._Label15_3.Name = "_Label15_3"
        '
        '_Label15_2
        '
        Me._Label15_2.BackColor = System.Drawing.Color.Transparent
        Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label15_2, "_Label15_2")
        Me._Label15_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
        Me._Label15_2.Name = "_Label15_2"
        '
        '_Label15_1
        '
        Me._Label15_1.BackColor = System.Drawing.Color.Transparent
        Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label15_1, "_Label15_1")
        Me._Label15_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
        Me._Label15_1.Name = "_Label15_1"
        '
        '_Label15_0
        '
        Me._Label15_0.BackColor = System.Drawing.Color.Transparent
        Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label15_0, "_Label15_0")
        Me._Label15_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
        Me._Label15_0.Name = "_Label15_0"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Name = "Label10"
        '
        '_Label13_7
        '
        Me._Label13_7.BackColor = System.Drawing.Color.Transparent
        Me._Label13_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label13_7, "_Label13_7")
        Me._Label13_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_7, CType(7, Short))
        Me._Label13_7.Name = "_Label13_7"
        '
        '_Label13_6
        '
        Me._Label13_6.BackColor = System.Drawing.Color.Transparent
        Me._Label13_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label13_6, "_Label13_6")
        Me._Label13_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_6, CType(6, Short))
        Me._Label13_6.Name = "_Label13_6"
        '
        '_Label13_5
        '
        Me._Label13_5.BackColor = System.Drawing.Color.Transparent
        Me._Label13_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label13_5, "_Label13_5")
        Me._Label13_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_5, CType(5, Short))
        Me._Label13_5.Name = "_Label13_5"
        '
        '_Label13_4
        '
        Me._Label13_4.BackColor = System.Drawing.Color.Transparent
        Me._Label13_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label13_4, "_Label13_4")
        Me._Label13_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
        Me._Label13_4.Name = "_Label13_4"
        '
        '_Label13_3
        '
        Me._Label13_3.BackColor = System.Drawing.Color.Transparent
        Me._Label13_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label13_3, "_Label13_3")
        Me._Label13_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_3, CType(3, Short))
        Me._Label13_3.Name = "_Label13_3"
        '
        '_Label13_2
        '
        Me._Label13_2.BackColor = System.Drawing.Color.Transparent
        Me._Label13_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label13_2, "_Label13_2")
        Me._Label13_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
        Me._Label13_2.Name = "_Label13_2"
        '
        '_Label13_1
        '
        Me._Label13_1.BackColor = System.Drawing.Color.Transparent
        Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label13_1, "_Label13_1")
        Me._Label13_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
        Me._Label13_1.Name = "_Label13_1"
        '
        '_Label13_0
        '
        Me._Label13_0.BackColor = System.Drawing.Color.Transparent
        Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label13_0, "_Label13_0")
        Me._Label13_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
        Me._Label13_0.Name = "_Label13_0"
        '
        '_Label12_6
        '
        Me._Label12_6.BackColor = System.Drawing.Color.Transparent
        Me._Label12_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label12_6, "_Label12_6")
        Me._Label12_6.ForeColor = System.Drawing.Color.Black
        Me.Label12.SetIndex(Me._Label12_6, CType(6, Short))
        Me._Label12_6.Name = "_Label12_6"
        '
        '_Label12_5
        '
        Me._Label12_5.BackColor = System.Drawing.Color.Transparent
        Me._Label12_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label12_5, "_Label12_5")
        Me._Label12_5.ForeColor = System.Drawing.Color.Black
        Me.Label12.SetIndex(Me._Label12_5, CType(5, Short))
        Me._Label12_5.Name = "_Label12_5"
        '
        '_Label12_4
        '
        Me._Label12_4.BackColor = System.Drawing.Color.Transparent
        Me._Label12_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label12_4, "_Label12_4")
        Me._Label12_4.ForeColor = System.Drawing.Color.Black
        Me.Label12.SetIndex(Me._Label12_4, CType(4, Short))
        Me._Label12_4.Name = "_Label12_4"
        '
        '_Label12_3
        '
        Me._Label12_3.BackColor = System.Drawing.Color.Transparent
        Me._Label12_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label12_3, "_Label12_3")
        Me._Label12_3.ForeColor = System.Drawing.Color.Black
        Me.Label12.SetIndex(Me._Label12_3, CType(3, Short))
        Me._Label12_3.Name = "_Label12_3"
        '
        '_Label12_2
        '
        Me._Label12_2.BackColor = System.Drawing.Color.Transparent
        Me._Label12_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label12_2, "_Label12_2")
        Me._Label12_2.ForeColor = System.Drawing.Color.Black
        Me.Label12.SetIndex(Me._Label12_2, CType(2, Short))
        Me._Label12_2.Name = "_Label12_2"
        '
        '_Label12_1
        '
        Me._Label12_1.BackColor = System.Drawing.Color.Transparent
        Me._Label12_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label12_1, "_Label12_1")
        Me._Label12_1.ForeColor = System.Drawing.Color.Black
        Me.Label12.SetIndex(Me._Label12_1, CType(1, Short))
        Me._Label12_1.Name = "_Label12_1"
        '
        '_Label12_0
        '
        Me._Label12_0.BackColor = System.Drawing.Color.Transparent
        Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label12_0, "_Label12_0")
        Me._Label12_0.ForeColor = System.Drawing.Color.Black
        Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
        Me._Label12_0.Name = "_Label12_0"
        '
        '_Label9_6
        '
        Me._Label9_6.BackColor = System.Drawing.Color.Transparent
        Me._Label9_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_6, "_Label9_6")
        Me._Label9_6.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_6, CType(6, Short))
        Me._Label9_6.Name = "_Label9_6"
        '
        '_Label9_5
        '
        Me._Label9_5.BackColor = System.Drawing.Color.Transparent
        Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_5, "_Label9_5")
        Me._Label9_5.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_5, CType(5, Short))
        Me._Label9_5.Name = "_Label9_5"
        '
        '_Label9_4
        '
        Me._Label9_4.BackColor = System.Drawing.Color.Transparent
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_4, "_Label9_4")
        Me._Label9_4.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        Me._Label9_4.Name = "_Label9_4"
        '
        '_Label9_3
        '
        Me._Label9_3.BackColor = System.Drawing.Color.Transparent
        Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_3, "_Label9_3")
        Me._Label9_3.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
        Me._Label9_3.Name = "_Label9_3"
        '
        '_Label9_2
        '
        Me._Label9_2.BackColor = System.Drawing.Color.Transparent
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_2, "_Label9_2")
        Me._Label9_2.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Name = "_Label9_2"
        '
        '_Label9_1
        '
        Me._Label9_1.BackColor = System.Drawing.Color.Transparent
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_1, "_Label9_1")
        Me._Label9_1.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        Me._Label9_1.Name = "_Label9_1"
        '
        '_Label9_0
        '
        Me._Label9_0.BackColor = System.Drawing.Color.Transparent
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_0, "_Label9_0")
        Me._Label9_0.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
        Me._Label9_0.Name = "_Label9_0"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Name = "Label8"
        '
        '_Label6_6
        '
        Me._Label6_6.BackColor = System.Drawing.Color.Transparent
        Me._Label6_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label6_6, "_Label6_6")
        Me._Label6_6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.SetIndex(Me._Label6_6, CType(6, Short))
        Me._Label6_6.Name = "_Label6_6"
        '
        '_Label6_5
        '
        Me._Label6_5.BackColor = System.Drawing.Color.Transparent
        Me._Label6_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label6_5, "_Label6_5")
        Me._Label6_5.ForeColor = System.Drawing.Color.Blue
        Me.Label6.SetIndex(Me._Label6_5, CType(5, Short))
        Me._Label6_5.Name = "_Label6_5"
        '
        '_Label6_4
        '
        Me._Label6_4.BackColor = System.Drawing.Color.Transparent
        Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label6_4, "_Label6_4")
        Me._Label6_4.ForeColor = System.Drawing.Color.Blue
        Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
        Me._Label6_4.Name = "_Label6_4"
        '
        '_Label6_3
        '
        Me._Label6_3.BackColor = System.Drawing.Color.Transparent
        Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label6_3, "_Label6_3")
        Me._Label6_3.ForeColor = System.Drawing.Color.Blue
        Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
        Me._Label6_3.Name = "_Label6_3"
        '
        '_Label6_2
        '
        Me._Label6_2.BackColor = System.Drawing.Color.Transparent
        Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label6_2, "_Label6_2")
        Me._Label6_2.ForeColor = System.Drawing.Color.Blue
        Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
        Me._Label6_2.Name = "_Label6_2"
        '
        '_Label6_1
        '
        Me._Label6_1.BackColor = System.Drawing.Color.Transparent
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label6_1, "_Label6_1")
        Me._Label6_1.ForeColor = System.Drawing.Color.Blue
        Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
        Me._Label6_1.Name = "_Label6_1"
        '
        '_Label6_0
        '
        Me._Label6_0.BackColor = System.Drawing.Color.Transparent
        Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label6_0, "_Label6_0")
        Me._Label6_0.ForeColor = System.Drawing.Color.Blue
        Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
        Me._Label6_0.Name = "_Label6_0"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Name = "Label5"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Name = "Label1"
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.Command_12)
        Me.Frame6.Controls.Add(Me.Licht_12)
        Me.Frame6.Controls.Add(Me.Label50)
        Me.Frame6.Controls.Add(Me.Command_51)
        Me.Frame6.Controls.Add(Me.Command_32)
        Me.Frame6.Controls.Add(Me.Licht_51)
        Me.Frame6.Controls.Add(Me.Licht_32)
        Me.Frame6.Controls.Add(Me.Label35)
        Me.Frame6.Controls.Add(Me.Label36)
        Me.Frame6.Controls.Add(Me.Label37)
        Me.Frame6.Controls.Add(Me.Label38)
        Me.Frame6.Controls.Add(Me.Command_11)
        Me.Frame6.Controls.Add(Me.Command_21)
        Me.Frame6.Controls.Add(Me.Command_41)
        Me.Frame6.Controls.Add(Me.Command_31)
        Me.Frame6.Controls.Add(Me.Licht_11)
        Me.Frame6.Controls.Add(Me.Licht_21)
        Me.Frame6.Controls.Add(Me.Licht_41)
        Me.Frame6.Controls.Add(Me.Licht_31)
        resources.ApplyResources(Me.Frame6, "Frame6")
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Name = "Frame6"
        Me.Frame6.TabStop = False
        '
        'Licht_12
        '
        Me.Licht_12.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Licht_12, "Licht_12")
        Me.Licht_12.Name = "Licht_12"
        Me.Licht_12.TabStop = False
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Name = "Label50"
        '
        'Licht_51
        '
        Me.Licht_51.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Licht_51, "Licht_51")
        Me.Licht_51.Name = "Licht_51"
        Me.Licht_51.TabStop = False
        '
        'Licht_32
        '
        Me.Licht_32.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Licht_32, "Licht_32")
        Me.Licht_32.Name = "Licht_32"
        Me.Licht_32.TabStop = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Name = "Label35"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Name = "Label37"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Name = "Label38"
        '
        'Licht_11
        '
        Me.Licht_11.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Licht_11, "Licht_11")
        Me.Licht_11.Name = "Licht_11"
        Me.Licht_11.TabStop = False
        '
        'Licht_21
        '
        Me.Licht_21.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Licht_21, "Licht_21")
        Me.Licht_21.Name = "Licht_21"
        Me.Licht_21.TabStop = False
        '
        'Licht_41
        '
        Me.Licht_41.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Licht_41, "Licht_41")
        Me.Licht_41.Name = "Licht_41"
        Me.Licht_41.TabStop = False
        '
        'Licht_31
        '
        Me.Licht_31.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Licht_31, "Licht_31")
        Me.Licht_31.Name = "Licht_31"
        Me.Licht_31.TabStop = False
        '
        'Form19
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Command7)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Command6)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me._Label24_2)
        Me.Controls.Add(Me._Label23_4)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me._Label16_6)
        Me.Controls.Add(Me._Label16_5)
        Me.Controls.Add(Me._Label16_4)
        Me.Controls.Add(Me._Label16_3)
        Me.Controls.Add(Me._Label16_2)
        Me.Controls.Add(Me._Label16_1)
        Me.Controls.Add(Me._Label16_0)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me._Label23_3)
        Me.Controls.Add(Me._Label23_2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._Label24_1)
        Me.Controls.Add(Me._Label23_1)
        Me.Controls.Add(Me._Label24_0)
        Me.Controls.Add(Me._Label23_0)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me._Label18_6)
        Me.Controls.Add(Me._Label18_5)
        Me.Controls.Add(Me._Label18_4)
        Me.Controls.Add(Me._Label18_3)
        Me.Controls.Add(Me._Label18_2)
        Me.Controls.Add(Me._Label18_1)
        Me.Controls.Add(Me._Label18_0)
        Me.Controls.Add(Me._Label15_6)
        Me.Controls.Add(Me._Label15_5)
        Me.Controls.Add(Me._Label15_4)
        Me.Controls.Add(Me._Label15_3)
        Me.Controls.Add(Me._Label15_2)
        Me.Controls.Add(Me._Label15_1)
        Me.Controls.Add(Me._Label15_0)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me._Label13_7)
        Me.Controls.Add(Me._Label13_6)
        Me.Controls.Add(Me._Label13_5)
        Me.Controls.Add(Me._Label13_4)
        Me.Controls.Add(Me._Label13_3)
        Me.Controls.Add(Me._Label13_2)
        Me.Controls.Add(Me._Label13_1)
        Me.Controls.Add(Me._Label13_0)
        Me.Controls.Add(Me._Label12_6)
        Me.Controls.Add(Me._Label12_5)
        Me.Controls.Add(Me._Label12_4)
        Me.Controls.Add(Me._Label12_3)
        Me.Controls.Add(Me._Label12_2)
        Me.Controls.Add(Me._Label12_1)
        Me.Controls.Add(Me._Label12_0)
        Me.Controls.Add(Me._Label9_6)
        Me.Controls.Add(Me._Label9_5)
        Me.Controls.Add(Me._Label9_4)
        Me.Controls.Add(Me._Label9_3)
        Me.Controls.Add(Me._Label9_2)
        Me.Controls.Add(Me._Label9_1)
        Me.Controls.Add(Me._Label9_0)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me._Label6_6)
        Me.Controls.Add(Me._Label6_5)
        Me.Controls.Add(Me._Label6_4)
        Me.Controls.Add(Me._Label6_3)
        Me.Controls.Add(Me._Label6_2)
        Me.Controls.Add(Me._Label6_1)
        Me.Controls.Add(Me._Label6_0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form19"
        Me.Frame1.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        CType(Me.Licht_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Licht_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Licht_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Licht_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Licht_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Licht_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Licht_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
