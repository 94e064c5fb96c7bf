<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form34
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents _Text62_2 As Bemessen.TextBoxNumeric
	Public WithEvents _Text52_2 As Bemessen.TextBoxNumeric
	Public WithEvents _Text51_2 As Bemessen.TextBoxNumeric
	Public WithEvents _Text52_0 As Bemessen.TextBoxNumeric
	Public WithEvents _Text51_0 As Bemessen.TextBoxNumeric
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Option62 As System.Windows.Forms.RadioButton
	Public WithEvents Option61 As System.Windows.Forms.RadioButton
	Public WithEvents Check51 As System.Windows.Forms.CheckBox
	Public WithEvents Check52 As System.Windows.Forms.CheckBox
	Public WithEvents Check62 As System.Windows.Forms.CheckBox
	Public WithEvents Check61 As System.Windows.Forms.CheckBox
	Public WithEvents Check621 As System.Windows.Forms.CheckBox
	Public WithEvents Check611 As System.Windows.Forms.CheckBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _Text62_0 As Bemessen.TextBoxNumeric
	Public WithEvents _Text61_0 As Bemessen.TextBoxNumeric
	Public WithEvents _Text61_2 As Bemessen.TextBoxNumeric
	Public WithEvents Text1 As Bemessen.TextBoxNumeric
	Public WithEvents Text3 As Bemessen.TextBoxNumeric
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents _Label52_0 As System.Windows.Forms.Label
	Public WithEvents _Label51_0 As System.Windows.Forms.Label
	Public WithEvents _Label62_0 As System.Windows.Forms.Label
    Public WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label56_0 As System.Windows.Forms.Label
	Public WithEvents _Label56_2 As System.Windows.Forms.Label
	Public WithEvents _Label56_1 As System.Windows.Forms.Label
	Public WithEvents _Label52_7 As System.Windows.Forms.Label
	Public WithEvents _Label51_7 As System.Windows.Forms.Label
	Public WithEvents _Label50_4 As System.Windows.Forms.Label
	Public WithEvents _Label51_8 As System.Windows.Forms.Label
	Public WithEvents _Label52_8 As System.Windows.Forms.Label
	Public WithEvents _Label50_3 As System.Windows.Forms.Label
	Public WithEvents _Label52_2 As System.Windows.Forms.Label
	Public WithEvents _Label51_2 As System.Windows.Forms.Label
	Public WithEvents _Label50_0 As System.Windows.Forms.Label
	Public WithEvents _Label62_2 As System.Windows.Forms.Label
	Public WithEvents Label60 As System.Windows.Forms.Label
	Public WithEvents _Label50_5 As System.Windows.Forms.Label
	Public WithEvents _Label62_9 As System.Windows.Forms.Label
	Public WithEvents _Label62_10 As System.Windows.Forms.Label
	Public WithEvents _Label50_1 As System.Windows.Forms.Label
	Public WithEvents _Label61_0 As System.Windows.Forms.Label
	Public WithEvents _Label61_2 As System.Windows.Forms.Label
    Public WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label63_0 As System.Windows.Forms.Label
	Public WithEvents _Label63_1 As System.Windows.Forms.Label
	Public WithEvents _Label63_2 As System.Windows.Forms.Label
	Public WithEvents _Label10_2 As System.Windows.Forms.Label
	Public WithEvents _Label10_0 As System.Windows.Forms.Label
	Public WithEvents _Label30_0 As System.Windows.Forms.Label
	Public WithEvents _Label30_2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents _Label10_1 As System.Windows.Forms.Label
	Public WithEvents _Label30_1 As System.Windows.Forms.Label
	Public WithEvents _Label51_1 As System.Windows.Forms.Label
	Public WithEvents _Label52_1 As System.Windows.Forms.Label
	Public WithEvents _Label62_1 As System.Windows.Forms.Label
	Public WithEvents _Label61_1 As System.Windows.Forms.Label
	Public WithEvents _Label61_9 As System.Windows.Forms.Label
	Public WithEvents _Label61_10 As System.Windows.Forms.Label
	Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label30 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label50 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label51 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label52 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label56 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label61 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label62 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label63 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Text51 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text52 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text61 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text62 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form34))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Command2 = New System.Windows.Forms.Button()
        Me._Text62_2 = New Bemessen.TextBoxNumeric()
        Me._Text52_2 = New Bemessen.TextBoxNumeric()
        Me._Text51_2 = New Bemessen.TextBoxNumeric()
        Me._Text52_0 = New Bemessen.TextBoxNumeric()
        Me._Text51_0 = New Bemessen.TextBoxNumeric()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Option62 = New System.Windows.Forms.RadioButton()
        Me.Option61 = New System.Windows.Forms.RadioButton()
        Me.Check51 = New System.Windows.Forms.CheckBox()
        Me.Check52 = New System.Windows.Forms.CheckBox()
        Me.Check62 = New System.Windows.Forms.CheckBox()
        Me.Check61 = New System.Windows.Forms.CheckBox()
        Me.Check621 = New System.Windows.Forms.CheckBox()
        Me.Check611 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Command1 = New System.Windows.Forms.Button()
        Me._Text62_0 = New Bemessen.TextBoxNumeric()
        Me._Text61_0 = New Bemessen.TextBoxNumeric()
        Me._Text61_2 = New Bemessen.TextBoxNumeric()
        Me.Text1 = New Bemessen.TextBoxNumeric()
        Me.Text3 = New Bemessen.TextBoxNumeric()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me._Label52_0 = New System.Windows.Forms.Label()
        Me._Label51_0 = New System.Windows.Forms.Label()
        Me._Label62_0 = New System.Windows.Forms.Label()
        Me._Label56_0 = New System.Windows.Forms.Label()
        Me._Label56_2 = New System.Windows.Forms.Label()
        Me._Label56_1 = New System.Windows.Forms.Label()
        Me._Label52_7 = New System.Windows.Forms.Label()
        Me._Label51_7 = New System.Windows.Forms.Label()
        Me._Label50_4 = New System.Windows.Forms.Label()
        Me._Label51_8 = New System.Windows.Forms.Label()
        Me._Label52_8 = New System.Windows.Forms.Label()
        Me._Label50_3 = New System.Windows.Forms.Label()
        Me._Label52_2 = New System.Windows.Forms.Label()
        Me._Label51_2 = New System.Windows.Forms.Label()
        Me._Label50_0 = New System.Windows.Forms.Label()
        Me._Label62_2 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me._Label50_5 = New System.Windows.Forms.Label()
        Me._Label62_9 = New System.Windows.Forms.Label()
        Me._Label62_10 = New System.Windows.Forms.Label()
        Me._Label50_1 = New System.Windows.Forms.Label()
        Me._Label61_0 = New System.Windows.Forms.Label()
        Me._Label61_2 = New System.Windows.Forms.Label()
        Me._Label63_0 = New System.Windows.Forms.Label()
        Me._Label63_1 = New System.Windows.Forms.Label()
        Me._Label63_2 = New System.Windows.Forms.Label()
        Me._Label10_2 = New System.Windows.Forms.Label()
        Me._Label10_0 = New System.Windows.Forms.Label()
        Me._Label30_0 = New System.Windows.Forms.Label()
        Me._Label30_2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._Label10_1 = New System.Windows.Forms.Label()
        Me._Label30_1 = New System.Windows.Forms.Label()
        Me._Label51_1 = New System.Windows.Forms.Label()
        Me._Label52_1 = New System.Windows.Forms.Label()
        Me._Label62_1 = New System.Windows.Forms.Label()
        Me._Label61_1 = New System.Windows.Forms.Label()
        Me._Label61_9 = New System.Windows.Forms.Label()
        Me._Label61_10 = New System.Windows.Forms.Label()
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label30 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label50 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label51 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label52 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label56 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label61 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label62 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label63 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Text51 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text52 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text61 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text62 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Frame1.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line2, Me.Line1, Me.Line3, Me.Line4})
        Me.ShapeContainer1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ShapeContainer1, resources.GetString("ShapeContainer1.ToolTip"))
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
        'Line3
        '
        resources.ApplyResources(Me.Line3, "Line3")
        Me.Line3.Name = "Line3"
        '
        'Line4
        '
        resources.ApplyResources(Me.Line4, "Line4")
        Me.Line4.Name = "Line4"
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
        '_Text62_2
        '
        Me._Text62_2.AcceptsReturn = True
        resources.ApplyResources(Me._Text62_2, "_Text62_2")
        Me._Text62_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Text62_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text62_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text62.SetIndex(Me._Text62_2, CType(2, Short))
        Me._Text62_2.Name = "_Text62_2"
        Me.ToolTip1.SetToolTip(Me._Text62_2, resources.GetString("_Text62_2.ToolTip"))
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
        '_Text51_2
        '
        Me._Text51_2.AcceptsReturn = True
        resources.ApplyResources(Me._Text51_2, "_Text51_2")
        Me._Text51_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Text51_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text51_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text51.SetIndex(Me._Text51_2, CType(2, Short))
        Me._Text51_2.Name = "_Text51_2"
        Me.ToolTip1.SetToolTip(Me._Text51_2, resources.GetString("_Text51_2.ToolTip"))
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
        '_Text51_0
        '
        Me._Text51_0.AcceptsReturn = True
        resources.ApplyResources(Me._Text51_0, "_Text51_0")
        Me._Text51_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Text51_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text51_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text51.SetIndex(Me._Text51_0, CType(0, Short))
        Me._Text51_0.Name = "_Text51_0"
        Me.ToolTip1.SetToolTip(Me._Text51_0, resources.GetString("_Text51_0.ToolTip"))
        '
        'Frame1
        '
        resources.ApplyResources(Me.Frame1, "Frame1")
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Option62)
        Me.Frame1.Controls.Add(Me.Option61)
        Me.Frame1.Controls.Add(Me.Check51)
        Me.Frame1.Controls.Add(Me.Check52)
        Me.Frame1.Controls.Add(Me.Check62)
        Me.Frame1.Controls.Add(Me.Check61)
        Me.Frame1.Controls.Add(Me.Check621)
        Me.Frame1.Controls.Add(Me.Check611)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Name = "Frame1"
        Me.Frame1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame1, resources.GetString("Frame1.ToolTip"))
        '
        'Option62
        '
        resources.ApplyResources(Me.Option62, "Option62")
        Me.Option62.BackColor = System.Drawing.SystemColors.Control
        Me.Option62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option62.Name = "Option62"
        Me.Option62.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option62, resources.GetString("Option62.ToolTip"))
        Me.Option62.UseVisualStyleBackColor = False
        '
        'Option61
        '
        resources.ApplyResources(Me.Option61, "Option61")
        Me.Option61.BackColor = System.Drawing.SystemColors.Control
        Me.Option61.Checked = True
        Me.Option61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option61.Name = "Option61"
        Me.Option61.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Option61, resources.GetString("Option61.ToolTip"))
        Me.Option61.UseVisualStyleBackColor = False
        '
        'Check51
        '
        resources.ApplyResources(Me.Check51, "Check51")
        Me.Check51.BackColor = System.Drawing.SystemColors.Control
        Me.Check51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check51.Name = "Check51"
        Me.ToolTip1.SetToolTip(Me.Check51, resources.GetString("Check51.ToolTip"))
        Me.Check51.UseVisualStyleBackColor = False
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
        'Check62
        '
        resources.ApplyResources(Me.Check62, "Check62")
        Me.Check62.BackColor = System.Drawing.SystemColors.Control
        Me.Check62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check62.Name = "Check62"
        Me.ToolTip1.SetToolTip(Me.Check62, resources.GetString("Check62.ToolTip"))
        Me.Check62.UseVisualStyleBackColor = False
        '
        'Check61
        '
        resources.ApplyResources(Me.Check61, "Check61")
        Me.Check61.BackColor = System.Drawing.SystemColors.Control
        Me.Check61.Checked = True
        Me.Check61.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check61.Name = "Check61"
        Me.ToolTip1.SetToolTip(Me.Check61, resources.GetString("Check61.ToolTip"))
        Me.Check61.UseVisualStyleBackColor = False
        '
        'Check621
        '
        resources.ApplyResources(Me.Check621, "Check621")
        Me.Check621.BackColor = System.Drawing.SystemColors.Control
        Me.Check621.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check621.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check621.Name = "Check621"
        Me.ToolTip1.SetToolTip(Me.Check621, resources.GetString("Check621.ToolTip"))
        Me.Check621.UseVisualStyleBackColor = False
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
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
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
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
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
        '_Text62_0
        '
        Me._Text62_0.AcceptsReturn = True
        resources.ApplyResources(Me._Text62_0, "_Text62_0")
        Me._Text62_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Text62_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text62_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text62.SetIndex(Me._Text62_0, CType(0, Short))
        Me._Text62_0.Name = "_Text62_0"
        Me.ToolTip1.SetToolTip(Me._Text62_0, resources.GetString("_Text62_0.ToolTip"))
        '
        '_Text61_0
        '
        Me._Text61_0.AcceptsReturn = True
        resources.ApplyResources(Me._Text61_0, "_Text61_0")
        Me._Text61_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text61_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text61_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text61.SetIndex(Me._Text61_0, CType(0, Short))
        Me._Text61_0.Name = "_Text61_0"
        Me.ToolTip1.SetToolTip(Me._Text61_0, resources.GetString("_Text61_0.ToolTip"))
        '
        '_Text61_2
        '
        Me._Text61_2.AcceptsReturn = True
        resources.ApplyResources(Me._Text61_2, "_Text61_2")
        Me._Text61_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text61_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text61_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text61.SetIndex(Me._Text61_2, CType(2, Short))
        Me._Text61_2.Name = "_Text61_2"
        Me.ToolTip1.SetToolTip(Me._Text61_2, resources.GetString("_Text61_2.ToolTip"))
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
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Name = "Label60"
        Me.ToolTip1.SetToolTip(Me.Label60, resources.GetString("Label60.ToolTip"))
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
        '_Label62_9
        '
        resources.ApplyResources(Me._Label62_9, "_Label62_9")
        Me._Label62_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label62_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label62_9.ForeColor = System.Drawing.Color.Blue
        Me.Label62.SetIndex(Me._Label62_9, CType(9, Short))
        Me._Label62_9.Name = "_Label62_9"
        Me.ToolTip1.SetToolTip(Me._Label62_9, resources.GetString("_Label62_9.ToolTip"))
        '
        '_Label62_10
        '
        resources.ApplyResources(Me._Label62_10, "_Label62_10")
        Me._Label62_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label62_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label62_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.SetIndex(Me._Label62_10, CType(10, Short))
        Me._Label62_10.Name = "_Label62_10"
        Me.ToolTip1.SetToolTip(Me._Label62_10, resources.GetString("_Label62_10.ToolTip"))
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
        '_Label63_0
        '
        resources.ApplyResources(Me._Label63_0, "_Label63_0")
        Me._Label63_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label63_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label63_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.SetIndex(Me._Label63_0, CType(0, Short))
        Me._Label63_0.Name = "_Label63_0"
        Me.ToolTip1.SetToolTip(Me._Label63_0, resources.GetString("_Label63_0.ToolTip"))
        '
        '_Label63_1
        '
        resources.ApplyResources(Me._Label63_1, "_Label63_1")
        Me._Label63_1.BackColor = System.Drawing.Color.Transparent
        Me._Label63_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label63_1.ForeColor = System.Drawing.Color.Blue
        Me.Label63.SetIndex(Me._Label63_1, CType(1, Short))
        Me._Label63_1.Name = "_Label63_1"
        Me.ToolTip1.SetToolTip(Me._Label63_1, resources.GetString("_Label63_1.ToolTip"))
        '
        '_Label63_2
        '
        resources.ApplyResources(Me._Label63_2, "_Label63_2")
        Me._Label63_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label63_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label63_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.SetIndex(Me._Label63_2, CType(2, Short))
        Me._Label63_2.Name = "_Label63_2"
        Me.ToolTip1.SetToolTip(Me._Label63_2, resources.GetString("_Label63_2.ToolTip"))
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
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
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
        '_Label62_1
        '
        resources.ApplyResources(Me._Label62_1, "_Label62_1")
        Me._Label62_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label62_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label62_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.SetIndex(Me._Label62_1, CType(1, Short))
        Me._Label62_1.Name = "_Label62_1"
        Me.ToolTip1.SetToolTip(Me._Label62_1, resources.GetString("_Label62_1.ToolTip"))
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
        'Form34
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = False
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me._Text62_2)
        Me.Controls.Add(Me._Text52_2)
        Me.Controls.Add(Me._Text51_2)
        Me.Controls.Add(Me._Text52_0)
        Me.Controls.Add(Me._Text51_0)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._Text62_0)
        Me.Controls.Add(Me._Text61_0)
        Me.Controls.Add(Me._Text61_2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me._Label52_0)
        Me.Controls.Add(Me._Label51_0)
        Me.Controls.Add(Me._Label62_0)
        Me.Controls.Add(Me._Label56_0)
        Me.Controls.Add(Me._Label56_2)
        Me.Controls.Add(Me._Label56_1)
        Me.Controls.Add(Me._Label52_7)
        Me.Controls.Add(Me._Label51_7)
        Me.Controls.Add(Me._Label50_4)
        Me.Controls.Add(Me._Label51_8)
        Me.Controls.Add(Me._Label52_8)
        Me.Controls.Add(Me._Label50_3)
        Me.Controls.Add(Me._Label52_2)
        Me.Controls.Add(Me._Label51_2)
        Me.Controls.Add(Me._Label50_0)
        Me.Controls.Add(Me._Label62_2)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me._Label50_5)
        Me.Controls.Add(Me._Label62_9)
        Me.Controls.Add(Me._Label62_10)
        Me.Controls.Add(Me._Label50_1)
        Me.Controls.Add(Me._Label61_0)
        Me.Controls.Add(Me._Label61_2)
        Me.Controls.Add(Me._Label63_0)
        Me.Controls.Add(Me._Label63_1)
        Me.Controls.Add(Me._Label63_2)
        Me.Controls.Add(Me._Label10_2)
        Me.Controls.Add(Me._Label10_0)
        Me.Controls.Add(Me._Label30_0)
        Me.Controls.Add(Me._Label30_2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._Label10_1)
        Me.Controls.Add(Me._Label30_1)
        Me.Controls.Add(Me._Label51_1)
        Me.Controls.Add(Me._Label52_1)
        Me.Controls.Add(Me._Label62_1)
        Me.Controls.Add(Me._Label61_1)
        Me.Controls.Add(Me._Label61_9)
        Me.Controls.Add(Me._Label61_10)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form34"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Frame1.ResumeLayout(False)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
