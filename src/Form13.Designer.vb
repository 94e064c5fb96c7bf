<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents Text11 As System.Windows.Forms.TextBox
	Public WithEvents Text12 As System.Windows.Forms.TextBox
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Text13 As System.Windows.Forms.TextBox
	Public WithEvents Text14 As System.Windows.Forms.TextBox
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label12_0 As System.Windows.Forms.Label
	Public WithEvents _Label11_0 As System.Windows.Forms.Label
	Public WithEvents _M_0 As System.Windows.Forms.Label
	Public WithEvents _Label6_0 As System.Windows.Forms.Label
	Public WithEvents _Label10_0 As System.Windows.Forms.Label
	Public WithEvents _Label13_0 As System.Windows.Forms.Label
	Public WithEvents _Frame1_0 As System.Windows.Forms.GroupBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Line4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
	Public WithEvents _Label17_9 As System.Windows.Forms.Label
	Public WithEvents _Label18_9 As System.Windows.Forms.Label
	Public WithEvents _Label19_9 As System.Windows.Forms.Label
	Public WithEvents _Label20_9 As System.Windows.Forms.Label
	Public WithEvents _Label21_9 As System.Windows.Forms.Label
	Public WithEvents _Label22_9 As System.Windows.Forms.Label
	Public WithEvents _Label23_9 As System.Windows.Forms.Label
	Public WithEvents _Label24_9 As System.Windows.Forms.Label
	Public WithEvents _Label25_9 As System.Windows.Forms.Label
	Public WithEvents _Label17_8 As System.Windows.Forms.Label
	Public WithEvents _Label18_8 As System.Windows.Forms.Label
	Public WithEvents _Label19_8 As System.Windows.Forms.Label
	Public WithEvents _Label20_8 As System.Windows.Forms.Label
	Public WithEvents _Label21_8 As System.Windows.Forms.Label
	Public WithEvents _Label22_8 As System.Windows.Forms.Label
	Public WithEvents _Label23_8 As System.Windows.Forms.Label
	Public WithEvents _Label24_8 As System.Windows.Forms.Label
	Public WithEvents _Label25_8 As System.Windows.Forms.Label
	Public WithEvents _Label17_7 As System.Windows.Forms.Label
	Public WithEvents _Label18_7 As System.Windows.Forms.Label
	Public WithEvents _Label19_7 As System.Windows.Forms.Label
	Public WithEvents _Label20_7 As System.Windows.Forms.Label
	Public WithEvents _Label21_7 As System.Windows.Forms.Label
	Public WithEvents _Label22_7 As System.Windows.Forms.Label
	Public WithEvents _Label23_7 As System.Windows.Forms.Label
	Public WithEvents _Label24_7 As System.Windows.Forms.Label
	Public WithEvents _Label25_7 As System.Windows.Forms.Label
	Public WithEvents _Label17_6 As System.Windows.Forms.Label
	Public WithEvents _Label18_6 As System.Windows.Forms.Label
	Public WithEvents _Label19_6 As System.Windows.Forms.Label
	Public WithEvents _Label20_6 As System.Windows.Forms.Label
	Public WithEvents _Label21_6 As System.Windows.Forms.Label
	Public WithEvents _Label22_6 As System.Windows.Forms.Label
	Public WithEvents _Label23_6 As System.Windows.Forms.Label
	Public WithEvents _Label24_6 As System.Windows.Forms.Label
	Public WithEvents _Label25_6 As System.Windows.Forms.Label
	Public WithEvents _Label17_5 As System.Windows.Forms.Label
	Public WithEvents _Label18_5 As System.Windows.Forms.Label
	Public WithEvents _Label19_5 As System.Windows.Forms.Label
	Public WithEvents _Label20_5 As System.Windows.Forms.Label
	Public WithEvents _Label21_5 As System.Windows.Forms.Label
	Public WithEvents _Label22_5 As System.Windows.Forms.Label
	Public WithEvents _Label23_5 As System.Windows.Forms.Label
	Public WithEvents _Label24_5 As System.Windows.Forms.Label
	Public WithEvents _Label25_5 As System.Windows.Forms.Label
	Public WithEvents _Label17_4 As System.Windows.Forms.Label
	Public WithEvents _Label18_4 As System.Windows.Forms.Label
	Public WithEvents _Label19_4 As System.Windows.Forms.Label
	Public WithEvents _Label20_4 As System.Windows.Forms.Label
	Public WithEvents _Label21_4 As System.Windows.Forms.Label
	Public WithEvents _Label22_4 As System.Windows.Forms.Label
	Public WithEvents _Label23_4 As System.Windows.Forms.Label
	Public WithEvents _Label24_4 As System.Windows.Forms.Label
	Public WithEvents _Label25_4 As System.Windows.Forms.Label
	Public WithEvents _Label17_3 As System.Windows.Forms.Label
	Public WithEvents _Label18_3 As System.Windows.Forms.Label
	Public WithEvents _Label19_3 As System.Windows.Forms.Label
	Public WithEvents _Label20_3 As System.Windows.Forms.Label
	Public WithEvents _Label21_3 As System.Windows.Forms.Label
	Public WithEvents _Label22_3 As System.Windows.Forms.Label
	Public WithEvents _Label23_3 As System.Windows.Forms.Label
	Public WithEvents _Label24_3 As System.Windows.Forms.Label
	Public WithEvents _Label25_3 As System.Windows.Forms.Label
	Public WithEvents _Label17_2 As System.Windows.Forms.Label
	Public WithEvents _Label18_2 As System.Windows.Forms.Label
	Public WithEvents _Label19_2 As System.Windows.Forms.Label
	Public WithEvents _Label20_2 As System.Windows.Forms.Label
	Public WithEvents _Label21_2 As System.Windows.Forms.Label
	Public WithEvents _Label22_2 As System.Windows.Forms.Label
	Public WithEvents _Label23_2 As System.Windows.Forms.Label
	Public WithEvents _Label24_2 As System.Windows.Forms.Label
	Public WithEvents _Label25_2 As System.Windows.Forms.Label
	Public WithEvents _Label17_1 As System.Windows.Forms.Label
	Public WithEvents _Label18_1 As System.Windows.Forms.Label
	Public WithEvents _Label19_1 As System.Windows.Forms.Label
	Public WithEvents _Label20_1 As System.Windows.Forms.Label
	Public WithEvents _Label21_1 As System.Windows.Forms.Label
	Public WithEvents _Label22_1 As System.Windows.Forms.Label
	Public WithEvents _Label23_1 As System.Windows.Forms.Label
	Public WithEvents _Label24_1 As System.Windows.Forms.Label
	Public WithEvents _Label25_1 As System.Windows.Forms.Label
	Public WithEvents _Label25_0 As System.Windows.Forms.Label
	Public WithEvents _Label24_0 As System.Windows.Forms.Label
	Public WithEvents _Label23_0 As System.Windows.Forms.Label
	Public WithEvents _Label22_0 As System.Windows.Forms.Label
	Public WithEvents _Label21_0 As System.Windows.Forms.Label
	Public WithEvents _Label20_0 As System.Windows.Forms.Label
	Public WithEvents _Label19_0 As System.Windows.Forms.Label
	Public WithEvents _Label18_0 As System.Windows.Forms.Label
	Public WithEvents _Label17_0 As System.Windows.Forms.Label
	Public WithEvents _Label16_9 As System.Windows.Forms.Label
	Public WithEvents _Label16_8 As System.Windows.Forms.Label
	Public WithEvents _Label16_7 As System.Windows.Forms.Label
	Public WithEvents _Label16_6 As System.Windows.Forms.Label
	Public WithEvents _Label16_5 As System.Windows.Forms.Label
	Public WithEvents _Label16_4 As System.Windows.Forms.Label
	Public WithEvents _Label16_3 As System.Windows.Forms.Label
	Public WithEvents _Label16_2 As System.Windows.Forms.Label
	Public WithEvents _Label16_1 As System.Windows.Forms.Label
	Public WithEvents _Label16_0 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label16 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label17 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label18 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label19 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label20 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label21 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label22 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label23 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label24 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label25 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents M As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape
		Me.Command2 = New System.Windows.Forms.Button
		Me._Frame1_0 = New System.Windows.Forms.GroupBox
		Me.Text11 = New System.Windows.Forms.TextBox
		Me.Text12 = New System.Windows.Forms.TextBox
		Me.Text10 = New System.Windows.Forms.TextBox
		Me.Text6 = New System.Windows.Forms.TextBox
		Me.Text13 = New System.Windows.Forms.TextBox
		Me.Text14 = New System.Windows.Forms.TextBox
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label12_0 = New System.Windows.Forms.Label
		Me._Label11_0 = New System.Windows.Forms.Label
		Me._M_0 = New System.Windows.Forms.Label
		Me._Label6_0 = New System.Windows.Forms.Label
		Me._Label10_0 = New System.Windows.Forms.Label
		Me._Label13_0 = New System.Windows.Forms.Label
		Me.Command1 = New System.Windows.Forms.Button
		Me._Label17_9 = New System.Windows.Forms.Label
		Me._Label18_9 = New System.Windows.Forms.Label
		Me._Label19_9 = New System.Windows.Forms.Label
		Me._Label20_9 = New System.Windows.Forms.Label
		Me._Label21_9 = New System.Windows.Forms.Label
		Me._Label22_9 = New System.Windows.Forms.Label
		Me._Label23_9 = New System.Windows.Forms.Label
		Me._Label24_9 = New System.Windows.Forms.Label
		Me._Label25_9 = New System.Windows.Forms.Label
		Me._Label17_8 = New System.Windows.Forms.Label
		Me._Label18_8 = New System.Windows.Forms.Label
		Me._Label19_8 = New System.Windows.Forms.Label
		Me._Label20_8 = New System.Windows.Forms.Label
		Me._Label21_8 = New System.Windows.Forms.Label
		Me._Label22_8 = New System.Windows.Forms.Label
		Me._Label23_8 = New System.Windows.Forms.Label
		Me._Label24_8 = New System.Windows.Forms.Label
		Me._Label25_8 = New System.Windows.Forms.Label
		Me._Label17_7 = New System.Windows.Forms.Label
		Me._Label18_7 = New System.Windows.Forms.Label
		Me._Label19_7 = New System.Windows.Forms.Label
		Me._Label20_7 = New System.Windows.Forms.Label
		Me._Label21_7 = New System.Windows.Forms.Label
		Me._Label22_7 = New System.Windows.Forms.Label
		Me._Label23_7 = New System.Windows.Forms.Label
		Me._Label24_7 = New System.Windows.Forms.Label
		Me._Label25_7 = New System.Windows.Forms.Label
		Me._Label17_6 = New System.Windows.Forms.Label
		Me._Label18_6 = New System.Windows.Forms.Label
		Me._Label19_6 = New System.Windows.Forms.Label
		Me._Label20_6 = New System.Windows.Forms.Label
		Me._Label21_6 = New System.Windows.Forms.Label
		Me._Label22_6 = New System.Windows.Forms.Label
		Me._Label23_6 = New System.Windows.Forms.Label
		Me._Label24_6 = New System.Windows.Forms.Label
		Me._Label25_6 = New System.Windows.Forms.Label
		Me._Label17_5 = New System.Windows.Forms.Label
		Me._Label18_5 = New System.Windows.Forms.Label
		Me._Label19_5 = New System.Windows.Forms.Label
		Me._Label20_5 = New System.Windows.Forms.Label
		Me._Label21_5 = New System.Windows.Forms.Label
		Me._Label22_5 = New System.Windows.Forms.Label
		Me._Label23_5 = New System.Windows.Forms.Label
		Me._Label24_5 = New System.Windows.Forms.Label
		Me._Label25_5 = New System.Windows.Forms.Label
		Me._Label17_4 = New System.Windows.Forms.Label
		Me._Label18_4 = New System.Windows.Forms.Label
		Me._Label19_4 = New System.Windows.Forms.Label
		Me._Label20_4 = New System.Windows.Forms.Label
		Me._Label21_4 = New System.Windows.Forms.Label
		Me._Label22_4 = New System.Windows.Forms.Label
		Me._Label23_4 = New System.Windows.Forms.Label
		Me._Label24_4 = New System.Windows.Forms.Label
		Me._Label25_4 = New System.Windows.Forms.Label
		Me._Label17_3 = New System.Windows.Forms.Label
		Me._Label18_3 = New System.Windows.Forms.Label
		Me._Label19_3 = New System.Windows.Forms.Label
		Me._Label20_3 = New System.Windows.Forms.Label
		Me._Label21_3 = New System.Windows.Forms.Label
		Me._Label22_3 = New System.Windows.Forms.Label
		Me._Label23_3 = New System.Windows.Forms.Label
		Me._Label24_3 = New System.Windows.Forms.Label
		Me._Label25_3 = New System.Windows.Forms.Label
		Me._Label17_2 = New System.Windows.Forms.Label
		Me._Label18_2 = New System.Windows.Forms.Label
		Me._Label19_2 = New System.Windows.Forms.Label
		Me._Label20_2 = New System.Windows.Forms.Label
		Me._Label21_2 = New System.Windows.Forms.Label
		Me._Label22_2 = New System.Windows.Forms.Label
		Me._Label23_2 = New System.Windows.Forms.Label
		Me._Label24_2 = New System.Windows.Forms.Label
		Me._Label25_2 = New System.Windows.Forms.Label
		Me._Label17_1 = New System.Windows.Forms.Label
		Me._Label18_1 = New System.Windows.Forms.Label
		Me._Label19_1 = New System.Windows.Forms.Label
		Me._Label20_1 = New System.Windows.Forms.Label
		Me._Label21_1 = New System.Windows.Forms.Label
		Me._Label22_1 = New System.Windows.Forms.Label
		Me._Label23_1 = New System.Windows.Forms.Label
		Me._Label24_1 = New System.Windows.Forms.Label
		Me._Label25_1 = New System.Windows.Forms.Label
		Me._Label25_0 = New System.Windows.Forms.Label
		Me._Label24_0 = New System.Windows.Forms.Label
		Me._Label23_0 = New System.Windows.Forms.Label
		Me._Label22_0 = New System.Windows.Forms.Label
		Me._Label21_0 = New System.Windows.Forms.Label
		Me._Label20_0 = New System.Windows.Forms.Label
		Me._Label19_0 = New System.Windows.Forms.Label
		Me._Label18_0 = New System.Windows.Forms.Label
		Me._Label17_0 = New System.Windows.Forms.Label
		Me._Label16_9 = New System.Windows.Forms.Label
		Me._Label16_8 = New System.Windows.Forms.Label
		Me._Label16_7 = New System.Windows.Forms.Label
		Me._Label16_6 = New System.Windows.Forms.Label
		Me._Label16_5 = New System.Windows.Forms.Label
		Me._Label16_4 = New System.Windows.Forms.Label
		Me._Label16_3 = New System.Windows.Forms.Label
		Me._Label16_2 = New System.Windows.Forms.Label
		Me._Label16_1 = New System.Windows.Forms.Label
		Me._Label16_0 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
		Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label20 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label21 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label22 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label23 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label24 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label25 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.M = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me._Frame1_0.SuspendLayout()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.M, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line4, Me.Line3, Me.Line2, Me.Line1})
		Me.ShapeContainer1.TabStop = False
		Me.ToolTip1.SetToolTip(Me.ShapeContainer1, resources.GetString("ShapeContainer1.ToolTip"))
		resources.ApplyResources(Me.Line4, "Line4")
		Me.Line4.Name = "Line4"
		resources.ApplyResources(Me.Line3, "Line3")
		Me.Line3.Name = "Line3"
		resources.ApplyResources(Me.Line2, "Line2")
		Me.Line2.Name = "Line2"
		resources.ApplyResources(Me.Line1, "Line1")
		Me.Line1.Name = "Line1"
		resources.ApplyResources(Me.Command2, "Command2")
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Name = "Command2"
		Me.ToolTip1.SetToolTip(Me.Command2, resources.GetString("Command2.ToolTip"))
		Me.Command2.UseVisualStyleBackColor = False
		resources.ApplyResources(Me._Frame1_0, "_Frame1_0")
		Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_0.Controls.Add(Me.Text11)
		Me._Frame1_0.Controls.Add(Me.Text12)
		Me._Frame1_0.Controls.Add(Me.Text10)
		Me._Frame1_0.Controls.Add(Me.Text6)
		Me._Frame1_0.Controls.Add(Me.Text13)
		Me._Frame1_0.Controls.Add(Me.Text14)
		Me._Frame1_0.Controls.Add(Me._Label1_5)
		Me._Frame1_0.Controls.Add(Me._Label1_4)
		Me._Frame1_0.Controls.Add(Me._Label1_3)
		Me._Frame1_0.Controls.Add(Me._Label1_2)
		Me._Frame1_0.Controls.Add(Me._Label1_1)
		Me._Frame1_0.Controls.Add(Me._Label1_0)
		Me._Frame1_0.Controls.Add(Me._Label12_0)
		Me._Frame1_0.Controls.Add(Me._Label11_0)
		Me._Frame1_0.Controls.Add(Me._M_0)
		Me._Frame1_0.Controls.Add(Me._Label6_0)
		Me._Frame1_0.Controls.Add(Me._Label10_0)
		Me._Frame1_0.Controls.Add(Me._Label13_0)
		Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.SetIndex(Me._Frame1_0, CType(0, Short))
		Me._Frame1_0.Name = "_Frame1_0"
		Me._Frame1_0.TabStop = False
		Me.ToolTip1.SetToolTip(Me._Frame1_0, resources.GetString("_Frame1_0.ToolTip"))
		Me.Text11.AcceptsReturn = True
		resources.ApplyResources(Me.Text11, "Text11")
		Me.Text11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.Name = "Text11"
		Me.Text11.ReadOnly = True
		Me.ToolTip1.SetToolTip(Me.Text11, resources.GetString("Text11.ToolTip"))
		Me.Text12.AcceptsReturn = True
		resources.ApplyResources(Me.Text12, "Text12")
		Me.Text12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text12.Name = "Text12"
		Me.Text12.ReadOnly = True
		Me.ToolTip1.SetToolTip(Me.Text12, resources.GetString("Text12.ToolTip"))
		Me.Text10.AcceptsReturn = True
		resources.ApplyResources(Me.Text10, "Text10")
		Me.Text10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.Name = "Text10"
		Me.Text10.ReadOnly = True
		Me.ToolTip1.SetToolTip(Me.Text10, resources.GetString("Text10.ToolTip"))
		Me.Text6.AcceptsReturn = True
		resources.ApplyResources(Me.Text6, "Text6")
		Me.Text6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.Name = "Text6"
		Me.Text6.ReadOnly = True
		Me.ToolTip1.SetToolTip(Me.Text6, resources.GetString("Text6.ToolTip"))
		Me.Text13.AcceptsReturn = True
		resources.ApplyResources(Me.Text13, "Text13")
		Me.Text13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text13.Name = "Text13"
		Me.Text13.ReadOnly = True
		Me.ToolTip1.SetToolTip(Me.Text13, resources.GetString("Text13.ToolTip"))
		Me.Text14.AcceptsReturn = True
		resources.ApplyResources(Me.Text14, "Text14")
		Me.Text14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text14.Name = "Text14"
		Me.Text14.ReadOnly = True
		Me.ToolTip1.SetToolTip(Me.Text14, resources.GetString("Text14.ToolTip"))
		resources.ApplyResources(Me._Label1_5, "_Label1_5")
		Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
		Me._Label1_5.Name = "_Label1_5"
		Me.ToolTip1.SetToolTip(Me._Label1_5, resources.GetString("_Label1_5.ToolTip"))
		resources.ApplyResources(Me._Label1_4, "_Label1_4")
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Name = "_Label1_4"
		Me.ToolTip1.SetToolTip(Me._Label1_4, resources.GetString("_Label1_4.ToolTip"))
		resources.ApplyResources(Me._Label1_3, "_Label1_3")
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Name = "_Label1_3"
		Me.ToolTip1.SetToolTip(Me._Label1_3, resources.GetString("_Label1_3.ToolTip"))
		resources.ApplyResources(Me._Label1_2, "_Label1_2")
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Name = "_Label1_2"
		Me.ToolTip1.SetToolTip(Me._Label1_2, resources.GetString("_Label1_2.ToolTip"))
		resources.ApplyResources(Me._Label1_1, "_Label1_1")
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Name = "_Label1_1"
		Me.ToolTip1.SetToolTip(Me._Label1_1, resources.GetString("_Label1_1.ToolTip"))
		resources.ApplyResources(Me._Label1_0, "_Label1_0")
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.ForeColor = System.Drawing.Color.DimGray
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Name = "_Label1_0"
		Me.ToolTip1.SetToolTip(Me._Label1_0, resources.GetString("_Label1_0.ToolTip"))
		resources.ApplyResources(Me._Label12_0, "_Label12_0")
		Me._Label12_0.BackColor = System.Drawing.Color.Transparent
		Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label12_0.ForeColor = System.Drawing.Color.DimGray
		Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
		Me._Label12_0.Name = "_Label12_0"
		Me.ToolTip1.SetToolTip(Me._Label12_0, resources.GetString("_Label12_0.ToolTip"))
		resources.ApplyResources(Me._Label11_0, "_Label11_0")
		Me._Label11_0.BackColor = System.Drawing.Color.Transparent
		Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_0.ForeColor = System.Drawing.Color.DimGray
		Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
		Me._Label11_0.Name = "_Label11_0"
		Me.ToolTip1.SetToolTip(Me._Label11_0, resources.GetString("_Label11_0.ToolTip"))
		resources.ApplyResources(Me._M_0, "_M_0")
		Me._M_0.BackColor = System.Drawing.Color.Transparent
		Me._M_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._M_0.ForeColor = System.Drawing.Color.DimGray
		Me.M.SetIndex(Me._M_0, CType(0, Short))
		Me._M_0.Name = "_M_0"
		Me.ToolTip1.SetToolTip(Me._M_0, resources.GetString("_M_0.ToolTip"))
		resources.ApplyResources(Me._Label6_0, "_Label6_0")
		Me._Label6_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_0.ForeColor = System.Drawing.Color.DimGray
		Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
		Me._Label6_0.Name = "_Label6_0"
		Me.ToolTip1.SetToolTip(Me._Label6_0, resources.GetString("_Label6_0.ToolTip"))
		resources.ApplyResources(Me._Label10_0, "_Label10_0")
		Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.ForeColor = System.Drawing.Color.DimGray
		Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
		Me._Label10_0.Name = "_Label10_0"
		Me.ToolTip1.SetToolTip(Me._Label10_0, resources.GetString("_Label10_0.ToolTip"))
		resources.ApplyResources(Me._Label13_0, "_Label13_0")
		Me._Label13_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label13_0.ForeColor = System.Drawing.Color.DimGray
		Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
		Me._Label13_0.Name = "_Label13_0"
		Me.ToolTip1.SetToolTip(Me._Label13_0, resources.GetString("_Label13_0.ToolTip"))
		resources.ApplyResources(Me.Command1, "Command1")
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Name = "Command1"
		Me.ToolTip1.SetToolTip(Me.Command1, resources.GetString("Command1.ToolTip"))
		Me.Command1.UseVisualStyleBackColor = False
		resources.ApplyResources(Me._Label17_9, "_Label17_9")
		Me._Label17_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_9.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_9, CType(9, Short))
		Me._Label17_9.Name = "_Label17_9"
		Me.ToolTip1.SetToolTip(Me._Label17_9, resources.GetString("_Label17_9.ToolTip"))
		resources.ApplyResources(Me._Label18_9, "_Label18_9")
		Me._Label18_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_9.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_9, CType(9, Short))
		Me._Label18_9.Name = "_Label18_9"
		Me.ToolTip1.SetToolTip(Me._Label18_9, resources.GetString("_Label18_9.ToolTip"))
		resources.ApplyResources(Me._Label19_9, "_Label19_9")
		Me._Label19_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_9.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_9, CType(9, Short))
		Me._Label19_9.Name = "_Label19_9"
		Me.ToolTip1.SetToolTip(Me._Label19_9, resources.GetString("_Label19_9.ToolTip"))
		resources.ApplyResources(Me._Label20_9, "_Label20_9")
		Me._Label20_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_9.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_9, CType(9, Short))
		Me._Label20_9.Name = "_Label20_9"
		Me.ToolTip1.SetToolTip(Me._Label20_9, resources.GetString("_Label20_9.ToolTip"))
		resources.ApplyResources(Me._Label21_9, "_Label21_9")
		Me._Label21_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_9.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_9, CType(9, Short))
		Me._Label21_9.Name = "_Label21_9"
		Me.ToolTip1.SetToolTip(Me._Label21_9, resources.GetString("_Label21_9.ToolTip"))
		resources.ApplyResources(Me._Label22_9, "_Label22_9")
		Me._Label22_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_9.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_9, CType(9, Short))
		Me._Label22_9.Name = "_Label22_9"
		Me.ToolTip1.SetToolTip(Me._Label22_9, resources.GetString("_Label22_9.ToolTip"))
		resources.ApplyResources(Me._Label23_9, "_Label23_9")
		Me._Label23_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_9.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_9, CType(9, Short))
		Me._Label23_9.Name = "_Label23_9"
		Me.ToolTip1.SetToolTip(Me._Label23_9, resources.GetString("_Label23_9.ToolTip"))
		resources.ApplyResources(Me._Label24_9, "_Label24_9")
		Me._Label24_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_9.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_9, CType(9, Short))
		Me._Label24_9.Name = "_Label24_9"
		Me.ToolTip1.SetToolTip(Me._Label24_9, resources.GetString("_Label24_9.ToolTip"))
		resources.ApplyResources(Me._Label25_9, "_Label25_9")
		Me._Label25_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_9.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_9, CType(9, Short))
		Me._Label25_9.Name = "_Label25_9"
		Me.ToolTip1.SetToolTip(Me._Label25_9, resources.GetString("_Label25_9.ToolTip"))
		resources.ApplyResources(Me._Label17_8, "_Label17_8")
		Me._Label17_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_8.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_8, CType(8, Short))
		Me._Label17_8.Name = "_Label17_8"
		Me.ToolTip1.SetToolTip(Me._Label17_8, resources.GetString("_Label17_8.ToolTip"))
		resources.ApplyResources(Me._Label18_8, "_Label18_8")
		Me._Label18_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_8.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_8, CType(8, Short))
		Me._Label18_8.Name = "_Label18_8"
		Me.ToolTip1.SetToolTip(Me._Label18_8, resources.GetString("_Label18_8.ToolTip"))
		resources.ApplyResources(Me._Label19_8, "_Label19_8")
		Me._Label19_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_8.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_8, CType(8, Short))
		Me._Label19_8.Name = "_Label19_8"
		Me.ToolTip1.SetToolTip(Me._Label19_8, resources.GetString("_Label19_8.ToolTip"))
		resources.ApplyResources(Me._Label20_8, "_Label20_8")
		Me._Label20_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_8.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_8, CType(8, Short))
		Me._Label20_8.Name = "_Label20_8"
		Me.ToolTip1.SetToolTip(Me._Label20_8, resources.GetString("_Label20_8.ToolTip"))
		resources.ApplyResources(Me._Label21_8, "_Label21_8")
		Me._Label21_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_8.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_8, CType(8, Short))
		Me._Label21_8.Name = "_Label21_8"
		Me.ToolTip1.SetToolTip(Me._Label21_8, resources.GetString("_Label21_8.ToolTip"))
		resources.ApplyResources(Me._Label22_8, "_Label22_8")
		Me._Label22_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_8.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_8, CType(8, Short))
		Me._Label22_8.Name = "_Label22_8"
		Me.ToolTip1.SetToolTip(Me._Label22_8, resources.GetString("_Label22_8.ToolTip"))
		resources.ApplyResources(Me._Label23_8, "_Label23_8")
		Me._Label23_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_8.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_8, CType(8, Short))
		Me._Label23_8.Name = "_Label23_8"
		Me.ToolTip1.SetToolTip(Me._Label23_8, resources.GetString("_Label23_8.ToolTip"))
		resources.ApplyResources(Me._Label24_8, "_Label24_8")
		Me._Label24_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_8.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_8, CType(8, Short))
		Me._Label24_8.Name = "_Label24_8"
		Me.ToolTip1.SetToolTip(Me._Label24_8, resources.GetString("_Label24_8.ToolTip"))
		resources.ApplyResources(Me._Label25_8, "_Label25_8")
		Me._Label25_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_8.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_8, CType(8, Short))
		Me._Label25_8.Name = "_Label25_8"
		Me.ToolTip1.SetToolTip(Me._Label25_8, resources.GetString("_Label25_8.ToolTip"))
		resources.ApplyResources(Me._Label17_7, "_Label17_7")
		Me._Label17_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_7.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_7, CType(7, Short))
		Me._Label17_7.Name = "_Label17_7"
		Me.ToolTip1.SetToolTip(Me._Label17_7, resources.GetString("_Label17_7.ToolTip"))
		resources.ApplyResources(Me._Label18_7, "_Label18_7")
		Me._Label18_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_7.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_7, CType(7, Short))
		Me._Label18_7.Name = "_Label18_7"
		Me.ToolTip1.SetToolTip(Me._Label18_7, resources.GetString("_Label18_7.ToolTip"))
		resources.ApplyResources(Me._Label19_7, "_Label19_7")
		Me._Label19_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_7.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_7, CType(7, Short))
		Me._Label19_7.Name = "_Label19_7"
		Me.ToolTip1.SetToolTip(Me._Label19_7, resources.GetString("_Label19_7.ToolTip"))
		resources.ApplyResources(Me._Label20_7, "_Label20_7")
		Me._Label20_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_7.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_7, CType(7, Short))
		Me._Label20_7.Name = "_Label20_7"
		Me.ToolTip1.SetToolTip(Me._Label20_7, resources.GetString("_Label20_7.ToolTip"))
		resources.ApplyResources(Me._Label21_7, "_Label21_7")
		Me._Label21_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_7.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_7, CType(7, Short))
		Me._Label21_7.Name = "_Label21_7"
		Me.ToolTip1.SetToolTip(Me._Label21_7, resources.GetString("_Label21_7.ToolTip"))
		resources.ApplyResources(Me._Label22_7, "_Label22_7")
		Me._Label22_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_7.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_7, CType(7, Short))
		Me._Label22_7.Name = "_Label22_7"
		Me.ToolTip1.SetToolTip(Me._Label22_7, resources.GetString("_Label22_7.ToolTip"))
		resources.ApplyResources(Me._Label23_7, "_Label23_7")
		Me._Label23_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_7.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_7, CType(7, Short))
		Me._Label23_7.Name = "_Label23_7"
		Me.ToolTip1.SetToolTip(Me._Label23_7, resources.GetString("_Label23_7.ToolTip"))
		resources.ApplyResources(Me._Label24_7, "_Label24_7")
		Me._Label24_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_7.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_7, CType(7, Short))
		Me._Label24_7.Name = "_Label24_7"
		Me.ToolTip1.SetToolTip(Me._Label24_7, resources.GetString("_Label24_7.ToolTip"))
		resources.ApplyResources(Me._Label25_7, "_Label25_7")
		Me._Label25_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_7.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_7, CType(7, Short))
		Me._Label25_7.Name = "_Label25_7"
		Me.ToolTip1.SetToolTip(Me._Label25_7, resources.GetString("_Label25_7.ToolTip"))
		resources.ApplyResources(Me._Label17_6, "_Label17_6")
		Me._Label17_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_6.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_6, CType(6, Short))
		Me._Label17_6.Name = "_Label17_6"
		Me.ToolTip1.SetToolTip(Me._Label17_6, resources.GetString("_Label17_6.ToolTip"))
		resources.ApplyResources(Me._Label18_6, "_Label18_6")
		Me._Label18_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_6.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_6, CType(6, Short))
		Me._Label18_6.Name = "_Label18_6"
		Me.ToolTip1.SetToolTip(Me._Label18_6, resources.GetString("_Label18_6.ToolTip"))
		resources.ApplyResources(Me._Label19_6, "_Label19_6")
		Me._Label19_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_6.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_6, CType(6, Short))
		Me._Label19_6.Name = "_Label19_6"
		Me.ToolTip1.SetToolTip(Me._Label19_6, resources.GetString("_Label19_6.ToolTip"))
		resources.ApplyResources(Me._Label20_6, "_Label20_6")
		Me._Label20_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_6.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_6, CType(6, Short))
		Me._Label20_6.Name = "_Label20_6"
		Me.ToolTip1.SetToolTip(Me._Label20_6, resources.GetString("_Label20_6.ToolTip"))
		resources.ApplyResources(Me._Label21_6, "_Label21_6")
		Me._Label21_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_6.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_6, CType(6, Short))
		Me._Label21_6.Name = "_Label21_6"
		Me.ToolTip1.SetToolTip(Me._Label21_6, resources.GetString("_Label21_6.ToolTip"))
		resources.ApplyResources(Me._Label22_6, "_Label22_6")
		Me._Label22_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_6.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_6, CType(6, Short))
		Me._Label22_6.Name = "_Label22_6"
		Me.ToolTip1.SetToolTip(Me._Label22_6, resources.GetString("_Label22_6.ToolTip"))
		resources.ApplyResources(Me._Label23_6, "_Label23_6")
		Me._Label23_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_6.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_6, CType(6, Short))
		Me._Label23_6.Name = "_Label23_6"
		Me.ToolTip1.SetToolTip(Me._Label23_6, resources.GetString("_Label23_6.ToolTip"))
		resources.ApplyResources(Me._Label24_6, "_Label24_6")
		Me._Label24_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_6.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_6, CType(6, Short))
		Me._Label24_6.Name = "_Label24_6"
		Me.ToolTip1.SetToolTip(Me._Label24_6, resources.GetString("_Label24_6.ToolTip"))
		resources.ApplyResources(Me._Label25_6, "_Label25_6")
		Me._Label25_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_6.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_6, CType(6, Short))
		Me._Label25_6.Name = "_Label25_6"
		Me.ToolTip1.SetToolTip(Me._Label25_6, resources.GetString("_Label25_6.ToolTip"))
		resources.ApplyResources(Me._Label17_5, "_Label17_5")
		Me._Label17_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_5.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_5, CType(5, Short))
		Me._Label17_5.Name = "_Label17_5"
		Me.ToolTip1.SetToolTip(Me._Label17_5, resources.GetString("_Label17_5.ToolTip"))
		resources.ApplyResources(Me._Label18_5, "_Label18_5")
		Me._Label18_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_5.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_5, CType(5, Short))
		Me._Label18_5.Name = "_Label18_5"
		Me.ToolTip1.SetToolTip(Me._Label18_5, resources.GetString("_Label18_5.ToolTip"))
		resources.ApplyResources(Me._Label19_5, "_Label19_5")
		Me._Label19_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_5.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_5, CType(5, Short))
		Me._Label19_5.Name = "_Label19_5"
		Me.ToolTip1.SetToolTip(Me._Label19_5, resources.GetString("_Label19_5.ToolTip"))
		resources.ApplyResources(Me._Label20_5, "_Label20_5")
		Me._Label20_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_5.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_5, CType(5, Short))
		Me._Label20_5.Name = "_Label20_5"
		Me.ToolTip1.SetToolTip(Me._Label20_5, resources.GetString("_Label20_5.ToolTip"))
		resources.ApplyResources(Me._Label21_5, "_Label21_5")
		Me._Label21_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_5.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_5, CType(5, Short))
		Me._Label21_5.Name = "_Label21_5"
		Me.ToolTip1.SetToolTip(Me._Label21_5, resources.GetString("_Label21_5.ToolTip"))
		resources.ApplyResources(Me._Label22_5, "_Label22_5")
		Me._Label22_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_5.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_5, CType(5, Short))
		Me._Label22_5.Name = "_Label22_5"
		Me.ToolTip1.SetToolTip(Me._Label22_5, resources.GetString("_Label22_5.ToolTip"))
		resources.ApplyResources(Me._Label23_5, "_Label23_5")
		Me._Label23_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_5.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_5, CType(5, Short))
		Me._Label23_5.Name = "_Label23_5"
		Me.ToolTip1.SetToolTip(Me._Label23_5, resources.GetString("_Label23_5.ToolTip"))
		resources.ApplyResources(Me._Label24_5, "_Label24_5")
		Me._Label24_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_5.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_5, CType(5, Short))
		Me._Label24_5.Name = "_Label24_5"
		Me.ToolTip1.SetToolTip(Me._Label24_5, resources.GetString("_Label24_5.ToolTip"))
		resources.ApplyResources(Me._Label25_5, "_Label25_5")
		Me._Label25_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_5.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_5, CType(5, Short))
		Me._Label25_5.Name = "_Label25_5"
		Me.ToolTip1.SetToolTip(Me._Label25_5, resources.GetString("_Label25_5.ToolTip"))
		resources.ApplyResources(Me._Label17_4, "_Label17_4")
		Me._Label17_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_4.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_4, CType(4, Short))
		Me._Label17_4.Name = "_Label17_4"
		Me.ToolTip1.SetToolTip(Me._Label17_4, resources.GetString("_Label17_4.ToolTip"))
		resources.ApplyResources(Me._Label18_4, "_Label18_4")
		Me._Label18_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_4.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_4, CType(4, Short))
		Me._Label18_4.Name = "_Label18_4"
		Me.ToolTip1.SetToolTip(Me._Label18_4, resources.GetString("_Label18_4.ToolTip"))
		resources.ApplyResources(Me._Label19_4, "_Label19_4")
		Me._Label19_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_4.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_4, CType(4, Short))
		Me._Label19_4.Name = "_Label19_4"
		Me.ToolTip1.SetToolTip(Me._Label19_4, resources.GetString("_Label19_4.ToolTip"))
		resources.ApplyResources(Me._Label20_4, "_Label20_4")
		Me._Label20_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_4.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_4, CType(4, Short))
		Me._Label20_4.Name = "_Label20_4"
		Me.ToolTip1.SetToolTip(Me._Label20_4, resources.GetString("_Label20_4.ToolTip"))
		resources.ApplyResources(Me._Label21_4, "_Label21_4")
		Me._Label21_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_4.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_4, CType(4, Short))
		Me._Label21_4.Name = "_Label21_4"
		Me.ToolTip1.SetToolTip(Me._Label21_4, resources.GetString("_Label21_4.ToolTip"))
		resources.ApplyResources(Me._Label22_4, "_Label22_4")
		Me._Label22_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_4.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_4, CType(4, Short))
		Me._Label22_4.Name = "_Label22_4"
		Me.ToolTip1.SetToolTip(Me._Label22_4, resources.GetString("_Label22_4.ToolTip"))
		resources.ApplyResources(Me._Label23_4, "_Label23_4")
		Me._Label23_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_4.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_4, CType(4, Short))
		Me._Label23_4.Name = "_Label23_4"
		Me.ToolTip1.SetToolTip(Me._Label23_4, resources.GetString("_Label23_4.ToolTip"))
		resources.ApplyResources(Me._Label24_4, "_Label24_4")
		Me._Label24_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_4.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_4, CType(4, Short))
		Me._Label24_4.Name = "_Label24_4"
		Me.ToolTip1.SetToolTip(Me._Label24_4, resources.GetString("_Label24_4.ToolTip"))
		resources.ApplyResources(Me._Label25_4, "_Label25_4")
		Me._Label25_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_4.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_4, CType(4, Short))
		Me._Label25_4.Name = "_Label25_4"
		Me.ToolTip1.SetToolTip(Me._Label25_4, resources.GetString("_Label25_4.ToolTip"))
		resources.ApplyResources(Me._Label17_3, "_Label17_3")
		Me._Label17_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_3.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_3, CType(3, Short))
		Me._Label17_3.Name = "_Label17_3"
		Me.ToolTip1.SetToolTip(Me._Label17_3, resources.GetString("_Label17_3.ToolTip"))
		resources.ApplyResources(Me._Label18_3, "_Label18_3")
		Me._Label18_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_3.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_3, CType(3, Short))
		Me._Label18_3.Name = "_Label18_3"
		Me.ToolTip1.SetToolTip(Me._Label18_3, resources.GetString("_Label18_3.ToolTip"))
		resources.ApplyResources(Me._Label19_3, "_Label19_3")
		Me._Label19_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_3.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_3, CType(3, Short))
		Me._Label19_3.Name = "_Label19_3"
		Me.ToolTip1.SetToolTip(Me._Label19_3, resources.GetString("_Label19_3.ToolTip"))
		resources.ApplyResources(Me._Label20_3, "_Label20_3")
		Me._Label20_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_3.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_3, CType(3, Short))
		Me._Label20_3.Name = "_Label20_3"
		Me.ToolTip1.SetToolTip(Me._Label20_3, resources.GetString("_Label20_3.ToolTip"))
		resources.ApplyResources(Me._Label21_3, "_Label21_3")
		Me._Label21_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_3.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_3, CType(3, Short))
		Me._Label21_3.Name = "_Label21_3"
		Me.ToolTip1.SetToolTip(Me._Label21_3, resources.GetString("_Label21_3.ToolTip"))
		resources.ApplyResources(Me._Label22_3, "_Label22_3")
		Me._Label22_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_3.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_3, CType(3, Short))
		Me._Label22_3.Name = "_Label22_3"
		Me.ToolTip1.SetToolTip(Me._Label22_3, resources.GetString("_Label22_3.ToolTip"))
		resources.ApplyResources(Me._Label23_3, "_Label23_3")
		Me._Label23_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_3.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_3, CType(3, Short))
		Me._Label23_3.Name = "_Label23_3"
		Me.ToolTip1.SetToolTip(Me._Label23_3, resources.GetString("_Label23_3.ToolTip"))
		resources.ApplyResources(Me._Label24_3, "_Label24_3")
		Me._Label24_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_3.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_3, CType(3, Short))
		Me._Label24_3.Name = "_Label24_3"
		Me.ToolTip1.SetToolTip(Me._Label24_3, resources.GetString("_Label24_3.ToolTip"))
		resources.ApplyResources(Me._Label25_3, "_Label25_3")
		Me._Label25_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_3.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_3, CType(3, Short))
		Me._Label25_3.Name = "_Label25_3"
		Me.ToolTip1.SetToolTip(Me._Label25_3, resources.GetString("_Label25_3.ToolTip"))
		resources.ApplyResources(Me._Label17_2, "_Label17_2")
		Me._Label17_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_2.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_2, CType(2, Short))
		Me._Label17_2.Name = "_Label17_2"
		Me.ToolTip1.SetToolTip(Me._Label17_2, resources.GetString("_Label17_2.ToolTip"))
		resources.ApplyResources(Me._Label18_2, "_Label18_2")
		Me._Label18_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_2.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_2, CType(2, Short))
		Me._Label18_2.Name = "_Label18_2"
		Me.ToolTip1.SetToolTip(Me._Label18_2, resources.GetString("_Label18_2.ToolTip"))
		resources.ApplyResources(Me._Label19_2, "_Label19_2")
		Me._Label19_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_2.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_2, CType(2, Short))
		Me._Label19_2.Name = "_Label19_2"
		Me.ToolTip1.SetToolTip(Me._Label19_2, resources.GetString("_Label19_2.ToolTip"))
		resources.ApplyResources(Me._Label20_2, "_Label20_2")
		Me._Label20_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_2.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_2, CType(2, Short))
		Me._Label20_2.Name = "_Label20_2"
		Me.ToolTip1.SetToolTip(Me._Label20_2, resources.GetString("_Label20_2.ToolTip"))
		resources.ApplyResources(Me._Label21_2, "_Label21_2")
		Me._Label21_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_2.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_2, CType(2, Short))
		Me._Label21_2.Name = "_Label21_2"
		Me.ToolTip1.SetToolTip(Me._Label21_2, resources.GetString("_Label21_2.ToolTip"))
		resources.ApplyResources(Me._Label22_2, "_Label22_2")
		Me._Label22_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_2.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_2, CType(2, Short))
		Me._Label22_2.Name = "_Label22_2"
		Me.ToolTip1.SetToolTip(Me._Label22_2, resources.GetString("_Label22_2.ToolTip"))
		resources.ApplyResources(Me._Label23_2, "_Label23_2")
		Me._Label23_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_2.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_2, CType(2, Short))
		Me._Label23_2.Name = "_Label23_2"
		Me.ToolTip1.SetToolTip(Me._Label23_2, resources.GetString("_Label23_2.ToolTip"))
		resources.ApplyResources(Me._Label24_2, "_Label24_2")
		Me._Label24_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_2.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_2, CType(2, Short))
		Me._Label24_2.Name = "_Label24_2"
		Me.ToolTip1.SetToolTip(Me._Label24_2, resources.GetString("_Label24_2.ToolTip"))
		resources.ApplyResources(Me._Label25_2, "_Label25_2")
		Me._Label25_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_2.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_2, CType(2, Short))
		Me._Label25_2.Name = "_Label25_2"
		Me.ToolTip1.SetToolTip(Me._Label25_2, resources.GetString("_Label25_2.ToolTip"))
		resources.ApplyResources(Me._Label17_1, "_Label17_1")
		Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_1.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_1, CType(1, Short))
		Me._Label17_1.Name = "_Label17_1"
		Me.ToolTip1.SetToolTip(Me._Label17_1, resources.GetString("_Label17_1.ToolTip"))
		resources.ApplyResources(Me._Label18_1, "_Label18_1")
		Me._Label18_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_1.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_1, CType(1, Short))
		Me._Label18_1.Name = "_Label18_1"
		Me.ToolTip1.SetToolTip(Me._Label18_1, resources.GetString("_Label18_1.ToolTip"))
		resources.ApplyResources(Me._Label19_1, "_Label19_1")
		Me._Label19_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_1.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_1, CType(1, Short))
		Me._Label19_1.Name = "_Label19_1"
		Me.ToolTip1.SetToolTip(Me._Label19_1, resources.GetString("_Label19_1.ToolTip"))
		resources.ApplyResources(Me._Label20_1, "_Label20_1")
		Me._Label20_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_1.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_1, CType(1, Short))
		Me._Label20_1.Name = "_Label20_1"
		Me.ToolTip1.SetToolTip(Me._Label20_1, resources.GetString("_Label20_1.ToolTip"))
		resources.ApplyResources(Me._Label21_1, "_Label21_1")
		Me._Label21_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_1.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_1, CType(1, Short))
		Me._Label21_1.Name = "_Label21_1"
		Me.ToolTip1.SetToolTip(Me._Label21_1, resources.GetString("_Label21_1.ToolTip"))
		resources.ApplyResources(Me._Label22_1, "_Label22_1")
		Me._Label22_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_1.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_1, CType(1, Short))
		Me._Label22_1.Name = "_Label22_1"
		Me.ToolTip1.SetToolTip(Me._Label22_1, resources.GetString("_Label22_1.ToolTip"))
		resources.ApplyResources(Me._Label23_1, "_Label23_1")
		Me._Label23_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_1.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_1, CType(1, Short))
		Me._Label23_1.Name = "_Label23_1"
		Me.ToolTip1.SetToolTip(Me._Label23_1, resources.GetString("_Label23_1.ToolTip"))
		resources.ApplyResources(Me._Label24_1, "_Label24_1")
		Me._Label24_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_1.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_1, CType(1, Short))
		Me._Label24_1.Name = "_Label24_1"
		Me.ToolTip1.SetToolTip(Me._Label24_1, resources.GetString("_Label24_1.ToolTip"))
		resources.ApplyResources(Me._Label25_1, "_Label25_1")
		Me._Label25_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_1.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_1, CType(1, Short))
		Me._Label25_1.Name = "_Label25_1"
		Me.ToolTip1.SetToolTip(Me._Label25_1, resources.GetString("_Label25_1.ToolTip"))
		resources.ApplyResources(Me._Label25_0, "_Label25_0")
		Me._Label25_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_0.ForeColor = System.Drawing.Color.Blue
		Me.Label25.SetIndex(Me._Label25_0, CType(0, Short))
		Me._Label25_0.Name = "_Label25_0"
		Me.ToolTip1.SetToolTip(Me._Label25_0, resources.GetString("_Label25_0.ToolTip"))
		resources.ApplyResources(Me._Label24_0, "_Label24_0")
		Me._Label24_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_0.ForeColor = System.Drawing.Color.Blue
		Me.Label24.SetIndex(Me._Label24_0, CType(0, Short))
		Me._Label24_0.Name = "_Label24_0"
		Me.ToolTip1.SetToolTip(Me._Label24_0, resources.GetString("_Label24_0.ToolTip"))
		resources.ApplyResources(Me._Label23_0, "_Label23_0")
		Me._Label23_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_0.ForeColor = System.Drawing.Color.Blue
		Me.Label23.SetIndex(Me._Label23_0, CType(0, Short))
		Me._Label23_0.Name = "_Label23_0"
		Me.ToolTip1.SetToolTip(Me._Label23_0, resources.GetString("_Label23_0.ToolTip"))
		resources.ApplyResources(Me._Label22_0, "_Label22_0")
		Me._Label22_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_0.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_0, CType(0, Short))
		Me._Label22_0.Name = "_Label22_0"
		Me.ToolTip1.SetToolTip(Me._Label22_0, resources.GetString("_Label22_0.ToolTip"))
		resources.ApplyResources(Me._Label21_0, "_Label21_0")
		Me._Label21_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_0.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_0, CType(0, Short))
		Me._Label21_0.Name = "_Label21_0"
		Me.ToolTip1.SetToolTip(Me._Label21_0, resources.GetString("_Label21_0.ToolTip"))
		resources.ApplyResources(Me._Label20_0, "_Label20_0")
		Me._Label20_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label20_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label20_0.ForeColor = System.Drawing.Color.Blue
		Me.Label20.SetIndex(Me._Label20_0, CType(0, Short))
		Me._Label20_0.Name = "_Label20_0"
		Me.ToolTip1.SetToolTip(Me._Label20_0, resources.GetString("_Label20_0.ToolTip"))
		resources.ApplyResources(Me._Label19_0, "_Label19_0")
		Me._Label19_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label19_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label19_0.ForeColor = System.Drawing.Color.Blue
		Me.Label19.SetIndex(Me._Label19_0, CType(0, Short))
		Me._Label19_0.Name = "_Label19_0"
		Me.ToolTip1.SetToolTip(Me._Label19_0, resources.GetString("_Label19_0.ToolTip"))
		resources.ApplyResources(Me._Label18_0, "_Label18_0")
		Me._Label18_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label18_0.ForeColor = System.Drawing.Color.Blue
		Me.Label18.SetIndex(Me._Label18_0, CType(0, Short))
		Me._Label18_0.Name = "_Label18_0"
		Me.ToolTip1.SetToolTip(Me._Label18_0, resources.GetString("_Label18_0.ToolTip"))
		resources.ApplyResources(Me._Label17_0, "_Label17_0")
		Me._Label17_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_0.ForeColor = System.Drawing.Color.Blue
		Me.Label17.SetIndex(Me._Label17_0, CType(0, Short))
		Me._Label17_0.Name = "_Label17_0"
		Me.ToolTip1.SetToolTip(Me._Label17_0, resources.GetString("_Label17_0.ToolTip"))
		resources.ApplyResources(Me._Label16_9, "_Label16_9")
		Me._Label16_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_9, CType(9, Short))
		Me._Label16_9.Name = "_Label16_9"
		Me.ToolTip1.SetToolTip(Me._Label16_9, resources.GetString("_Label16_9.ToolTip"))
		resources.ApplyResources(Me._Label16_8, "_Label16_8")
		Me._Label16_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_8, CType(8, Short))
		Me._Label16_8.Name = "_Label16_8"
		Me.ToolTip1.SetToolTip(Me._Label16_8, resources.GetString("_Label16_8.ToolTip"))
		resources.ApplyResources(Me._Label16_7, "_Label16_7")
		Me._Label16_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_7, CType(7, Short))
		Me._Label16_7.Name = "_Label16_7"
		Me.ToolTip1.SetToolTip(Me._Label16_7, resources.GetString("_Label16_7.ToolTip"))
		resources.ApplyResources(Me._Label16_6, "_Label16_6")
		Me._Label16_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_6, CType(6, Short))
		Me._Label16_6.Name = "_Label16_6"
		Me.ToolTip1.SetToolTip(Me._Label16_6, resources.GetString("_Label16_6.ToolTip"))
		resources.ApplyResources(Me._Label16_5, "_Label16_5")
		Me._Label16_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_5, CType(5, Short))
		Me._Label16_5.Name = "_Label16_5"
		Me.ToolTip1.SetToolTip(Me._Label16_5, resources.GetString("_Label16_5.ToolTip"))
		resources.ApplyResources(Me._Label16_4, "_Label16_4")
		Me._Label16_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_4, CType(4, Short))
		Me._Label16_4.Name = "_Label16_4"
		Me.ToolTip1.SetToolTip(Me._Label16_4, resources.GetString("_Label16_4.ToolTip"))
		resources.ApplyResources(Me._Label16_3, "_Label16_3")
		Me._Label16_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_3, CType(3, Short))
		Me._Label16_3.Name = "_Label16_3"
		Me.ToolTip1.SetToolTip(Me._Label16_3, resources.GetString("_Label16_3.ToolTip"))
		resources.ApplyResources(Me._Label16_2, "_Label16_2")
		Me._Label16_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_2, CType(2, Short))
		Me._Label16_2.Name = "_Label16_2"
		Me.ToolTip1.SetToolTip(Me._Label16_2, resources.GetString("_Label16_2.ToolTip"))
		resources.ApplyResources(Me._Label16_1, "_Label16_1")
		Me._Label16_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_1, CType(1, Short))
		Me._Label16_1.Name = "_Label16_1"
		Me.ToolTip1.SetToolTip(Me._Label16_1, resources.GetString("_Label16_1.ToolTip"))
		resources.ApplyResources(Me._Label16_0, "_Label16_0")
		Me._Label16_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label16_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label16_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.SetIndex(Me._Label16_0, CType(0, Short))
		Me._Label16_0.Name = "_Label16_0"
		Me.ToolTip1.SetToolTip(Me._Label16_0, resources.GetString("_Label16_0.ToolTip"))
		resources.ApplyResources(Me.Label15, "Label15")
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Name = "Label15"
		Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
		resources.ApplyResources(Me.Label14, "Label14")
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Name = "Label14"
		Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
		resources.ApplyResources(Me.Label9, "Label9")
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Name = "Label9"
		Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
		resources.ApplyResources(Me.Label8, "Label8")
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Name = "Label8"
		Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
		resources.ApplyResources(Me.Label7, "Label7")
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Name = "Label7"
		Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
		resources.ApplyResources(Me.Label5, "Label5")
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Name = "Label5"
		Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
		resources.ApplyResources(Me.Label4, "Label4")
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Name = "Label4"
		Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
		resources.ApplyResources(Me.Label3, "Label3")
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Name = "Label3"
		Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
		resources.ApplyResources(Me.Label2, "Label2")
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Name = "Label2"
		Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
		Me.PrintForm1.DocumentName = "document"
		Me.PrintForm1.Form = Me
		Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
		Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
		Me.PrintForm1.PrintFileName = Nothing
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = False
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me._Frame1_0)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._Label17_9)
		Me.Controls.Add(Me._Label18_9)
		Me.Controls.Add(Me._Label19_9)
		Me.Controls.Add(Me._Label20_9)
		Me.Controls.Add(Me._Label21_9)
		Me.Controls.Add(Me._Label22_9)
		Me.Controls.Add(Me._Label23_9)
		Me.Controls.Add(Me._Label24_9)
		Me.Controls.Add(Me._Label25_9)
		Me.Controls.Add(Me._Label17_8)
		Me.Controls.Add(Me._Label18_8)
		Me.Controls.Add(Me._Label19_8)
		Me.Controls.Add(Me._Label20_8)
		Me.Controls.Add(Me._Label21_8)
		Me.Controls.Add(Me._Label22_8)
		Me.Controls.Add(Me._Label23_8)
		Me.Controls.Add(Me._Label24_8)
		Me.Controls.Add(Me._Label25_8)
		Me.Controls.Add(Me._Label17_7)
		Me.Controls.Add(Me._Label18_7)
		Me.Controls.Add(Me._Label19_7)
		Me.Controls.Add(Me._Label20_7)
		Me.Controls.Add(Me._Label21_7)
		Me.Controls.Add(Me._Label22_7)
		Me.Controls.Add(Me._Label23_7)
		Me.Controls.Add(Me._Label24_7)
		Me.Controls.Add(Me._Label25_7)
		Me.Controls.Add(Me._Label17_6)
		Me.Controls.Add(Me._Label18_6)
		Me.Controls.Add(Me._Label19_6)
		Me.Controls.Add(Me._Label20_6)
		Me.Controls.Add(Me._Label21_6)
		Me.Controls.Add(Me._Label22_6)
		Me.Controls.Add(Me._Label23_6)
		Me.Controls.Add(Me._Label24_6)
		Me.Controls.Add(Me._Label25_6)
		Me.Controls.Add(Me._Label17_5)
		Me.Controls.Add(Me._Label18_5)
		Me.Controls.Add(Me._Label19_5)
		Me.Controls.Add(Me._Label20_5)
		Me.Controls.Add(Me._Label21_5)
		Me.Controls.Add(Me._Label22_5)
		Me.Controls.Add(Me._Label23_5)
		Me.Controls.Add(Me._Label24_5)
		Me.Controls.Add(Me._Label25_5)
		Me.Controls.Add(Me._Label17_4)
		Me.Controls.Add(Me._Label18_4)
		Me.Controls.Add(Me._Label19_4)
		Me.Controls.Add(Me._Label20_4)
		Me.Controls.Add(Me._Label21_4)
		Me.Controls.Add(Me._Label22_4)
		Me.Controls.Add(Me._Label23_4)
		Me.Controls.Add(Me._Label24_4)
		Me.Controls.Add(Me._Label25_4)
		Me.Controls.Add(Me._Label17_3)
		Me.Controls.Add(Me._Label18_3)
		Me.Controls.Add(Me._Label19_3)
		Me.Controls.Add(Me._Label20_3)
		Me.Controls.Add(Me._Label21_3)
		Me.Controls.Add(Me._Label22_3)
		Me.Controls.Add(Me._Label23_3)
		Me.Controls.Add(Me._Label24_3)
		Me.Controls.Add(Me._Label25_3)
		Me.Controls.Add(Me._Label17_2)
		Me.Controls.Add(Me._Label18_2)
		Me.Controls.Add(Me._Label19_2)
		Me.Controls.Add(Me._Label20_2)
		Me.Controls.Add(Me._Label21_2)
		Me.Controls.Add(Me._Label22_2)
		Me.Controls.Add(Me._Label23_2)
		Me.Controls.Add(Me._Label24_2)
		Me.Controls.Add(Me._Label25_2)
		Me.Controls.Add(Me._Label17_1)
		Me.Controls.Add(Me._Label18_1)
		Me.Controls.Add(Me._Label19_1)
		Me.Controls.Add(Me._Label20_1)
		Me.Controls.Add(Me._Label21_1)
		Me.Controls.Add(Me._Label22_1)
		Me.Controls.Add(Me._Label23_1)
		Me.Controls.Add(Me._Label24_1)
		Me.Controls.Add(Me._Label25_1)
		Me.Controls.Add(Me._Label25_0)
		Me.Controls.Add(Me._Label24_0)
		Me.Controls.Add(Me._Label23_0)
		Me.Controls.Add(Me._Label22_0)
		Me.Controls.Add(Me._Label21_0)
		Me.Controls.Add(Me._Label20_0)
		Me.Controls.Add(Me._Label19_0)
		Me.Controls.Add(Me._Label18_0)
		Me.Controls.Add(Me._Label17_0)
		Me.Controls.Add(Me._Label16_9)
		Me.Controls.Add(Me._Label16_8)
		Me.Controls.Add(Me._Label16_7)
		Me.Controls.Add(Me._Label16_6)
		Me.Controls.Add(Me._Label16_5)
		Me.Controls.Add(Me._Label16_4)
		Me.Controls.Add(Me._Label16_3)
		Me.Controls.Add(Me._Label16_2)
		Me.Controls.Add(Me._Label16_1)
		Me.Controls.Add(Me._Label16_0)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form13"
		Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		Me._Frame1_0.ResumeLayout(False)
		Me._Frame1_0.PerformLayout()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.M, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
