Partial Class Form32
    Inherits System.Windows.Forms.Form
#Region "Vom Windows Form-Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form32))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._Text54_3 = New Bemessen.TextBoxNumeric
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.Combo53 = New System.Windows.Forms.ComboBox
		Me.Text4 = New Bemessen.TextBoxNumeric
		Me.Text3 = New Bemessen.TextBoxNumeric
		Me.Text1 = New Bemessen.TextBoxNumeric
		Me.Text2 = New Bemessen.TextBoxNumeric
		Me._Text61_2 = New Bemessen.TextBoxNumeric
		Me._Text61_0 = New Bemessen.TextBoxNumeric
		Me._Text55_1 = New Bemessen.TextBoxNumeric
		Me._Text54_1 = New Bemessen.TextBoxNumeric
		Me._Text53_1 = New Bemessen.TextBoxNumeric
		Me._Text52_1 = New Bemessen.TextBoxNumeric
		Me._Text51_1 = New Bemessen.TextBoxNumeric
		Me._Text54_0 = New Bemessen.TextBoxNumeric
		Me._Text55_0 = New Bemessen.TextBoxNumeric
		Me.Command1 = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Check611 = New System.Windows.Forms.CheckBox
		Me.Check551 = New System.Windows.Forms.CheckBox
		Me.Check541 = New System.Windows.Forms.CheckBox
		Me.Check61 = New System.Windows.Forms.CheckBox
		Me.Check55 = New System.Windows.Forms.CheckBox
		Me.Check54 = New System.Windows.Forms.CheckBox
		Me.Check531 = New System.Windows.Forms.CheckBox
		Me.Check53 = New System.Windows.Forms.CheckBox
		Me.Check52 = New System.Windows.Forms.CheckBox
		Me.Check51 = New System.Windows.Forms.CheckBox
		Me.Option61 = New System.Windows.Forms.RadioButton
		Me.Option53 = New System.Windows.Forms.RadioButton
		Me.Option54 = New System.Windows.Forms.RadioButton
		Me.Option55 = New System.Windows.Forms.RadioButton
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me._Text51_0 = New Bemessen.TextBoxNumeric
		Me._Text52_0 = New Bemessen.TextBoxNumeric
		Me._Text53_0 = New Bemessen.TextBoxNumeric
		Me._Text51_2 = New Bemessen.TextBoxNumeric
		Me._Text52_2 = New Bemessen.TextBoxNumeric
		Me._Text53_2 = New Bemessen.TextBoxNumeric
		Me._Text54_2 = New Bemessen.TextBoxNumeric
		Me._Text55_2 = New Bemessen.TextBoxNumeric
		Me.Command2 = New System.Windows.Forms.Button
		Me.Label5 = New System.Windows.Forms.Label
		Me._Label61_10 = New System.Windows.Forms.Label
		Me._Label61_9 = New System.Windows.Forms.Label
		Me._Label54_10 = New System.Windows.Forms.Label
		Me._Label54_8 = New System.Windows.Forms.Label
		Me._Label54_6 = New System.Windows.Forms.Label
		Me._Label53_8 = New System.Windows.Forms.Label
		Me._Label53_6 = New System.Windows.Forms.Label
		Me._Label61_1 = New System.Windows.Forms.Label
		Me._Label55_5 = New System.Windows.Forms.Label
		Me._Label54_5 = New System.Windows.Forms.Label
		Me._Label53_5 = New System.Windows.Forms.Label
		Me._Label52_5 = New System.Windows.Forms.Label
		Me._Label55_1 = New System.Windows.Forms.Label
		Me._Label54_1 = New System.Windows.Forms.Label
		Me._Label53_1 = New System.Windows.Forms.Label
		Me._Label52_1 = New System.Windows.Forms.Label
		Me._Label51_1 = New System.Windows.Forms.Label
		Me._Label51_5 = New System.Windows.Forms.Label
		Me._Label40_1 = New System.Windows.Forms.Label
		Me._Label30_1 = New System.Windows.Forms.Label
		Me._Label20_1 = New System.Windows.Forms.Label
		Me._Label10_1 = New System.Windows.Forms.Label
		Me._Label20_0 = New System.Windows.Forms.Label
		Me._Label40_2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me._Label40_0 = New System.Windows.Forms.Label
		Me._Label30_2 = New System.Windows.Forms.Label
		Me._Label30_0 = New System.Windows.Forms.Label
		Me._Label10_0 = New System.Windows.Forms.Label
		Me._Label10_2 = New System.Windows.Forms.Label
		Me._Label20_2 = New System.Windows.Forms.Label
		Me._Label62_2 = New System.Windows.Forms.Label
		Me._Label62_1 = New System.Windows.Forms.Label
		Me._Label61_4 = New System.Windows.Forms.Label
		Me._Label61_3 = New System.Windows.Forms.Label
		Me._Label55_4 = New System.Windows.Forms.Label
		Me._Label54_4 = New System.Windows.Forms.Label
		Me._Label53_4 = New System.Windows.Forms.Label
		Me._Label52_4 = New System.Windows.Forms.Label
		Me._Label55_3 = New System.Windows.Forms.Label
		Me._Label54_3 = New System.Windows.Forms.Label
		Me._Label53_3 = New System.Windows.Forms.Label
		Me._Label52_3 = New System.Windows.Forms.Label
		Me._Label51_4 = New System.Windows.Forms.Label
		Me._Label51_3 = New System.Windows.Forms.Label
		Me._Label62_0 = New System.Windows.Forms.Label
		Me._Label61_2 = New System.Windows.Forms.Label
		Me._Label61_0 = New System.Windows.Forms.Label
		Me._Label50_1 = New System.Windows.Forms.Label
		Me._Label55_10 = New System.Windows.Forms.Label
		Me._Label55_9 = New System.Windows.Forms.Label
		Me._Label54_9 = New System.Windows.Forms.Label
		Me._Label53_10 = New System.Windows.Forms.Label
		Me._Label53_9 = New System.Windows.Forms.Label
		Me._Label52_9 = New System.Windows.Forms.Label
		Me._Label52_10 = New System.Windows.Forms.Label
		Me._Label51_10 = New System.Windows.Forms.Label
		Me._Label51_9 = New System.Windows.Forms.Label
		Me._Label50_5 = New System.Windows.Forms.Label
		Me._Label50_2 = New System.Windows.Forms.Label
		Me._Label55_6 = New System.Windows.Forms.Label
		Me._Label54_11 = New System.Windows.Forms.Label
		Me._Label55_8 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me._Label55_2 = New System.Windows.Forms.Label
		Me._Label50_0 = New System.Windows.Forms.Label
		Me._Label51_2 = New System.Windows.Forms.Label
		Me._Label52_2 = New System.Windows.Forms.Label
		Me._Label53_2 = New System.Windows.Forms.Label
		Me._Label54_2 = New System.Windows.Forms.Label
		Me._Label52_6 = New System.Windows.Forms.Label
		Me._Label51_6 = New System.Windows.Forms.Label
		Me._Label50_3 = New System.Windows.Forms.Label
		Me._Label52_8 = New System.Windows.Forms.Label
		Me._Label51_8 = New System.Windows.Forms.Label
		Me._Label50_4 = New System.Windows.Forms.Label
		Me._Label51_7 = New System.Windows.Forms.Label
		Me._Label52_7 = New System.Windows.Forms.Label
		Me._Label53_7 = New System.Windows.Forms.Label
		Me._Label54_7 = New System.Windows.Forms.Label
		Me._Label55_7 = New System.Windows.Forms.Label
		Me._Label56_1 = New System.Windows.Forms.Label
		Me._Label56_2 = New System.Windows.Forms.Label
		Me._Label56_0 = New System.Windows.Forms.Label
		Me._Label53_0 = New System.Windows.Forms.Label
		Me._Label54_0 = New System.Windows.Forms.Label
		Me._Label55_0 = New System.Windows.Forms.Label
		Me._Label51_0 = New System.Windows.Forms.Label
		Me._Label52_0 = New System.Windows.Forms.Label
		Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label20 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label30 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label40 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label50 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label51 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label52 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label53 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label54 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label55 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label56 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label61 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label62 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Text51 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text52 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text53 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text54 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text55 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text61 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame1.SuspendLayout()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text61, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_Text54_3
		'
		Me._Text54_3.AcceptsReturn = True
		resources.ApplyResources(Me._Text54_3, "_Text54_3")
		Me._Text54_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text54_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text54_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text54.SetIndex(Me._Text54_3, CType(3, Short))
		Me._Text54_3.Name = "_Text54_3"
		Me.ToolTip1.SetToolTip(Me._Text54_3, resources.GetString("_Text54_3.ToolTip"))
		'
		'ShapeContainer1
		'
		resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line4, Me.Line3, Me.Line1, Me.Line2})
		Me.ShapeContainer1.TabStop = False
		Me.ToolTip1.SetToolTip(Me.ShapeContainer1, resources.GetString("ShapeContainer1.ToolTip"))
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
		'Line1
		'
		resources.ApplyResources(Me.Line1, "Line1")
		Me.Line1.Name = "Line1"
		'
		'Line2
		'
		resources.ApplyResources(Me.Line2, "Line2")
		Me.Line2.Name = "Line2"
		'
		'Picture1
		'
		resources.ApplyResources(Me.Picture1, "Picture1")
		Me.Picture1.BackColor = System.Drawing.SystemColors.Control
		Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Name = "Picture1"
		Me.Picture1.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Picture1, resources.GetString("Picture1.ToolTip"))
		'
		'Combo53
		'
		resources.ApplyResources(Me.Combo53, "Combo53")
		Me.Combo53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Combo53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo53.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo53.Name = "Combo53"
		Me.ToolTip1.SetToolTip(Me.Combo53, resources.GetString("Combo53.ToolTip"))
		'
		'Text4
		'
		Me.Text4.AcceptsReturn = True
		resources.ApplyResources(Me.Text4, "Text4")
		Me.Text4.BackColor = System.Drawing.SystemColors.Window
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.Name = "Text4"
		Me.ToolTip1.SetToolTip(Me.Text4, resources.GetString("Text4.ToolTip"))
		'
		'Text3
		'
		Me.Text3.AcceptsReturn = True
		resources.ApplyResources(Me.Text3, "Text3")
		Me.Text3.BackColor = System.Drawing.SystemColors.Window
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.Name = "Text3"
		Me.ToolTip1.SetToolTip(Me.Text3, resources.GetString("Text3.ToolTip"))
		'
		'Text1
		'
		Me.Text1.AcceptsReturn = True
		resources.ApplyResources(Me.Text1, "Text1")
		Me.Text1.BackColor = System.Drawing.SystemColors.Window
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.Name = "Text1"
		Me.ToolTip1.SetToolTip(Me.Text1, resources.GetString("Text1.ToolTip"))
		'
		'Text2
		'
		Me.Text2.AcceptsReturn = True
		resources.ApplyResources(Me.Text2, "Text2")
		Me.Text2.BackColor = System.Drawing.SystemColors.Window
		Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.Name = "Text2"
		Me.ToolTip1.SetToolTip(Me.Text2, resources.GetString("Text2.ToolTip"))
		'
		'_Text61_2
		'
		Me._Text61_2.AcceptsReturn = True
		resources.ApplyResources(Me._Text61_2, "_Text61_2")
		Me._Text61_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text61_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text61_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text61.SetIndex(Me._Text61_2, CType(2, Short))
		Me._Text61_2.Name = "_Text61_2"
		Me.ToolTip1.SetToolTip(Me._Text61_2, resources.GetString("_Text61_2.ToolTip"))
		'
		'_Text61_0
		'
		Me._Text61_0.AcceptsReturn = True
		resources.ApplyResources(Me._Text61_0, "_Text61_0")
		Me._Text61_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text61_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text61_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text61.SetIndex(Me._Text61_0, CType(0, Short))
		Me._Text61_0.Name = "_Text61_0"
		Me.ToolTip1.SetToolTip(Me._Text61_0, resources.GetString("_Text61_0.ToolTip"))
		'
		'_Text55_1
		'
		Me._Text55_1.AcceptsReturn = True
		resources.ApplyResources(Me._Text55_1, "_Text55_1")
		Me._Text55_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text55_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text55_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text55.SetIndex(Me._Text55_1, CType(1, Short))
		Me._Text55_1.Name = "_Text55_1"
		Me.ToolTip1.SetToolTip(Me._Text55_1, resources.GetString("_Text55_1.ToolTip"))
		'
		'_Text54_1
		'
		Me._Text54_1.AcceptsReturn = True
		resources.ApplyResources(Me._Text54_1, "_Text54_1")
		Me._Text54_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text54_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text54_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text54.SetIndex(Me._Text54_1, CType(1, Short))
		Me._Text54_1.Name = "_Text54_1"
		Me.ToolTip1.SetToolTip(Me._Text54_1, resources.GetString("_Text54_1.ToolTip"))
		'
		'_Text53_1
		'
		Me._Text53_1.AcceptsReturn = True
		resources.ApplyResources(Me._Text53_1, "_Text53_1")
		Me._Text53_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text53_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text53_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text53.SetIndex(Me._Text53_1, CType(1, Short))
		Me._Text53_1.Name = "_Text53_1"
		Me.ToolTip1.SetToolTip(Me._Text53_1, resources.GetString("_Text53_1.ToolTip"))
		'
		'_Text52_1
		'
		Me._Text52_1.AcceptsReturn = True
		resources.ApplyResources(Me._Text52_1, "_Text52_1")
		Me._Text52_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text52_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text52_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text52.SetIndex(Me._Text52_1, CType(1, Short))
		Me._Text52_1.Name = "_Text52_1"
		Me.ToolTip1.SetToolTip(Me._Text52_1, resources.GetString("_Text52_1.ToolTip"))
		'
		'_Text51_1
		'
		Me._Text51_1.AcceptsReturn = True
		resources.ApplyResources(Me._Text51_1, "_Text51_1")
		Me._Text51_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text51_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text51_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text51.SetIndex(Me._Text51_1, CType(1, Short))
		Me._Text51_1.Name = "_Text51_1"
		Me.ToolTip1.SetToolTip(Me._Text51_1, resources.GetString("_Text51_1.ToolTip"))
		'
		'_Text54_0
		'
		Me._Text54_0.AcceptsReturn = True
		resources.ApplyResources(Me._Text54_0, "_Text54_0")
		Me._Text54_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text54_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text54_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text54.SetIndex(Me._Text54_0, CType(0, Short))
		Me._Text54_0.Name = "_Text54_0"
		Me.ToolTip1.SetToolTip(Me._Text54_0, resources.GetString("_Text54_0.ToolTip"))
		'
		'_Text55_0
		'
		Me._Text55_0.AcceptsReturn = True
		resources.ApplyResources(Me._Text55_0, "_Text55_0")
		Me._Text55_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text55_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text55_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text55.SetIndex(Me._Text55_0, CType(0, Short))
		Me._Text55_0.Name = "_Text55_0"
		Me.ToolTip1.SetToolTip(Me._Text55_0, resources.GetString("_Text55_0.ToolTip"))
		'
		'Command1
		'
		resources.ApplyResources(Me.Command1, "Command1")
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Name = "Command1"
		Me.ToolTip1.SetToolTip(Me.Command1, resources.GetString("Command1.ToolTip"))
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		resources.ApplyResources(Me.Frame1, "Frame1")
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Check611)
		Me.Frame1.Controls.Add(Me.Check551)
		Me.Frame1.Controls.Add(Me.Check541)
		Me.Frame1.Controls.Add(Me.Check61)
		Me.Frame1.Controls.Add(Me.Check55)
		Me.Frame1.Controls.Add(Me.Check54)
		Me.Frame1.Controls.Add(Me.Check531)
		Me.Frame1.Controls.Add(Me.Check53)
		Me.Frame1.Controls.Add(Me.Check52)
		Me.Frame1.Controls.Add(Me.Check51)
		Me.Frame1.Controls.Add(Me.Option61)
		Me.Frame1.Controls.Add(Me.Option53)
		Me.Frame1.Controls.Add(Me.Option54)
		Me.Frame1.Controls.Add(Me.Option55)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label4)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Name = "Frame1"
		Me.Frame1.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Frame1, resources.GetString("Frame1.ToolTip"))
		'
		'Check611
		'
		resources.ApplyResources(Me.Check611, "Check611")
		Me.Check611.BackColor = System.Drawing.SystemColors.Control
		Me.Check611.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check611.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check611.Name = "Check611"
		Me.ToolTip1.SetToolTip(Me.Check611, resources.GetString("Check611.ToolTip"))
		Me.Check611.UseVisualStyleBackColor = False
		'
		'Check551
		'
		resources.ApplyResources(Me.Check551, "Check551")
		Me.Check551.BackColor = System.Drawing.SystemColors.Control
		Me.Check551.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check551.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check551.Name = "Check551"
		Me.ToolTip1.SetToolTip(Me.Check551, resources.GetString("Check551.ToolTip"))
		Me.Check551.UseVisualStyleBackColor = False
		'
		'Check541
		'
		resources.ApplyResources(Me.Check541, "Check541")
		Me.Check541.BackColor = System.Drawing.SystemColors.Control
		Me.Check541.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check541.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check541.Name = "Check541"
		Me.ToolTip1.SetToolTip(Me.Check541, resources.GetString("Check541.ToolTip"))
		Me.Check541.UseVisualStyleBackColor = False
		'
		'Check61
		'
		resources.ApplyResources(Me.Check61, "Check61")
		Me.Check61.BackColor = System.Drawing.SystemColors.Control
		Me.Check61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check61.Name = "Check61"
		Me.ToolTip1.SetToolTip(Me.Check61, resources.GetString("Check61.ToolTip"))
		Me.Check61.UseVisualStyleBackColor = False
		'
		'Check55
		'
		resources.ApplyResources(Me.Check55, "Check55")
		Me.Check55.BackColor = System.Drawing.SystemColors.Control
		Me.Check55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check55.Name = "Check55"
		Me.ToolTip1.SetToolTip(Me.Check55, resources.GetString("Check55.ToolTip"))
		Me.Check55.UseVisualStyleBackColor = False
		'
		'Check54
		'
		resources.ApplyResources(Me.Check54, "Check54")
		Me.Check54.BackColor = System.Drawing.SystemColors.Control
		Me.Check54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check54.Name = "Check54"
		Me.ToolTip1.SetToolTip(Me.Check54, resources.GetString("Check54.ToolTip"))
		Me.Check54.UseVisualStyleBackColor = False
		'
		'Check531
		'
		resources.ApplyResources(Me.Check531, "Check531")
		Me.Check531.BackColor = System.Drawing.SystemColors.Control
		Me.Check531.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check531.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check531.Name = "Check531"
		Me.ToolTip1.SetToolTip(Me.Check531, resources.GetString("Check531.ToolTip"))
		Me.Check531.UseVisualStyleBackColor = False
		'
		'Check53
		'
		resources.ApplyResources(Me.Check53, "Check53")
		Me.Check53.BackColor = System.Drawing.SystemColors.Control
		Me.Check53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check53.Name = "Check53"
		Me.ToolTip1.SetToolTip(Me.Check53, resources.GetString("Check53.ToolTip"))
		Me.Check53.UseVisualStyleBackColor = False
		'
		'Check52
		'
		resources.ApplyResources(Me.Check52, "Check52")
		Me.Check52.BackColor = System.Drawing.SystemColors.Control
		Me.Check52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check52.Name = "Check52"
		Me.ToolTip1.SetToolTip(Me.Check52, resources.GetString("Check52.ToolTip"))
		Me.Check52.UseVisualStyleBackColor = False
		'
		'Check51
		'
		resources.ApplyResources(Me.Check51, "Check51")
		Me.Check51.BackColor = System.Drawing.SystemColors.Control
		Me.Check51.Checked = True
		Me.Check51.CheckState = System.Windows.Forms.CheckState.Checked
		Me.Check51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check51.Name = "Check51"
		Me.ToolTip1.SetToolTip(Me.Check51, resources.GetString("Check51.ToolTip"))
		Me.Check51.UseVisualStyleBackColor = False
		'
		'Option61
		'
		resources.ApplyResources(Me.Option61, "Option61")
		Me.Option61.BackColor = System.Drawing.SystemColors.Control
		Me.Option61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option61.Name = "Option61"
		Me.Option61.TabStop = True
		Me.ToolTip1.SetToolTip(Me.Option61, resources.GetString("Option61.ToolTip"))
		Me.Option61.UseVisualStyleBackColor = False
		'
		'Option53
		'
		resources.ApplyResources(Me.Option53, "Option53")
		Me.Option53.BackColor = System.Drawing.SystemColors.Control
		Me.Option53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option53.Name = "Option53"
		Me.Option53.TabStop = True
		Me.ToolTip1.SetToolTip(Me.Option53, resources.GetString("Option53.ToolTip"))
		Me.Option53.UseVisualStyleBackColor = False
		'
		'Option54
		'
		resources.ApplyResources(Me.Option54, "Option54")
		Me.Option54.BackColor = System.Drawing.SystemColors.Control
		Me.Option54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option54.Name = "Option54"
		Me.Option54.TabStop = True
		Me.ToolTip1.SetToolTip(Me.Option54, resources.GetString("Option54.ToolTip"))
		Me.Option54.UseVisualStyleBackColor = False
		'
		'Option55
		'
		resources.ApplyResources(Me.Option55, "Option55")
		Me.Option55.BackColor = System.Drawing.SystemColors.Control
		Me.Option55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option55.Name = "Option55"
		Me.Option55.TabStop = True
		Me.ToolTip1.SetToolTip(Me.Option55, resources.GetString("Option55.ToolTip"))
		Me.Option55.UseVisualStyleBackColor = False
		'
		'Label2
		'
		resources.ApplyResources(Me.Label2, "Label2")
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Name = "Label2"
		Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
		'
		'Label3
		'
		resources.ApplyResources(Me.Label3, "Label3")
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Name = "Label3"
		Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
		'
		'Label4
		'
		resources.ApplyResources(Me.Label4, "Label4")
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Name = "Label4"
		Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
		'
		'_Text51_0
		'
		Me._Text51_0.AcceptsReturn = True
		resources.ApplyResources(Me._Text51_0, "_Text51_0")
		Me._Text51_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text51_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text51_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text51.SetIndex(Me._Text51_0, CType(0, Short))
		Me._Text51_0.Name = "_Text51_0"
		Me.ToolTip1.SetToolTip(Me._Text51_0, resources.GetString("_Text51_0.ToolTip"))
		'
		'_Text52_0
		'
		Me._Text52_0.AcceptsReturn = True
		resources.ApplyResources(Me._Text52_0, "_Text52_0")
		Me._Text52_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text52_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text52_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text52.SetIndex(Me._Text52_0, CType(0, Short))
		Me._Text52_0.Name = "_Text52_0"
		Me.ToolTip1.SetToolTip(Me._Text52_0, resources.GetString("_Text52_0.ToolTip"))
		'
		'_Text53_0
		'
		Me._Text53_0.AcceptsReturn = True
		resources.ApplyResources(Me._Text53_0, "_Text53_0")
		Me._Text53_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text53_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text53_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text53.SetIndex(Me._Text53_0, CType(0, Short))
		Me._Text53_0.Name = "_Text53_0"
		Me.ToolTip1.SetToolTip(Me._Text53_0, resources.GetString("_Text53_0.ToolTip"))
		'
		'_Text51_2
		'
		Me._Text51_2.AcceptsReturn = True
		resources.ApplyResources(Me._Text51_2, "_Text51_2")
		Me._Text51_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text51_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text51_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text51.SetIndex(Me._Text51_2, CType(2, Short))
		Me._Text51_2.Name = "_Text51_2"
		Me.ToolTip1.SetToolTip(Me._Text51_2, resources.GetString("_Text51_2.ToolTip"))
		'
		'_Text52_2
		'
		Me._Text52_2.AcceptsReturn = True
		resources.ApplyResources(Me._Text52_2, "_Text52_2")
		Me._Text52_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text52_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text52_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text52.SetIndex(Me._Text52_2, CType(2, Short))
		Me._Text52_2.Name = "_Text52_2"
		Me.ToolTip1.SetToolTip(Me._Text52_2, resources.GetString("_Text52_2.ToolTip"))
		'
		'_Text53_2
		'
		Me._Text53_2.AcceptsReturn = True
		resources.ApplyResources(Me._Text53_2, "_Text53_2")
		Me._Text53_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text53_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text53_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text53.SetIndex(Me._Text53_2, CType(2, Short))
		Me._Text53_2.Name = "_Text53_2"
		Me.ToolTip1.SetToolTip(Me._Text53_2, resources.GetString("_Text53_2.ToolTip"))
		'
		'_Text54_2
		'
		Me._Text54_2.AcceptsReturn = True
		resources.ApplyResources(Me._Text54_2, "_Text54_2")
		Me._Text54_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text54_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text54_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text54.SetIndex(Me._Text54_2, CType(2, Short))
		Me._Text54_2.Name = "_Text54_2"
		Me.ToolTip1.SetToolTip(Me._Text54_2, resources.GetString("_Text54_2.ToolTip"))
		'
		'_Text55_2
		'
		Me._Text55_2.AcceptsReturn = True
		resources.ApplyResources(Me._Text55_2, "_Text55_2")
		Me._Text55_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._Text55_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text55_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text55.SetIndex(Me._Text55_2, CType(2, Short))
		Me._Text55_2.Name = "_Text55_2"
		Me.ToolTip1.SetToolTip(Me._Text55_2, resources.GetString("_Text55_2.ToolTip"))
		'
		'Command2
		'
		resources.ApplyResources(Me.Command2, "Command2")
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Name = "Command2"
		Me.ToolTip1.SetToolTip(Me.Command2, resources.GetString("Command2.ToolTip"))
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Label5
		'
		resources.ApplyResources(Me.Label5, "Label5")
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.Color.Red
		Me.Label5.Name = "Label5"
		Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
		'
		'_Label61_10
		'
		resources.ApplyResources(Me._Label61_10, "_Label61_10")
		Me._Label61_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label61_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label61_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.SetIndex(Me._Label61_10, CType(10, Short))
		Me._Label61_10.Name = "_Label61_10"
		Me.ToolTip1.SetToolTip(Me._Label61_10, resources.GetString("_Label61_10.ToolTip"))
		'
		'_Label61_9
		'
		resources.ApplyResources(Me._Label61_9, "_Label61_9")
		Me._Label61_9.BackColor = System.Drawing.Color.Transparent
		Me._Label61_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label61_9.ForeColor = System.Drawing.Color.Blue
		Me.Label61.SetIndex(Me._Label61_9, CType(9, Short))
		Me._Label61_9.Name = "_Label61_9"
		Me.ToolTip1.SetToolTip(Me._Label61_9, resources.GetString("_Label61_9.ToolTip"))
		'
		'_Label54_10
		'
		resources.ApplyResources(Me._Label54_10, "_Label54_10")
		Me._Label54_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_10, CType(10, Short))
		Me._Label54_10.Name = "_Label54_10"
		Me.ToolTip1.SetToolTip(Me._Label54_10, resources.GetString("_Label54_10.ToolTip"))
		'
		'_Label54_8
		'
		resources.ApplyResources(Me._Label54_8, "_Label54_8")
		Me._Label54_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_8, CType(8, Short))
		Me._Label54_8.Name = "_Label54_8"
		Me.ToolTip1.SetToolTip(Me._Label54_8, resources.GetString("_Label54_8.ToolTip"))
		'
		'_Label54_6
		'
		resources.ApplyResources(Me._Label54_6, "_Label54_6")
		Me._Label54_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_6, CType(6, Short))
		Me._Label54_6.Name = "_Label54_6"
		Me.ToolTip1.SetToolTip(Me._Label54_6, resources.GetString("_Label54_6.ToolTip"))
		'
		'_Label53_8
		'
		resources.ApplyResources(Me._Label53_8, "_Label53_8")
		Me._Label53_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.SetIndex(Me._Label53_8, CType(8, Short))
		Me._Label53_8.Name = "_Label53_8"
		Me.ToolTip1.SetToolTip(Me._Label53_8, resources.GetString("_Label53_8.ToolTip"))
		'
		'_Label53_6
		'
		resources.ApplyResources(Me._Label53_6, "_Label53_6")
		Me._Label53_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.SetIndex(Me._Label53_6, CType(6, Short))
		Me._Label53_6.Name = "_Label53_6"
		Me.ToolTip1.SetToolTip(Me._Label53_6, resources.GetString("_Label53_6.ToolTip"))
		'
		'_Label61_1
		'
		resources.ApplyResources(Me._Label61_1, "_Label61_1")
		Me._Label61_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label61_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label61_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.SetIndex(Me._Label61_1, CType(1, Short))
		Me._Label61_1.Name = "_Label61_1"
		Me.ToolTip1.SetToolTip(Me._Label61_1, resources.GetString("_Label61_1.ToolTip"))
		'
		'_Label55_5
		'
		resources.ApplyResources(Me._Label55_5, "_Label55_5")
		Me._Label55_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.SetIndex(Me._Label55_5, CType(5, Short))
		Me._Label55_5.Name = "_Label55_5"
		Me.ToolTip1.SetToolTip(Me._Label55_5, resources.GetString("_Label55_5.ToolTip"))
		'
		'_Label54_5
		'
		resources.ApplyResources(Me._Label54_5, "_Label54_5")
		Me._Label54_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_5, CType(5, Short))
		Me._Label54_5.Name = "_Label54_5"
		Me.ToolTip1.SetToolTip(Me._Label54_5, resources.GetString("_Label54_5.ToolTip"))
		'
		'_Label53_5
		'
		resources.ApplyResources(Me._Label53_5, "_Label53_5")
		Me._Label53_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.SetIndex(Me._Label53_5, CType(5, Short))
		Me._Label53_5.Name = "_Label53_5"
		Me.ToolTip1.SetToolTip(Me._Label53_5, resources.GetString("_Label53_5.ToolTip"))
		'
		'_Label52_5
		'
		resources.ApplyResources(Me._Label52_5, "_Label52_5")
		Me._Label52_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.SetIndex(Me._Label52_5, CType(5, Short))
		Me._Label52_5.Name = "_Label52_5"
		Me.ToolTip1.SetToolTip(Me._Label52_5, resources.GetString("_Label52_5.ToolTip"))
		'
		'_Label55_1
		'
		resources.ApplyResources(Me._Label55_1, "_Label55_1")
		Me._Label55_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.SetIndex(Me._Label55_1, CType(1, Short))
		Me._Label55_1.Name = "_Label55_1"
		Me.ToolTip1.SetToolTip(Me._Label55_1, resources.GetString("_Label55_1.ToolTip"))
		'
		'_Label54_1
		'
		resources.ApplyResources(Me._Label54_1, "_Label54_1")
		Me._Label54_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_1, CType(1, Short))
		Me._Label54_1.Name = "_Label54_1"
		Me.ToolTip1.SetToolTip(Me._Label54_1, resources.GetString("_Label54_1.ToolTip"))
		'
		'_Label53_1
		'
		resources.ApplyResources(Me._Label53_1, "_Label53_1")
		Me._Label53_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.SetIndex(Me._Label53_1, CType(1, Short))
		Me._Label53_1.Name = "_Label53_1"
		Me.ToolTip1.SetToolTip(Me._Label53_1, resources.GetString("_Label53_1.ToolTip"))
		'
		'_Label52_1
		'
		resources.ApplyResources(Me._Label52_1, "_Label52_1")
		Me._Label52_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.SetIndex(Me._Label52_1, CType(1, Short))
		Me._Label52_1.Name = "_Label52_1"
		Me.ToolTip1.SetToolTip(Me._Label52_1, resources.GetString("_Label52_1.ToolTip"))
		'
		'_Label51_1
		'
		resources.ApplyResources(Me._Label51_1, "_Label51_1")
		Me._Label51_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.SetIndex(Me._Label51_1, CType(1, Short))
		Me._Label51_1.Name = "_Label51_1"
		Me.ToolTip1.SetToolTip(Me._Label51_1, resources.GetString("_Label51_1.ToolTip"))
		'
		'_Label51_5
		'
		resources.ApplyResources(Me._Label51_5, "_Label51_5")
		Me._Label51_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.SetIndex(Me._Label51_5, CType(5, Short))
		Me._Label51_5.Name = "_Label51_5"
		Me.ToolTip1.SetToolTip(Me._Label51_5, resources.GetString("_Label51_5.ToolTip"))
		'
		'_Label40_1
		'
		resources.ApplyResources(Me._Label40_1, "_Label40_1")
		Me._Label40_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label40_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label40_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.SetIndex(Me._Label40_1, CType(1, Short))
		Me._Label40_1.Name = "_Label40_1"
		Me.ToolTip1.SetToolTip(Me._Label40_1, resources.GetString("_Label40_1.ToolTip"))
		'
		'_Label30_1
		'
		resources.ApplyResources(Me._Label30_1, "_Label30_1")
		Me._Label30_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label30_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label30_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.SetIndex(Me._Label30_1, CType(1, Short))
		Me._Label30_1.Name = "_Label30_1"
		Me.ToolTip1.SetToolTip(Me._Label30_1, resources.GetString("_Label30_1.ToolTip"))
		'
		'_Label20_1
		'
		resources.ApplyResources(Me._Label20_1, "_Label20_1")
		Me._Label20_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.SetIndex(Me._Label20_1, CType(1, Short))
		Me._Label20_1.Name = "_Label20_1"
		Me.ToolTip1.SetToolTip(Me._Label20_1, resources.GetString("_Label20_1.ToolTip"))
		'
		'_Label10_1
		'
		resources.ApplyResources(Me._Label10_1, "_Label10_1")
		Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
		Me._Label10_1.Name = "_Label10_1"
		Me.ToolTip1.SetToolTip(Me._Label10_1, resources.GetString("_Label10_1.ToolTip"))
		'
		'_Label20_0
		'
		resources.ApplyResources(Me._Label20_0, "_Label20_0")
		Me._Label20_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.SetIndex(Me._Label20_0, CType(0, Short))
		Me._Label20_0.Name = "_Label20_0"
		Me.ToolTip1.SetToolTip(Me._Label20_0, resources.GetString("_Label20_0.ToolTip"))
		'
		'_Label40_2
		'
		resources.ApplyResources(Me._Label40_2, "_Label40_2")
		Me._Label40_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label40_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label40_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.SetIndex(Me._Label40_2, CType(2, Short))
		Me._Label40_2.Name = "_Label40_2"
		Me.ToolTip1.SetToolTip(Me._Label40_2, resources.GetString("_Label40_2.ToolTip"))
		'
		'Label1
		'
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Name = "Label1"
		Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
		'
		'_Label40_0
		'
		resources.ApplyResources(Me._Label40_0, "_Label40_0")
		Me._Label40_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label40_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label40_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.SetIndex(Me._Label40_0, CType(0, Short))
		Me._Label40_0.Name = "_Label40_0"
		Me.ToolTip1.SetToolTip(Me._Label40_0, resources.GetString("_Label40_0.ToolTip"))
		'
		'_Label30_2
		'
		resources.ApplyResources(Me._Label30_2, "_Label30_2")
		Me._Label30_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label30_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label30_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.SetIndex(Me._Label30_2, CType(2, Short))
		Me._Label30_2.Name = "_Label30_2"
		Me.ToolTip1.SetToolTip(Me._Label30_2, resources.GetString("_Label30_2.ToolTip"))
		'
		'_Label30_0
		'
		resources.ApplyResources(Me._Label30_0, "_Label30_0")
		Me._Label30_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label30_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label30_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.SetIndex(Me._Label30_0, CType(0, Short))
		Me._Label30_0.Name = "_Label30_0"
		Me.ToolTip1.SetToolTip(Me._Label30_0, resources.GetString("_Label30_0.ToolTip"))
		'
		'_Label10_0
		'
		resources.ApplyResources(Me._Label10_0, "_Label10_0")
		Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
		Me._Label10_0.Name = "_Label10_0"
		Me.ToolTip1.SetToolTip(Me._Label10_0, resources.GetString("_Label10_0.ToolTip"))
		'
		'_Label10_2
		'
		resources.ApplyResources(Me._Label10_2, "_Label10_2")
		Me._Label10_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
		Me._Label10_2.Name = "_Label10_2"
		Me.ToolTip1.SetToolTip(Me._Label10_2, resources.GetString("_Label10_2.ToolTip"))
		'
		'_Label20_2
		'
		resources.ApplyResources(Me._Label20_2, "_Label20_2")
		Me._Label20_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.SetIndex(Me._Label20_2, CType(2, Short))
		Me._Label20_2.Name = "_Label20_2"
		Me.ToolTip1.SetToolTip(Me._Label20_2, resources.GetString("_Label20_2.ToolTip"))
		'
		'_Label62_2
		'
		resources.ApplyResources(Me._Label62_2, "_Label62_2")
		Me._Label62_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label62_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label62_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label62.SetIndex(Me._Label62_2, CType(2, Short))
		Me._Label62_2.Name = "_Label62_2"
		Me.ToolTip1.SetToolTip(Me._Label62_2, resources.GetString("_Label62_2.ToolTip"))
		'
		'_Label62_1
		'
		resources.ApplyResources(Me._Label62_1, "_Label62_1")
		Me._Label62_1.BackColor = System.Drawing.Color.Transparent
		Me._Label62_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label62_1.ForeColor = System.Drawing.Color.Blue
		Me.Label62.SetIndex(Me._Label62_1, CType(1, Short))
		Me._Label62_1.Name = "_Label62_1"
		Me.ToolTip1.SetToolTip(Me._Label62_1, resources.GetString("_Label62_1.ToolTip"))
		'
		'_Label61_4
		'
		resources.ApplyResources(Me._Label61_4, "_Label61_4")
		Me._Label61_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label61_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label61_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.SetIndex(Me._Label61_4, CType(4, Short))
		Me._Label61_4.Name = "_Label61_4"
		Me.ToolTip1.SetToolTip(Me._Label61_4, resources.GetString("_Label61_4.ToolTip"))
		'
		'_Label61_3
		'
		resources.ApplyResources(Me._Label61_3, "_Label61_3")
		Me._Label61_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label61_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label61_3.ForeColor = System.Drawing.Color.Blue
		Me.Label61.SetIndex(Me._Label61_3, CType(3, Short))
		Me._Label61_3.Name = "_Label61_3"
		Me.ToolTip1.SetToolTip(Me._Label61_3, resources.GetString("_Label61_3.ToolTip"))
		'
		'_Label55_4
		'
		resources.ApplyResources(Me._Label55_4, "_Label55_4")
		Me._Label55_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.SetIndex(Me._Label55_4, CType(4, Short))
		Me._Label55_4.Name = "_Label55_4"
		Me.ToolTip1.SetToolTip(Me._Label55_4, resources.GetString("_Label55_4.ToolTip"))
		'
		'_Label54_4
		'
		resources.ApplyResources(Me._Label54_4, "_Label54_4")
		Me._Label54_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_4, CType(4, Short))
		Me._Label54_4.Name = "_Label54_4"
		Me.ToolTip1.SetToolTip(Me._Label54_4, resources.GetString("_Label54_4.ToolTip"))
		'
		'_Label53_4
		'
		resources.ApplyResources(Me._Label53_4, "_Label53_4")
		Me._Label53_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.SetIndex(Me._Label53_4, CType(4, Short))
		Me._Label53_4.Name = "_Label53_4"
		Me.ToolTip1.SetToolTip(Me._Label53_4, resources.GetString("_Label53_4.ToolTip"))
		'
		'_Label52_4
		'
		resources.ApplyResources(Me._Label52_4, "_Label52_4")
		Me._Label52_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.SetIndex(Me._Label52_4, CType(4, Short))
		Me._Label52_4.Name = "_Label52_4"
		Me.ToolTip1.SetToolTip(Me._Label52_4, resources.GetString("_Label52_4.ToolTip"))
		'
		'_Label55_3
		'
		resources.ApplyResources(Me._Label55_3, "_Label55_3")
		Me._Label55_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_3.ForeColor = System.Drawing.Color.Blue
		Me.Label55.SetIndex(Me._Label55_3, CType(3, Short))
		Me._Label55_3.Name = "_Label55_3"
		Me.ToolTip1.SetToolTip(Me._Label55_3, resources.GetString("_Label55_3.ToolTip"))
		'
		'_Label54_3
		'
		resources.ApplyResources(Me._Label54_3, "_Label54_3")
		Me._Label54_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_3.ForeColor = System.Drawing.Color.Blue
		Me.Label54.SetIndex(Me._Label54_3, CType(3, Short))
		Me._Label54_3.Name = "_Label54_3"
		Me.ToolTip1.SetToolTip(Me._Label54_3, resources.GetString("_Label54_3.ToolTip"))
		'
		'_Label53_3
		'
		resources.ApplyResources(Me._Label53_3, "_Label53_3")
		Me._Label53_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_3.ForeColor = System.Drawing.Color.Blue
		Me.Label53.SetIndex(Me._Label53_3, CType(3, Short))
		Me._Label53_3.Name = "_Label53_3"
		Me.ToolTip1.SetToolTip(Me._Label53_3, resources.GetString("_Label53_3.ToolTip"))
		'
		'_Label52_3
		'
		resources.ApplyResources(Me._Label52_3, "_Label52_3")
		Me._Label52_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_3.ForeColor = System.Drawing.Color.Blue
		Me.Label52.SetIndex(Me._Label52_3, CType(3, Short))
		Me._Label52_3.Name = "_Label52_3"
		Me.ToolTip1.SetToolTip(Me._Label52_3, resources.GetString("_Label52_3.ToolTip"))
		'
		'_Label51_4
		'
		resources.ApplyResources(Me._Label51_4, "_Label51_4")
		Me._Label51_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.SetIndex(Me._Label51_4, CType(4, Short))
		Me._Label51_4.Name = "_Label51_4"
		Me.ToolTip1.SetToolTip(Me._Label51_4, resources.GetString("_Label51_4.ToolTip"))
		'
		'_Label51_3
		'
		resources.ApplyResources(Me._Label51_3, "_Label51_3")
		Me._Label51_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_3.ForeColor = System.Drawing.Color.Blue
		Me.Label51.SetIndex(Me._Label51_3, CType(3, Short))
		Me._Label51_3.Name = "_Label51_3"
		Me.ToolTip1.SetToolTip(Me._Label51_3, resources.GetString("_Label51_3.ToolTip"))
		'
		'_Label62_0
		'
		resources.ApplyResources(Me._Label62_0, "_Label62_0")
		Me._Label62_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label62_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label62_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label62.SetIndex(Me._Label62_0, CType(0, Short))
		Me._Label62_0.Name = "_Label62_0"
		Me.ToolTip1.SetToolTip(Me._Label62_0, resources.GetString("_Label62_0.ToolTip"))
		'
		'_Label61_2
		'
		resources.ApplyResources(Me._Label61_2, "_Label61_2")
		Me._Label61_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label61_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label61_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.SetIndex(Me._Label61_2, CType(2, Short))
		Me._Label61_2.Name = "_Label61_2"
		Me.ToolTip1.SetToolTip(Me._Label61_2, resources.GetString("_Label61_2.ToolTip"))
		'
		'_Label61_0
		'
		resources.ApplyResources(Me._Label61_0, "_Label61_0")
		Me._Label61_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label61_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label61_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.SetIndex(Me._Label61_0, CType(0, Short))
		Me._Label61_0.Name = "_Label61_0"
		Me.ToolTip1.SetToolTip(Me._Label61_0, resources.GetString("_Label61_0.ToolTip"))
		'
		'_Label50_1
		'
		resources.ApplyResources(Me._Label50_1, "_Label50_1")
		Me._Label50_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label50_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label50_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.SetIndex(Me._Label50_1, CType(1, Short))
		Me._Label50_1.Name = "_Label50_1"
		Me.ToolTip1.SetToolTip(Me._Label50_1, resources.GetString("_Label50_1.ToolTip"))
		'
		'_Label55_10
		'
		resources.ApplyResources(Me._Label55_10, "_Label55_10")
		Me._Label55_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.SetIndex(Me._Label55_10, CType(10, Short))
		Me._Label55_10.Name = "_Label55_10"
		Me.ToolTip1.SetToolTip(Me._Label55_10, resources.GetString("_Label55_10.ToolTip"))
		'
		'_Label55_9
		'
		resources.ApplyResources(Me._Label55_9, "_Label55_9")
		Me._Label55_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_9.ForeColor = System.Drawing.Color.Blue
		Me.Label55.SetIndex(Me._Label55_9, CType(9, Short))
		Me._Label55_9.Name = "_Label55_9"
		Me.ToolTip1.SetToolTip(Me._Label55_9, resources.GetString("_Label55_9.ToolTip"))
		'
		'_Label54_9
		'
		resources.ApplyResources(Me._Label54_9, "_Label54_9")
		Me._Label54_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_9.ForeColor = System.Drawing.Color.Blue
		Me.Label54.SetIndex(Me._Label54_9, CType(9, Short))
		Me._Label54_9.Name = "_Label54_9"
		Me.ToolTip1.SetToolTip(Me._Label54_9, resources.GetString("_Label54_9.ToolTip"))
		'
		'_Label53_10
		'
		resources.ApplyResources(Me._Label53_10, "_Label53_10")
		Me._Label53_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.SetIndex(Me._Label53_10, CType(10, Short))
		Me._Label53_10.Name = "_Label53_10"
		Me.ToolTip1.SetToolTip(Me._Label53_10, resources.GetString("_Label53_10.ToolTip"))
		'
		'_Label53_9
		'
		resources.ApplyResources(Me._Label53_9, "_Label53_9")
		Me._Label53_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_9.ForeColor = System.Drawing.Color.Blue
		Me.Label53.SetIndex(Me._Label53_9, CType(9, Short))
		Me._Label53_9.Name = "_Label53_9"
		Me.ToolTip1.SetToolTip(Me._Label53_9, resources.GetString("_Label53_9.ToolTip"))
		'
		'_Label52_9
		'
		resources.ApplyResources(Me._Label52_9, "_Label52_9")
		Me._Label52_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_9.ForeColor = System.Drawing.Color.Blue
		Me.Label52.SetIndex(Me._Label52_9, CType(9, Short))
		Me._Label52_9.Name = "_Label52_9"
		Me.ToolTip1.SetToolTip(Me._Label52_9, resources.GetString("_Label52_9.ToolTip"))
		'
		'_Label52_10
		'
		resources.ApplyResources(Me._Label52_10, "_Label52_10")
		Me._Label52_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.SetIndex(Me._Label52_10, CType(10, Short))
		Me._Label52_10.Name = "_Label52_10"
		Me.ToolTip1.SetToolTip(Me._Label52_10, resources.GetString("_Label52_10.ToolTip"))
		'
		'_Label51_10
		'
		resources.ApplyResources(Me._Label51_10, "_Label51_10")
		Me._Label51_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.SetIndex(Me._Label51_10, CType(10, Short))
		Me._Label51_10.Name = "_Label51_10"
		Me.ToolTip1.SetToolTip(Me._Label51_10, resources.GetString("_Label51_10.ToolTip"))
		'
		'_Label51_9
		'
		resources.ApplyResources(Me._Label51_9, "_Label51_9")
		Me._Label51_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_9.ForeColor = System.Drawing.Color.Blue
		Me.Label51.SetIndex(Me._Label51_9, CType(9, Short))
		Me._Label51_9.Name = "_Label51_9"
		Me.ToolTip1.SetToolTip(Me._Label51_9, resources.GetString("_Label51_9.ToolTip"))
		'
		'_Label50_5
		'
		resources.ApplyResources(Me._Label50_5, "_Label50_5")
		Me._Label50_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label50_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label50_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.SetIndex(Me._Label50_5, CType(5, Short))
		Me._Label50_5.Name = "_Label50_5"
		Me.ToolTip1.SetToolTip(Me._Label50_5, resources.GetString("_Label50_5.ToolTip"))
		'
		'_Label50_2
		'
		resources.ApplyResources(Me._Label50_2, "_Label50_2")
		Me._Label50_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label50_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label50_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.SetIndex(Me._Label50_2, CType(2, Short))
		Me._Label50_2.Name = "_Label50_2"
		Me.ToolTip1.SetToolTip(Me._Label50_2, resources.GetString("_Label50_2.ToolTip"))
		'
		'_Label55_6
		'
		resources.ApplyResources(Me._Label55_6, "_Label55_6")
		Me._Label55_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.SetIndex(Me._Label55_6, CType(6, Short))
		Me._Label55_6.Name = "_Label55_6"
		Me.ToolTip1.SetToolTip(Me._Label55_6, resources.GetString("_Label55_6.ToolTip"))
		'
		'_Label54_11
		'
		resources.ApplyResources(Me._Label54_11, "_Label54_11")
		Me._Label54_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_11, CType(11, Short))
		Me._Label54_11.Name = "_Label54_11"
		Me.ToolTip1.SetToolTip(Me._Label54_11, resources.GetString("_Label54_11.ToolTip"))
		'
		'_Label55_8
		'
		resources.ApplyResources(Me._Label55_8, "_Label55_8")
		Me._Label55_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.SetIndex(Me._Label55_8, CType(8, Short))
		Me._Label55_8.Name = "_Label55_8"
		Me.ToolTip1.SetToolTip(Me._Label55_8, resources.GetString("_Label55_8.ToolTip"))
		'
		'Label60
		'
		resources.ApplyResources(Me.Label60, "Label60")
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Name = "Label60"
		Me.ToolTip1.SetToolTip(Me.Label60, resources.GetString("Label60.ToolTip"))
		'
		'_Label55_2
		'
		resources.ApplyResources(Me._Label55_2, "_Label55_2")
		Me._Label55_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.SetIndex(Me._Label55_2, CType(2, Short))
		Me._Label55_2.Name = "_Label55_2"
		Me.ToolTip1.SetToolTip(Me._Label55_2, resources.GetString("_Label55_2.ToolTip"))
		'
		'_Label50_0
		'
		resources.ApplyResources(Me._Label50_0, "_Label50_0")
		Me._Label50_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label50_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label50_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.SetIndex(Me._Label50_0, CType(0, Short))
		Me._Label50_0.Name = "_Label50_0"
		Me.ToolTip1.SetToolTip(Me._Label50_0, resources.GetString("_Label50_0.ToolTip"))
		'
		'_Label51_2
		'
		resources.ApplyResources(Me._Label51_2, "_Label51_2")
		Me._Label51_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.SetIndex(Me._Label51_2, CType(2, Short))
		Me._Label51_2.Name = "_Label51_2"
		Me.ToolTip1.SetToolTip(Me._Label51_2, resources.GetString("_Label51_2.ToolTip"))
		'
		'_Label52_2
		'
		resources.ApplyResources(Me._Label52_2, "_Label52_2")
		Me._Label52_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.SetIndex(Me._Label52_2, CType(2, Short))
		Me._Label52_2.Name = "_Label52_2"
		Me.ToolTip1.SetToolTip(Me._Label52_2, resources.GetString("_Label52_2.ToolTip"))
		'
		'_Label53_2
		'
		resources.ApplyResources(Me._Label53_2, "_Label53_2")
		Me._Label53_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.SetIndex(Me._Label53_2, CType(2, Short))
		Me._Label53_2.Name = "_Label53_2"
		Me.ToolTip1.SetToolTip(Me._Label53_2, resources.GetString("_Label53_2.ToolTip"))
		'
		'_Label54_2
		'
		resources.ApplyResources(Me._Label54_2, "_Label54_2")
		Me._Label54_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_2, CType(2, Short))
		Me._Label54_2.Name = "_Label54_2"
		Me.ToolTip1.SetToolTip(Me._Label54_2, resources.GetString("_Label54_2.ToolTip"))
		'
		'_Label52_6
		'
		resources.ApplyResources(Me._Label52_6, "_Label52_6")
		Me._Label52_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.SetIndex(Me._Label52_6, CType(6, Short))
		Me._Label52_6.Name = "_Label52_6"
		Me.ToolTip1.SetToolTip(Me._Label52_6, resources.GetString("_Label52_6.ToolTip"))
		'
		'_Label51_6
		'
		resources.ApplyResources(Me._Label51_6, "_Label51_6")
		Me._Label51_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.SetIndex(Me._Label51_6, CType(6, Short))
		Me._Label51_6.Name = "_Label51_6"
		Me.ToolTip1.SetToolTip(Me._Label51_6, resources.GetString("_Label51_6.ToolTip"))
		'
		'_Label50_3
		'
		resources.ApplyResources(Me._Label50_3, "_Label50_3")
		Me._Label50_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label50_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label50_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.SetIndex(Me._Label50_3, CType(3, Short))
		Me._Label50_3.Name = "_Label50_3"
		Me.ToolTip1.SetToolTip(Me._Label50_3, resources.GetString("_Label50_3.ToolTip"))
		'
		'_Label52_8
		'
		resources.ApplyResources(Me._Label52_8, "_Label52_8")
		Me._Label52_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.SetIndex(Me._Label52_8, CType(8, Short))
		Me._Label52_8.Name = "_Label52_8"
		Me.ToolTip1.SetToolTip(Me._Label52_8, resources.GetString("_Label52_8.ToolTip"))
		'
		'_Label51_8
		'
		resources.ApplyResources(Me._Label51_8, "_Label51_8")
		Me._Label51_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.SetIndex(Me._Label51_8, CType(8, Short))
		Me._Label51_8.Name = "_Label51_8"
		Me.ToolTip1.SetToolTip(Me._Label51_8, resources.GetString("_Label51_8.ToolTip"))
		'
		'_Label50_4
		'
		resources.ApplyResources(Me._Label50_4, "_Label50_4")
		Me._Label50_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label50_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label50_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.SetIndex(Me._Label50_4, CType(4, Short))
		Me._Label50_4.Name = "_Label50_4"
		Me.ToolTip1.SetToolTip(Me._Label50_4, resources.GetString("_Label50_4.ToolTip"))
		'
		'_Label51_7
		'
		resources.ApplyResources(Me._Label51_7, "_Label51_7")
		Me._Label51_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_7.ForeColor = System.Drawing.Color.Blue
		Me.Label51.SetIndex(Me._Label51_7, CType(7, Short))
		Me._Label51_7.Name = "_Label51_7"
		Me.ToolTip1.SetToolTip(Me._Label51_7, resources.GetString("_Label51_7.ToolTip"))
		'
		'_Label52_7
		'
		resources.ApplyResources(Me._Label52_7, "_Label52_7")
		Me._Label52_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_7.ForeColor = System.Drawing.Color.Blue
		Me.Label52.SetIndex(Me._Label52_7, CType(7, Short))
		Me._Label52_7.Name = "_Label52_7"
		Me.ToolTip1.SetToolTip(Me._Label52_7, resources.GetString("_Label52_7.ToolTip"))
		'
		'_Label53_7
		'
		resources.ApplyResources(Me._Label53_7, "_Label53_7")
		Me._Label53_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_7.ForeColor = System.Drawing.Color.Blue
		Me.Label53.SetIndex(Me._Label53_7, CType(7, Short))
		Me._Label53_7.Name = "_Label53_7"
		Me.ToolTip1.SetToolTip(Me._Label53_7, resources.GetString("_Label53_7.ToolTip"))
		'
		'_Label54_7
		'
		resources.ApplyResources(Me._Label54_7, "_Label54_7")
		Me._Label54_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_7.ForeColor = System.Drawing.Color.Blue
		Me.Label54.SetIndex(Me._Label54_7, CType(7, Short))
		Me._Label54_7.Name = "_Label54_7"
		Me.ToolTip1.SetToolTip(Me._Label54_7, resources.GetString("_Label54_7.ToolTip"))
		'
		'_Label55_7
		'
		resources.ApplyResources(Me._Label55_7, "_Label55_7")
		Me._Label55_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_7.ForeColor = System.Drawing.Color.Blue
		Me.Label55.SetIndex(Me._Label55_7, CType(7, Short))
		Me._Label55_7.Name = "_Label55_7"
		Me.ToolTip1.SetToolTip(Me._Label55_7, resources.GetString("_Label55_7.ToolTip"))
		'
		'_Label56_1
		'
		resources.ApplyResources(Me._Label56_1, "_Label56_1")
		Me._Label56_1.BackColor = System.Drawing.Color.Transparent
		Me._Label56_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label56_1.ForeColor = System.Drawing.Color.Blue
		Me.Label56.SetIndex(Me._Label56_1, CType(1, Short))
		Me._Label56_1.Name = "_Label56_1"
		Me.ToolTip1.SetToolTip(Me._Label56_1, resources.GetString("_Label56_1.ToolTip"))
		'
		'_Label56_2
		'
		resources.ApplyResources(Me._Label56_2, "_Label56_2")
		Me._Label56_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label56_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label56_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.SetIndex(Me._Label56_2, CType(2, Short))
		Me._Label56_2.Name = "_Label56_2"
		Me.ToolTip1.SetToolTip(Me._Label56_2, resources.GetString("_Label56_2.ToolTip"))
		'
		'_Label56_0
		'
		resources.ApplyResources(Me._Label56_0, "_Label56_0")
		Me._Label56_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label56_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label56_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.SetIndex(Me._Label56_0, CType(0, Short))
		Me._Label56_0.Name = "_Label56_0"
		Me.ToolTip1.SetToolTip(Me._Label56_0, resources.GetString("_Label56_0.ToolTip"))
		'
		'_Label53_0
		'
		resources.ApplyResources(Me._Label53_0, "_Label53_0")
		Me._Label53_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label53_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label53_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.SetIndex(Me._Label53_0, CType(0, Short))
		Me._Label53_0.Name = "_Label53_0"
		Me.ToolTip1.SetToolTip(Me._Label53_0, resources.GetString("_Label53_0.ToolTip"))
		'
		'_Label54_0
		'
		resources.ApplyResources(Me._Label54_0, "_Label54_0")
		Me._Label54_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label54_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label54_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.SetIndex(Me._Label54_0, CType(0, Short))
		Me._Label54_0.Name = "_Label54_0"
		Me.ToolTip1.SetToolTip(Me._Label54_0, resources.GetString("_Label54_0.ToolTip"))
		'
		'_Label55_0
		'
		resources.ApplyResources(Me._Label55_0, "_Label55_0")
		Me._Label55_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label55_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label55_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.SetIndex(Me._Label55_0, CType(0, Short))
		Me._Label55_0.Name = "_Label55_0"
		Me.ToolTip1.SetToolTip(Me._Label55_0, resources.GetString("_Label55_0.ToolTip"))
		'
		'_Label51_0
		'
		resources.ApplyResources(Me._Label51_0, "_Label51_0")
		Me._Label51_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label51_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label51_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.SetIndex(Me._Label51_0, CType(0, Short))
		Me._Label51_0.Name = "_Label51_0"
		Me.ToolTip1.SetToolTip(Me._Label51_0, resources.GetString("_Label51_0.ToolTip"))
		'
		'_Label52_0
		'
		resources.ApplyResources(Me._Label52_0, "_Label52_0")
		Me._Label52_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label52_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label52_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.SetIndex(Me._Label52_0, CType(0, Short))
		Me._Label52_0.Name = "_Label52_0"
		Me.ToolTip1.SetToolTip(Me._Label52_0, resources.GetString("_Label52_0.ToolTip"))
		'
		'Form32
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = False
		Me.Controls.Add(Me.Picture1)
		Me.Controls.Add(Me.Combo53)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me._Text61_2)
		Me.Controls.Add(Me._Text61_0)
		Me.Controls.Add(Me._Text55_1)
		Me.Controls.Add(Me._Text54_1)
		Me.Controls.Add(Me._Text53_1)
		Me.Controls.Add(Me._Text52_1)
		Me.Controls.Add(Me._Text51_1)
		Me.Controls.Add(Me._Text54_0)
		Me.Controls.Add(Me._Text55_0)
		Me.Controls.Add(Me._Text54_3)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me._Text51_0)
		Me.Controls.Add(Me._Text52_0)
		Me.Controls.Add(Me._Text53_0)
		Me.Controls.Add(Me._Text51_2)
		Me.Controls.Add(Me._Text52_2)
		Me.Controls.Add(Me._Text53_2)
		Me.Controls.Add(Me._Text54_2)
		Me.Controls.Add(Me._Text55_2)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me._Label61_10)
		Me.Controls.Add(Me._Label61_9)
		Me.Controls.Add(Me._Label54_10)
		Me.Controls.Add(Me._Label54_8)
		Me.Controls.Add(Me._Label54_6)
		Me.Controls.Add(Me._Label53_8)
		Me.Controls.Add(Me._Label53_6)
		Me.Controls.Add(Me._Label61_1)
		Me.Controls.Add(Me._Label55_5)
		Me.Controls.Add(Me._Label54_5)
		Me.Controls.Add(Me._Label53_5)
		Me.Controls.Add(Me._Label52_5)
		Me.Controls.Add(Me._Label55_1)
		Me.Controls.Add(Me._Label54_1)
		Me.Controls.Add(Me._Label53_1)
		Me.Controls.Add(Me._Label52_1)
		Me.Controls.Add(Me._Label51_1)
		Me.Controls.Add(Me._Label51_5)
		Me.Controls.Add(Me._Label40_1)
		Me.Controls.Add(Me._Label30_1)
		Me.Controls.Add(Me._Label20_1)
		Me.Controls.Add(Me._Label10_1)
		Me.Controls.Add(Me._Label20_0)
		Me.Controls.Add(Me._Label40_2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me._Label40_0)
		Me.Controls.Add(Me._Label30_2)
		Me.Controls.Add(Me._Label30_0)
		Me.Controls.Add(Me._Label10_0)
		Me.Controls.Add(Me._Label10_2)
		Me.Controls.Add(Me._Label20_2)
		Me.Controls.Add(Me._Label62_2)
		Me.Controls.Add(Me._Label62_1)
		Me.Controls.Add(Me._Label61_4)
		Me.Controls.Add(Me._Label61_3)
		Me.Controls.Add(Me._Label55_4)
		Me.Controls.Add(Me._Label54_4)
		Me.Controls.Add(Me._Label53_4)
		Me.Controls.Add(Me._Label52_4)
		Me.Controls.Add(Me._Label55_3)
		Me.Controls.Add(Me._Label54_3)
		Me.Controls.Add(Me._Label53_3)
		Me.Controls.Add(Me._Label52_3)
		Me.Controls.Add(Me._Label51_4)
		Me.Controls.Add(Me._Label51_3)
		Me.Controls.Add(Me._Label62_0)
		Me.Controls.Add(Me._Label61_2)
		Me.Controls.Add(Me._Label61_0)
		Me.Controls.Add(Me._Label50_1)
		Me.Controls.Add(Me._Label55_10)
		Me.Controls.Add(Me._Label55_9)
		Me.Controls.Add(Me._Label54_9)
		Me.Controls.Add(Me._Label53_10)
		Me.Controls.Add(Me._Label53_9)
		Me.Controls.Add(Me._Label52_9)
		Me.Controls.Add(Me._Label52_10)
		Me.Controls.Add(Me._Label51_10)
		Me.Controls.Add(Me._Label51_9)
		Me.Controls.Add(Me._Label50_5)
		Me.Controls.Add(Me._Label50_2)
		Me.Controls.Add(Me._Label55_6)
		Me.Controls.Add(Me._Label54_11)
		Me.Controls.Add(Me._Label55_8)
		Me.Controls.Add(Me.Label60)
		Me.Controls.Add(Me._Label55_2)
		Me.Controls.Add(Me._Label50_0)
		Me.Controls.Add(Me._Label51_2)
		Me.Controls.Add(Me._Label52_2)
		Me.Controls.Add(Me._Label53_2)
		Me.Controls.Add(Me._Label54_2)
		Me.Controls.Add(Me._Label52_6)
		Me.Controls.Add(Me._Label51_6)
		Me.Controls.Add(Me._Label50_3)
		Me.Controls.Add(Me._Label52_8)
		Me.Controls.Add(Me._Label51_8)
		Me.Controls.Add(Me._Label50_4)
		Me.Controls.Add(Me._Label51_7)
		Me.Controls.Add(Me._Label52_7)
		Me.Controls.Add(Me._Label53_7)
		Me.Controls.Add(Me._Label54_7)
		Me.Controls.Add(Me._Label55_7)
		Me.Controls.Add(Me._Label56_1)
		Me.Controls.Add(Me._Label56_2)
		Me.Controls.Add(Me._Label56_0)
		Me.Controls.Add(Me._Label53_0)
		Me.Controls.Add(Me._Label54_0)
		Me.Controls.Add(Me._Label55_0)
		Me.Controls.Add(Me._Label51_0)
		Me.Controls.Add(Me._Label52_0)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form32"
		Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text54, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text55, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text61, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
