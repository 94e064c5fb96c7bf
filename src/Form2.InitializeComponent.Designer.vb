Partial Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Check1 = New System.Windows.Forms.CheckBox
		Me.Command_12 = New System.Windows.Forms.Button
		Me.Command_51 = New System.Windows.Forms.Button
		Me.Command_32 = New System.Windows.Forms.Button
		Me.Command_11 = New System.Windows.Forms.Button
		Me.Command_21 = New System.Windows.Forms.Button
		Me.Command_41 = New System.Windows.Forms.Button
		Me.Command_31 = New System.Windows.Forms.Button
		Me.Command_71 = New System.Windows.Forms.Button
		Me.Command_72 = New System.Windows.Forms.Button
		Me.Command_61 = New System.Windows.Forms.Button
		Me.Command_62 = New System.Windows.Forms.Button
		Me.Command_22 = New System.Windows.Forms.Button
		Me.Label32 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.Text9 = New TextBoxNumeric
		Me.Text4 = New TextBoxNumeric
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me._Label15_12 = New System.Windows.Forms.Label
		Me._Label15_9 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me._Label9_0 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Text20 = New TextBoxNumeric
		Me._Label15_13 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.Text3 = New TextBoxNumeric
		Me.Text5 = New TextBoxNumeric
		Me._Label15_11 = New System.Windows.Forms.Label
		Me._Label15_10 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Text7 = New TextBoxNumeric
		Me.Text15 = New TextBoxNumeric
		Me.Text8 = New TextBoxNumeric
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Command_02 = New System.Windows.Forms.Button
		Me.Command_01 = New System.Windows.Forms.Button
		Me.Text22 = New TextBoxNumeric
		Me.Text21 = New TextBoxNumeric
		Me.Command_03 = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me.Option1 = New System.Windows.Forms.RadioButton
		Me.Command_04 = New System.Windows.Forms.Button
		Me.Command_05 = New System.Windows.Forms.Button
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me._Label15_8 = New System.Windows.Forms.Label
		Me._Label31_3 = New System.Windows.Forms.Label
		Me._Label15_7 = New System.Windows.Forms.Label
		Me._Label15_6 = New System.Windows.Forms.Label
		Me._Label31_2 = New System.Windows.Forms.Label
		Me._Label15_5 = New System.Windows.Forms.Label
		Me._Label15_4 = New System.Windows.Forms.Label
		Me._Label31_1 = New System.Windows.Forms.Label
		Me._Label15_3 = New System.Windows.Forms.Label
		Me._Label15_2 = New System.Windows.Forms.Label
		Me._Label31_0 = New System.Windows.Forms.Label
		Me._Label30_6 = New System.Windows.Forms.Label
		Me._Label30_5 = New System.Windows.Forms.Label
		Me._Label30_4 = New System.Windows.Forms.Label
		Me._Label30_3 = New System.Windows.Forms.Label
		Me._Label30_2 = New System.Windows.Forms.Label
		Me._Label30_1 = New System.Windows.Forms.Label
		Me._Label29_6 = New System.Windows.Forms.Label
		Me._Label29_5 = New System.Windows.Forms.Label
		Me._Label29_4 = New System.Windows.Forms.Label
		Me._Label29_3 = New System.Windows.Forms.Label
		Me._Label29_2 = New System.Windows.Forms.Label
		Me._Label29_1 = New System.Windows.Forms.Label
		Me._Label28_6 = New System.Windows.Forms.Label
		Me._Label28_5 = New System.Windows.Forms.Label
		Me._Label28_4 = New System.Windows.Forms.Label
		Me._Label28_3 = New System.Windows.Forms.Label
		Me._Label28_2 = New System.Windows.Forms.Label
		Me._Label28_1 = New System.Windows.Forms.Label
		Me._Label30_0 = New System.Windows.Forms.Label
		Me._Label29_0 = New System.Windows.Forms.Label
		Me._Label15_1 = New System.Windows.Forms.Label
		Me._Label28_0 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me._Label26_6 = New System.Windows.Forms.Label
		Me._Label25_6 = New System.Windows.Forms.Label
		Me._Label24_6 = New System.Windows.Forms.Label
		Me._Label23_6 = New System.Windows.Forms.Label
		Me._Label22_6 = New System.Windows.Forms.Label
		Me._Label21_6 = New System.Windows.Forms.Label
		Me._Label26_5 = New System.Windows.Forms.Label
		Me._Label25_5 = New System.Windows.Forms.Label
		Me._Label24_5 = New System.Windows.Forms.Label
		Me._Label23_5 = New System.Windows.Forms.Label
		Me._Label22_5 = New System.Windows.Forms.Label
		Me._Label21_5 = New System.Windows.Forms.Label
		Me._Label26_4 = New System.Windows.Forms.Label
		Me._Label25_4 = New System.Windows.Forms.Label
		Me._Label24_4 = New System.Windows.Forms.Label
		Me._Label23_4 = New System.Windows.Forms.Label
		Me._Label22_4 = New System.Windows.Forms.Label
		Me._Label21_4 = New System.Windows.Forms.Label
		Me._Label26_3 = New System.Windows.Forms.Label
		Me._Label25_3 = New System.Windows.Forms.Label
		Me._Label24_3 = New System.Windows.Forms.Label
		Me._Label23_3 = New System.Windows.Forms.Label
		Me._Label22_3 = New System.Windows.Forms.Label
		Me._Label21_3 = New System.Windows.Forms.Label
		Me._Label26_2 = New System.Windows.Forms.Label
		Me._Label25_2 = New System.Windows.Forms.Label
		Me._Label24_2 = New System.Windows.Forms.Label
		Me._Label23_2 = New System.Windows.Forms.Label
		Me._Label22_2 = New System.Windows.Forms.Label
		Me._Label21_2 = New System.Windows.Forms.Label
		Me._Label26_1 = New System.Windows.Forms.Label
		Me._Label25_1 = New System.Windows.Forms.Label
		Me._Label24_1 = New System.Windows.Forms.Label
		Me._Label23_1 = New System.Windows.Forms.Label
		Me._Label22_1 = New System.Windows.Forms.Label
		Me._Label21_1 = New System.Windows.Forms.Label
		Me._Label26_0 = New System.Windows.Forms.Label
		Me._Label25_0 = New System.Windows.Forms.Label
		Me._Label24_0 = New System.Windows.Forms.Label
		Me._Label23_0 = New System.Windows.Forms.Label
		Me._Label22_0 = New System.Windows.Forms.Label
		Me._Label21_0 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me._Label15_0 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Button2 = New System.Windows.Forms.Button
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.Licht_33 = New System.Windows.Forms.PictureBox
		Me.Command_13 = New System.Windows.Forms.Button
		Me.Licht_13 = New System.Windows.Forms.PictureBox
		Me.Licht_12 = New System.Windows.Forms.PictureBox
		Me.Label50 = New System.Windows.Forms.Label
		Me.Licht_51 = New System.Windows.Forms.PictureBox
		Me.Licht_32 = New System.Windows.Forms.PictureBox
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Command_33 = New System.Windows.Forms.Button
		Me.Label33 = New System.Windows.Forms.Label
		Me.Command_06 = New System.Windows.Forms.Button
		Me.Licht_11 = New System.Windows.Forms.PictureBox
		Me.Licht_41 = New System.Windows.Forms.PictureBox
		Me.Licht_31 = New System.Windows.Forms.PictureBox
		Me.Licht_21 = New System.Windows.Forms.PictureBox
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.Licht_62 = New System.Windows.Forms.PictureBox
		Me.Licht_72 = New System.Windows.Forms.PictureBox
		Me.Licht_71 = New System.Windows.Forms.PictureBox
		Me.Label51 = New System.Windows.Forms.Label
		Me.Licht_61 = New System.Windows.Forms.PictureBox
		Me.Label54 = New System.Windows.Forms.Label
		Me.Image1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label21 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label22 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label23 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label24 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label25 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label26 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label28 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label29 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label30 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label31 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Frame5.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame6.SuspendLayout()
		CType(Me.Licht_33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_21, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame7.SuspendLayout()
		CType(Me.Licht_62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_72, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_71, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Licht_61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Check1
		'
		resources.ApplyResources(Me.Check1, "Check1")
		Me.Check1.BackColor = System.Drawing.SystemColors.Control
		Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.Name = "Check1"
		Me.ToolTip1.SetToolTip(Me.Check1, resources.GetString("Check1.ToolTip"))
		Me.Check1.UseVisualStyleBackColor = False
		'
		'Command_12
		'
		resources.ApplyResources(Me.Command_12, "Command_12")
		Me.Command_12.BackColor = System.Drawing.SystemColors.Control
		Me.Command_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_12.Name = "Command_12"
		Me.ToolTip1.SetToolTip(Me.Command_12, resources.GetString("Command_12.ToolTip"))
		Me.Command_12.UseVisualStyleBackColor = False
		'
		'Command_51
		'
		resources.ApplyResources(Me.Command_51, "Command_51")
		Me.Command_51.BackColor = System.Drawing.SystemColors.Control
		Me.Command_51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_51.Name = "Command_51"
		Me.ToolTip1.SetToolTip(Me.Command_51, resources.GetString("Command_51.ToolTip"))
		Me.Command_51.UseVisualStyleBackColor = False
		'
		'Command_32
		'
		resources.ApplyResources(Me.Command_32, "Command_32")
		Me.Command_32.BackColor = System.Drawing.SystemColors.Control
		Me.Command_32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_32.Name = "Command_32"
		Me.ToolTip1.SetToolTip(Me.Command_32, resources.GetString("Command_32.ToolTip"))
		Me.Command_32.UseVisualStyleBackColor = False
		'
		'Command_11
		'
		resources.ApplyResources(Me.Command_11, "Command_11")
		Me.Command_11.BackColor = System.Drawing.SystemColors.Control
		Me.Command_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_11.Name = "Command_11"
		Me.ToolTip1.SetToolTip(Me.Command_11, resources.GetString("Command_11.ToolTip"))
		Me.Command_11.UseVisualStyleBackColor = False
		'
		'Command_21
		'
		resources.ApplyResources(Me.Command_21, "Command_21")
		Me.Command_21.BackColor = System.Drawing.SystemColors.Control
		Me.Command_21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_21.Name = "Command_21"
		Me.ToolTip1.SetToolTip(Me.Command_21, resources.GetString("Command_21.ToolTip"))
		Me.Command_21.UseVisualStyleBackColor = False
		'
		'Command_41
		'
		resources.ApplyResources(Me.Command_41, "Command_41")
		Me.Command_41.BackColor = System.Drawing.SystemColors.Control
		Me.Command_41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_41.Name = "Command_41"
		Me.ToolTip1.SetToolTip(Me.Command_41, resources.GetString("Command_41.ToolTip"))
		Me.Command_41.UseVisualStyleBackColor = False
		'
		'Command_31
		'
		resources.ApplyResources(Me.Command_31, "Command_31")
		Me.Command_31.BackColor = System.Drawing.SystemColors.Control
		Me.Command_31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_31.Name = "Command_31"
		Me.ToolTip1.SetToolTip(Me.Command_31, resources.GetString("Command_31.ToolTip"))
		Me.Command_31.UseVisualStyleBackColor = False
		'
		'Command_71
		'
		resources.ApplyResources(Me.Command_71, "Command_71")
		Me.Command_71.Name = "Command_71"
		Me.ToolTip1.SetToolTip(Me.Command_71, resources.GetString("Command_71.ToolTip"))
		Me.Command_71.UseVisualStyleBackColor = True
		'
		'Command_72
		'
		resources.ApplyResources(Me.Command_72, "Command_72")
		Me.Command_72.BackColor = System.Drawing.SystemColors.Control
		Me.Command_72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_72.Name = "Command_72"
		Me.ToolTip1.SetToolTip(Me.Command_72, resources.GetString("Command_72.ToolTip"))
		Me.Command_72.UseVisualStyleBackColor = False
		'
		'Command_61
		'
		resources.ApplyResources(Me.Command_61, "Command_61")
		Me.Command_61.BackColor = System.Drawing.SystemColors.Control
		Me.Command_61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_61.Name = "Command_61"
		Me.ToolTip1.SetToolTip(Me.Command_61, resources.GetString("Command_61.ToolTip"))
		Me.Command_61.UseVisualStyleBackColor = False
		'
		'Command_62
		'
		resources.ApplyResources(Me.Command_62, "Command_62")
		Me.Command_62.BackColor = System.Drawing.SystemColors.ControlDark
		Me.Command_62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_62.Name = "Command_62"
		Me.ToolTip1.SetToolTip(Me.Command_62, resources.GetString("Command_62.ToolTip"))
		Me.Command_62.UseVisualStyleBackColor = False
		'
		'Command_22
		'
		resources.ApplyResources(Me.Command_22, "Command_22")
		Me.Command_22.BackColor = System.Drawing.SystemColors.ControlDark
		Me.Command_22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_22.Name = "Command_22"
		Me.ToolTip1.SetToolTip(Me.Command_22, resources.GetString("Command_22.ToolTip"))
		Me.Command_22.UseVisualStyleBackColor = False
		'
		'Label32
		'
		resources.ApplyResources(Me.Label32, "Label32")
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Name = "Label32"
		Me.ToolTip1.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
		'
		'Frame5
		'
		resources.ApplyResources(Me.Frame5, "Frame5")
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.Check1)
		Me.Frame5.Controls.Add(Me.Text9)
		Me.Frame5.Controls.Add(Me.Text4)
		Me.Frame5.Controls.Add(Me.Label49)
		Me.Frame5.Controls.Add(Me.Label41)
		Me.Frame5.Controls.Add(Me._Label15_12)
		Me.Frame5.Controls.Add(Me._Label15_9)
		Me.Frame5.Controls.Add(Me.Label20)
		Me.Frame5.Controls.Add(Me._Label9_0)
		Me.Frame5.Controls.Add(Me.Label5)
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Name = "Frame5"
		Me.Frame5.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Frame5, resources.GetString("Frame5.ToolTip"))
		'
		'Text9
		'
		Me.Text9.AcceptsReturn = True
		resources.ApplyResources(Me.Text9, "Text9")
		Me.Text9.BackColor = System.Drawing.Color.White
		Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text9.Name = "Text9"
		Me.ToolTip1.SetToolTip(Me.Text9, resources.GetString("Text9.ToolTip"))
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
		'Label49
		'
		resources.ApplyResources(Me.Label49, "Label49")
		Me.Label49.BackColor = System.Drawing.SystemColors.Control
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Name = "Label49"
		Me.ToolTip1.SetToolTip(Me.Label49, resources.GetString("Label49.ToolTip"))
		'
		'Label41
		'
		resources.ApplyResources(Me.Label41, "Label41")
		Me.Label41.BackColor = System.Drawing.SystemColors.Control
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label41.Name = "Label41"
		Me.ToolTip1.SetToolTip(Me.Label41, resources.GetString("Label41.ToolTip"))
		'
		'_Label15_12
		'
		resources.ApplyResources(Me._Label15_12, "_Label15_12")
		Me._Label15_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_12, CType(12, Short))
		Me._Label15_12.Name = "_Label15_12"
		Me.ToolTip1.SetToolTip(Me._Label15_12, resources.GetString("_Label15_12.ToolTip"))
		'
		'_Label15_9
		'
		resources.ApplyResources(Me._Label15_9, "_Label15_9")
		Me._Label15_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_9, CType(9, Short))
		Me._Label15_9.Name = "_Label15_9"
		Me.ToolTip1.SetToolTip(Me._Label15_9, resources.GetString("_Label15_9.ToolTip"))
		'
		'Label20
		'
		resources.ApplyResources(Me.Label20, "Label20")
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Name = "Label20"
		Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
		'
		'_Label9_0
		'
		resources.ApplyResources(Me._Label9_0, "_Label9_0")
		Me._Label9_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_0.ForeColor = System.Drawing.Color.Black
		Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
		Me._Label9_0.Name = "_Label9_0"
		Me.ToolTip1.SetToolTip(Me._Label9_0, resources.GetString("_Label9_0.ToolTip"))
		'
		'Label5
		'
		resources.ApplyResources(Me.Label5, "Label5")
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Name = "Label5"
		Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
		'
		'Frame1
		'
		resources.ApplyResources(Me.Frame1, "Frame1")
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Text20)
		Me.Frame1.Controls.Add(Me._Label15_13)
		Me.Frame1.Controls.Add(Me.Label19)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Name = "Frame1"
		Me.Frame1.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Frame1, resources.GetString("Frame1.ToolTip"))
		'
		'Text20
		'
		Me.Text20.AcceptsReturn = True
		resources.ApplyResources(Me.Text20, "Text20")
		Me.Text20.BackColor = System.Drawing.SystemColors.Window
		Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text20.Name = "Text20"
		Me.ToolTip1.SetToolTip(Me.Text20, resources.GetString("Text20.ToolTip"))
		'
		'_Label15_13
		'
		resources.ApplyResources(Me._Label15_13, "_Label15_13")
		Me._Label15_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_13, CType(13, Short))
		Me._Label15_13.Name = "_Label15_13"
		Me.ToolTip1.SetToolTip(Me._Label15_13, resources.GetString("_Label15_13.ToolTip"))
		'
		'Label19
		'
		resources.ApplyResources(Me.Label19, "Label19")
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Name = "Label19"
		Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
		'
		'Text2
		'
		Me.Text2.AcceptsReturn = True
		resources.ApplyResources(Me.Text2, "Text2")
		Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.Name = "Text2"
		Me.ToolTip1.SetToolTip(Me.Text2, resources.GetString("Text2.ToolTip"))
		'
		'Frame4
		'
		resources.ApplyResources(Me.Frame4, "Frame4")
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.Text3)
		Me.Frame4.Controls.Add(Me.Text5)
		Me.Frame4.Controls.Add(Me._Label15_11)
		Me.Frame4.Controls.Add(Me._Label15_10)
		Me.Frame4.Controls.Add(Me.Label16)
		Me.Frame4.Controls.Add(Me.Label6)
		Me.Frame4.Controls.Add(Me.Label3)
		Me.Frame4.Controls.Add(Me.Label4)
		Me.Frame4.ForeColor = System.Drawing.Color.Black
		Me.Frame4.Name = "Frame4"
		Me.Frame4.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Frame4, resources.GetString("Frame4.ToolTip"))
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
		'Text5
		'
		Me.Text5.AcceptsReturn = True
		resources.ApplyResources(Me.Text5, "Text5")
		Me.Text5.BackColor = System.Drawing.SystemColors.Window
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.Name = "Text5"
		Me.ToolTip1.SetToolTip(Me.Text5, resources.GetString("Text5.ToolTip"))
		'
		'_Label15_11
		'
		resources.ApplyResources(Me._Label15_11, "_Label15_11")
		Me._Label15_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_11, CType(11, Short))
		Me._Label15_11.Name = "_Label15_11"
		Me.ToolTip1.SetToolTip(Me._Label15_11, resources.GetString("_Label15_11.ToolTip"))
		'
		'_Label15_10
		'
		resources.ApplyResources(Me._Label15_10, "_Label15_10")
		Me._Label15_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_10, CType(10, Short))
		Me._Label15_10.Name = "_Label15_10"
		Me.ToolTip1.SetToolTip(Me._Label15_10, resources.GetString("_Label15_10.ToolTip"))
		'
		'Label16
		'
		resources.ApplyResources(Me.Label16, "Label16")
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Name = "Label16"
		Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
		'
		'Label6
		'
		resources.ApplyResources(Me.Label6, "Label6")
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Name = "Label6"
		Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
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
		'Frame3
		'
		resources.ApplyResources(Me.Frame3, "Frame3")
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.Text7)
		Me.Frame3.Controls.Add(Me.Text15)
		Me.Frame3.Controls.Add(Me.Text8)
		Me.Frame3.Controls.Add(Me.Label40)
		Me.Frame3.Controls.Add(Me.Label39)
		Me.Frame3.Controls.Add(Me.Label38)
		Me.Frame3.Controls.Add(Me.Label37)
		Me.Frame3.Controls.Add(Me.Label36)
		Me.Frame3.Controls.Add(Me.Label7)
		Me.Frame3.Controls.Add(Me.Label14)
		Me.Frame3.Controls.Add(Me.Label8)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Name = "Frame3"
		Me.Frame3.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Frame3, resources.GetString("Frame3.ToolTip"))
		'
		'Text7
		'
		Me.Text7.AcceptsReturn = True
		resources.ApplyResources(Me.Text7, "Text7")
		Me.Text7.BackColor = System.Drawing.SystemColors.Window
		Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.Name = "Text7"
		Me.ToolTip1.SetToolTip(Me.Text7, resources.GetString("Text7.ToolTip"))
		'
		'Text15
		'
		Me.Text15.AcceptsReturn = True
		resources.ApplyResources(Me.Text15, "Text15")
		Me.Text15.BackColor = System.Drawing.SystemColors.Window
		Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text15.Name = "Text15"
		Me.ToolTip1.SetToolTip(Me.Text15, resources.GetString("Text15.ToolTip"))
		'
		'Text8
		'
		Me.Text8.AcceptsReturn = True
		resources.ApplyResources(Me.Text8, "Text8")
		Me.Text8.BackColor = System.Drawing.SystemColors.Window
		Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text8.Name = "Text8"
		Me.ToolTip1.SetToolTip(Me.Text8, resources.GetString("Text8.ToolTip"))
		'
		'Label40
		'
		resources.ApplyResources(Me.Label40, "Label40")
		Me.Label40.BackColor = System.Drawing.SystemColors.Control
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Name = "Label40"
		Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
		'
		'Label39
		'
		resources.ApplyResources(Me.Label39, "Label39")
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Name = "Label39"
		Me.ToolTip1.SetToolTip(Me.Label39, resources.GetString("Label39.ToolTip"))
		'
		'Label38
		'
		resources.ApplyResources(Me.Label38, "Label38")
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Name = "Label38"
		Me.ToolTip1.SetToolTip(Me.Label38, resources.GetString("Label38.ToolTip"))
		'
		'Label37
		'
		resources.ApplyResources(Me.Label37, "Label37")
		Me.Label37.BackColor = System.Drawing.SystemColors.Control
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Name = "Label37"
		Me.ToolTip1.SetToolTip(Me.Label37, resources.GetString("Label37.ToolTip"))
		'
		'Label36
		'
		resources.ApplyResources(Me.Label36, "Label36")
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Name = "Label36"
		Me.ToolTip1.SetToolTip(Me.Label36, resources.GetString("Label36.ToolTip"))
		'
		'Label7
		'
		resources.ApplyResources(Me.Label7, "Label7")
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Name = "Label7"
		Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
		'
		'Label14
		'
		resources.ApplyResources(Me.Label14, "Label14")
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Name = "Label14"
		Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
		'
		'Label8
		'
		resources.ApplyResources(Me.Label8, "Label8")
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Name = "Label8"
		Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
		'
		'Command_02
		'
		resources.ApplyResources(Me.Command_02, "Command_02")
		Me.Command_02.BackColor = System.Drawing.SystemColors.Control
		Me.Command_02.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_02.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_02.Name = "Command_02"
		Me.ToolTip1.SetToolTip(Me.Command_02, resources.GetString("Command_02.ToolTip"))
		Me.Command_02.UseVisualStyleBackColor = False
		'
		'Command_01
		'
		resources.ApplyResources(Me.Command_01, "Command_01")
		Me.Command_01.BackColor = System.Drawing.SystemColors.Control
		Me.Command_01.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_01.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_01.Name = "Command_01"
		Me.ToolTip1.SetToolTip(Me.Command_01, resources.GetString("Command_01.ToolTip"))
		Me.Command_01.UseVisualStyleBackColor = False
		'
		'Text22
		'
		Me.Text22.AcceptsReturn = True
		resources.ApplyResources(Me.Text22, "Text22")
		Me.Text22.BackColor = System.Drawing.Color.Blue
		Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text22.ForeColor = System.Drawing.Color.Yellow
		Me.Text22.Name = "Text22"
		Me.ToolTip1.SetToolTip(Me.Text22, resources.GetString("Text22.ToolTip"))
		'
		'Text21
		'
		Me.Text21.AcceptsReturn = True
		resources.ApplyResources(Me.Text21, "Text21")
		Me.Text21.BackColor = System.Drawing.Color.Blue
		Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text21.ForeColor = System.Drawing.Color.Yellow
		Me.Text21.Name = "Text21"
		Me.ToolTip1.SetToolTip(Me.Text21, resources.GetString("Text21.ToolTip"))
		'
		'Command_03
		'
		resources.ApplyResources(Me.Command_03, "Command_03")
		Me.Command_03.BackColor = System.Drawing.SystemColors.Control
		Me.Command_03.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_03.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_03.Name = "Command_03"
		Me.ToolTip1.SetToolTip(Me.Command_03, resources.GetString("Command_03.ToolTip"))
		Me.Command_03.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		resources.ApplyResources(Me.Frame2, "Frame2")
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.Option2)
		Me.Frame2.Controls.Add(Me.Option1)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Name = "Frame2"
		Me.Frame2.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Frame2, resources.GetString("Frame2.ToolTip"))
		'
		'Option2
		'
		resources.ApplyResources(Me.Option2, "Option2")
		Me.Option2.BackColor = System.Drawing.SystemColors.Control
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Name = "Option2"
		Me.Option2.TabStop = True
		Me.ToolTip1.SetToolTip(Me.Option2, resources.GetString("Option2.ToolTip"))
		Me.Option2.UseVisualStyleBackColor = False
		'
		'Option1
		'
		resources.ApplyResources(Me.Option1, "Option1")
		Me.Option1.BackColor = System.Drawing.SystemColors.Control
		Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.Name = "Option1"
		Me.Option1.TabStop = True
		Me.ToolTip1.SetToolTip(Me.Option1, resources.GetString("Option1.ToolTip"))
		Me.Option1.UseVisualStyleBackColor = False
		'
		'Command_04
		'
		resources.ApplyResources(Me.Command_04, "Command_04")
		Me.Command_04.BackColor = System.Drawing.SystemColors.Control
		Me.Command_04.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_04.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_04.Name = "Command_04"
		Me.ToolTip1.SetToolTip(Me.Command_04, resources.GetString("Command_04.ToolTip"))
		Me.Command_04.UseVisualStyleBackColor = False
		'
		'Command_05
		'
		resources.ApplyResources(Me.Command_05, "Command_05")
		Me.Command_05.BackColor = System.Drawing.SystemColors.Control
		Me.Command_05.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_05.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_05.Name = "Command_05"
		Me.ToolTip1.SetToolTip(Me.Command_05, resources.GetString("Command_05.ToolTip"))
		Me.Command_05.UseVisualStyleBackColor = False
		'
		'Label48
		'
		resources.ApplyResources(Me.Label48, "Label48")
		Me.Label48.BackColor = System.Drawing.Color.Transparent
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label48.Name = "Label48"
		Me.ToolTip1.SetToolTip(Me.Label48, resources.GetString("Label48.ToolTip"))
		'
		'Label47
		'
		resources.ApplyResources(Me.Label47, "Label47")
		Me.Label47.BackColor = System.Drawing.Color.Transparent
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label47.Name = "Label47"
		Me.ToolTip1.SetToolTip(Me.Label47, resources.GetString("Label47.ToolTip"))
		'
		'Label46
		'
		resources.ApplyResources(Me.Label46, "Label46")
		Me.Label46.BackColor = System.Drawing.Color.Transparent
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label46.Name = "Label46"
		Me.ToolTip1.SetToolTip(Me.Label46, resources.GetString("Label46.ToolTip"))
		'
		'Label45
		'
		resources.ApplyResources(Me.Label45, "Label45")
		Me.Label45.BackColor = System.Drawing.Color.Transparent
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Name = "Label45"
		Me.ToolTip1.SetToolTip(Me.Label45, resources.GetString("Label45.ToolTip"))
		'
		'Label44
		'
		resources.ApplyResources(Me.Label44, "Label44")
		Me.Label44.BackColor = System.Drawing.Color.Transparent
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label44.Name = "Label44"
		Me.ToolTip1.SetToolTip(Me.Label44, resources.GetString("Label44.ToolTip"))
		'
		'Label43
		'
		resources.ApplyResources(Me.Label43, "Label43")
		Me.Label43.BackColor = System.Drawing.Color.Transparent
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label43.Name = "Label43"
		Me.ToolTip1.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
		'
		'Label42
		'
		resources.ApplyResources(Me.Label42, "Label42")
		Me.Label42.BackColor = System.Drawing.Color.Transparent
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Name = "Label42"
		Me.ToolTip1.SetToolTip(Me.Label42, resources.GetString("Label42.ToolTip"))
		'
		'Label2
		'
		resources.ApplyResources(Me.Label2, "Label2")
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label2.Name = "Label2"
		Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
		'
		'Label1
		'
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.Color.Red
		Me.Label1.Name = "Label1"
		Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
		'
		'Label13
		'
		resources.ApplyResources(Me.Label13, "Label13")
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Name = "Label13"
		Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
		'
		'_Label15_8
		'
		resources.ApplyResources(Me._Label15_8, "_Label15_8")
		Me._Label15_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_8, CType(8, Short))
		Me._Label15_8.Name = "_Label15_8"
		Me.ToolTip1.SetToolTip(Me._Label15_8, resources.GetString("_Label15_8.ToolTip"))
		'
		'_Label31_3
		'
		resources.ApplyResources(Me._Label31_3, "_Label31_3")
		Me._Label31_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label31_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label31_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.SetIndex(Me._Label31_3, CType(3, Short))
		Me._Label31_3.Name = "_Label31_3"
		Me.ToolTip1.SetToolTip(Me._Label31_3, resources.GetString("_Label31_3.ToolTip"))
		'
		'_Label15_7
		'
		resources.ApplyResources(Me._Label15_7, "_Label15_7")
		Me._Label15_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_7, CType(7, Short))
		Me._Label15_7.Name = "_Label15_7"
		Me.ToolTip1.SetToolTip(Me._Label15_7, resources.GetString("_Label15_7.ToolTip"))
		'
		'_Label15_6
		'
		resources.ApplyResources(Me._Label15_6, "_Label15_6")
		Me._Label15_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_6, CType(6, Short))
		Me._Label15_6.Name = "_Label15_6"
		Me.ToolTip1.SetToolTip(Me._Label15_6, resources.GetString("_Label15_6.ToolTip"))
		'
		'_Label31_2
		'
		resources.ApplyResources(Me._Label31_2, "_Label31_2")
		Me._Label31_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label31_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label31_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.SetIndex(Me._Label31_2, CType(2, Short))
		Me._Label31_2.Name = "_Label31_2"
		Me.ToolTip1.SetToolTip(Me._Label31_2, resources.GetString("_Label31_2.ToolTip"))
		'
		'_Label15_5
		'
		resources.ApplyResources(Me._Label15_5, "_Label15_5")
		Me._Label15_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_5, CType(5, Short))
		Me._Label15_5.Name = "_Label15_5"
		Me.ToolTip1.SetToolTip(Me._Label15_5, resources.GetString("_Label15_5.ToolTip"))
		'
		'_Label15_4
		'
		resources.ApplyResources(Me._Label15_4, "_Label15_4")
		Me._Label15_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
		Me._Label15_4.Name = "_Label15_4"
		Me.ToolTip1.SetToolTip(Me._Label15_4, resources.GetString("_Label15_4.ToolTip"))
		'
		'_Label31_1
		'
		resources.ApplyResources(Me._Label31_1, "_Label31_1")
		Me._Label31_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label31_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label31_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.SetIndex(Me._Label31_1, CType(1, Short))
		Me._Label31_1.Name = "_Label31_1"
		Me.ToolTip1.SetToolTip(Me._Label31_1, resources.GetString("_Label31_1.ToolTip"))
		'
		'_Label15_3
		'
		resources.ApplyResources(Me._Label15_3, "_Label15_3")
		Me._Label15_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
		Me._Label15_3.Name = "_Label15_3"
		Me.ToolTip1.SetToolTip(Me._Label15_3, resources.GetString("_Label15_3.ToolTip"))
		'
		'_Label15_2
		'
		resources.ApplyResources(Me._Label15_2, "_Label15_2")
		Me._Label15_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
		Me._Label15_2.Name = "_Label15_2"
		Me.ToolTip1.SetToolTip(Me._Label15_2, resources.GetString("_Label15_2.ToolTip"))
		'
		'_Label31_0
		'
		resources.ApplyResources(Me._Label31_0, "_Label31_0")
		Me._Label31_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label31_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label31_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.SetIndex(Me._Label31_0, CType(0, Short))
		Me._Label31_0.Name = "_Label31_0"
		Me.ToolTip1.SetToolTip(Me._Label31_0, resources.GetString("_Label31_0.ToolTip"))
		'
		'_Label30_6
		'
		resources.ApplyResources(Me._Label30_6, "_Label30_6")
		Me._Label30_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label30_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label30_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.SetIndex(Me._Label30_6, CType(6, Short))
		Me._Label30_6.Name = "_Label30_6"
		Me.ToolTip1.SetToolTip(Me._Label30_6, resources.GetString("_Label30_6.ToolTip"))
		'
		'_Label30_5
		'
		resources.ApplyResources(Me._Label30_5, "_Label30_5")
		Me._Label30_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label30_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label30_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.SetIndex(Me._Label30_5, CType(5, Short))
		Me._Label30_5.Name = "_Label30_5"
		Me.ToolTip1.SetToolTip(Me._Label30_5, resources.GetString("_Label30_5.ToolTip"))
		'
		'_Label30_4
		'
		resources.ApplyResources(Me._Label30_4, "_Label30_4")
		Me._Label30_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label30_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label30_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.SetIndex(Me._Label30_4, CType(4, Short))
		Me._Label30_4.Name = "_Label30_4"
		Me.ToolTip1.SetToolTip(Me._Label30_4, resources.GetString("_Label30_4.ToolTip"))
		'
		'_Label30_3
		'
		resources.ApplyResources(Me._Label30_3, "_Label30_3")
		Me._Label30_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label30_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label30_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.SetIndex(Me._Label30_3, CType(3, Short))
		Me._Label30_3.Name = "_Label30_3"
		Me.ToolTip1.SetToolTip(Me._Label30_3, resources.GetString("_Label30_3.ToolTip"))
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
		'_Label29_6
		'
		resources.ApplyResources(Me._Label29_6, "_Label29_6")
		Me._Label29_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label29_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label29_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label29.SetIndex(Me._Label29_6, CType(6, Short))
		Me._Label29_6.Name = "_Label29_6"
		Me.ToolTip1.SetToolTip(Me._Label29_6, resources.GetString("_Label29_6.ToolTip"))
		'
		'_Label29_5
		'
		resources.ApplyResources(Me._Label29_5, "_Label29_5")
		Me._Label29_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label29_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label29_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label29.SetIndex(Me._Label29_5, CType(5, Short))
		Me._Label29_5.Name = "_Label29_5"
		Me.ToolTip1.SetToolTip(Me._Label29_5, resources.GetString("_Label29_5.ToolTip"))
		'
		'_Label29_4
		'
		resources.ApplyResources(Me._Label29_4, "_Label29_4")
		Me._Label29_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label29_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label29_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label29.SetIndex(Me._Label29_4, CType(4, Short))
		Me._Label29_4.Name = "_Label29_4"
		Me.ToolTip1.SetToolTip(Me._Label29_4, resources.GetString("_Label29_4.ToolTip"))
		'
		'_Label29_3
		'
		resources.ApplyResources(Me._Label29_3, "_Label29_3")
		Me._Label29_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label29_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label29_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label29.SetIndex(Me._Label29_3, CType(3, Short))
		Me._Label29_3.Name = "_Label29_3"
		Me.ToolTip1.SetToolTip(Me._Label29_3, resources.GetString("_Label29_3.ToolTip"))
		'
		'_Label29_2
		'
		resources.ApplyResources(Me._Label29_2, "_Label29_2")
		Me._Label29_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label29_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label29_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label29.SetIndex(Me._Label29_2, CType(2, Short))
		Me._Label29_2.Name = "_Label29_2"
		Me.ToolTip1.SetToolTip(Me._Label29_2, resources.GetString("_Label29_2.ToolTip"))
		'
		'_Label29_1
		'
		resources.ApplyResources(Me._Label29_1, "_Label29_1")
		Me._Label29_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label29_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label29_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label29.SetIndex(Me._Label29_1, CType(1, Short))
		Me._Label29_1.Name = "_Label29_1"
		Me.ToolTip1.SetToolTip(Me._Label29_1, resources.GetString("_Label29_1.ToolTip"))
		'
		'_Label28_6
		'
		resources.ApplyResources(Me._Label28_6, "_Label28_6")
		Me._Label28_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label28_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label28_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label28.SetIndex(Me._Label28_6, CType(6, Short))
		Me._Label28_6.Name = "_Label28_6"
		Me.ToolTip1.SetToolTip(Me._Label28_6, resources.GetString("_Label28_6.ToolTip"))
		'
		'_Label28_5
		'
		resources.ApplyResources(Me._Label28_5, "_Label28_5")
		Me._Label28_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label28_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label28_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label28.SetIndex(Me._Label28_5, CType(5, Short))
		Me._Label28_5.Name = "_Label28_5"
		Me.ToolTip1.SetToolTip(Me._Label28_5, resources.GetString("_Label28_5.ToolTip"))
		'
		'_Label28_4
		'
		resources.ApplyResources(Me._Label28_4, "_Label28_4")
		Me._Label28_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label28_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label28_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label28.SetIndex(Me._Label28_4, CType(4, Short))
		Me._Label28_4.Name = "_Label28_4"
		Me.ToolTip1.SetToolTip(Me._Label28_4, resources.GetString("_Label28_4.ToolTip"))
		'
		'_Label28_3
		'
		resources.ApplyResources(Me._Label28_3, "_Label28_3")
		Me._Label28_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label28_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label28_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label28.SetIndex(Me._Label28_3, CType(3, Short))
		Me._Label28_3.Name = "_Label28_3"
		Me.ToolTip1.SetToolTip(Me._Label28_3, resources.GetString("_Label28_3.ToolTip"))
		'
		'_Label28_2
		'
		resources.ApplyResources(Me._Label28_2, "_Label28_2")
		Me._Label28_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label28_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label28_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label28.SetIndex(Me._Label28_2, CType(2, Short))
		Me._Label28_2.Name = "_Label28_2"
		Me.ToolTip1.SetToolTip(Me._Label28_2, resources.GetString("_Label28_2.ToolTip"))
		'
		'_Label28_1
		'
		resources.ApplyResources(Me._Label28_1, "_Label28_1")
		Me._Label28_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label28_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label28_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label28.SetIndex(Me._Label28_1, CType(1, Short))
		Me._Label28_1.Name = "_Label28_1"
		Me.ToolTip1.SetToolTip(Me._Label28_1, resources.GetString("_Label28_1.ToolTip"))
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
		'_Label29_0
		'
		resources.ApplyResources(Me._Label29_0, "_Label29_0")
		Me._Label29_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label29_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label29_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label29.SetIndex(Me._Label29_0, CType(0, Short))
		Me._Label29_0.Name = "_Label29_0"
		Me.ToolTip1.SetToolTip(Me._Label29_0, resources.GetString("_Label29_0.ToolTip"))
		'
		'_Label15_1
		'
		resources.ApplyResources(Me._Label15_1, "_Label15_1")
		Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
		Me._Label15_1.Name = "_Label15_1"
		Me.ToolTip1.SetToolTip(Me._Label15_1, resources.GetString("_Label15_1.ToolTip"))
		'
		'_Label28_0
		'
		resources.ApplyResources(Me._Label28_0, "_Label28_0")
		Me._Label28_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label28_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label28_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label28.SetIndex(Me._Label28_0, CType(0, Short))
		Me._Label28_0.Name = "_Label28_0"
		Me.ToolTip1.SetToolTip(Me._Label28_0, resources.GetString("_Label28_0.ToolTip"))
		'
		'Label27
		'
		resources.ApplyResources(Me.Label27, "Label27")
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Name = "Label27"
		Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
		'
		'_Label26_6
		'
		resources.ApplyResources(Me._Label26_6, "_Label26_6")
		Me._Label26_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label26_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label26_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.SetIndex(Me._Label26_6, CType(6, Short))
		Me._Label26_6.Name = "_Label26_6"
		Me.ToolTip1.SetToolTip(Me._Label26_6, resources.GetString("_Label26_6.ToolTip"))
		'
		'_Label25_6
		'
		resources.ApplyResources(Me._Label25_6, "_Label25_6")
		Me._Label25_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.SetIndex(Me._Label25_6, CType(6, Short))
		Me._Label25_6.Name = "_Label25_6"
		Me.ToolTip1.SetToolTip(Me._Label25_6, resources.GetString("_Label25_6.ToolTip"))
		'
		'_Label24_6
		'
		resources.ApplyResources(Me._Label24_6, "_Label24_6")
		Me._Label24_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.SetIndex(Me._Label24_6, CType(6, Short))
		Me._Label24_6.Name = "_Label24_6"
		Me.ToolTip1.SetToolTip(Me._Label24_6, resources.GetString("_Label24_6.ToolTip"))
		'
		'_Label23_6
		'
		resources.ApplyResources(Me._Label23_6, "_Label23_6")
		Me._Label23_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.SetIndex(Me._Label23_6, CType(6, Short))
		Me._Label23_6.Name = "_Label23_6"
		Me.ToolTip1.SetToolTip(Me._Label23_6, resources.GetString("_Label23_6.ToolTip"))
		'
		'_Label22_6
		'
		resources.ApplyResources(Me._Label22_6, "_Label22_6")
		Me._Label22_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_6.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_6, CType(6, Short))
		Me._Label22_6.Name = "_Label22_6"
		Me.ToolTip1.SetToolTip(Me._Label22_6, resources.GetString("_Label22_6.ToolTip"))
		'
		'_Label21_6
		'
		resources.ApplyResources(Me._Label21_6, "_Label21_6")
		Me._Label21_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_6.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_6, CType(6, Short))
		Me._Label21_6.Name = "_Label21_6"
		Me.ToolTip1.SetToolTip(Me._Label21_6, resources.GetString("_Label21_6.ToolTip"))
		'
		'_Label26_5
		'
		resources.ApplyResources(Me._Label26_5, "_Label26_5")
		Me._Label26_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label26_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label26_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.SetIndex(Me._Label26_5, CType(5, Short))
		Me._Label26_5.Name = "_Label26_5"
		Me.ToolTip1.SetToolTip(Me._Label26_5, resources.GetString("_Label26_5.ToolTip"))
		'
		'_Label25_5
		'
		resources.ApplyResources(Me._Label25_5, "_Label25_5")
		Me._Label25_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.SetIndex(Me._Label25_5, CType(5, Short))
		Me._Label25_5.Name = "_Label25_5"
		Me.ToolTip1.SetToolTip(Me._Label25_5, resources.GetString("_Label25_5.ToolTip"))
		'
		'_Label24_5
		'
		resources.ApplyResources(Me._Label24_5, "_Label24_5")
		Me._Label24_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.SetIndex(Me._Label24_5, CType(5, Short))
		Me._Label24_5.Name = "_Label24_5"
		Me.ToolTip1.SetToolTip(Me._Label24_5, resources.GetString("_Label24_5.ToolTip"))
		'
		'_Label23_5
		'
		resources.ApplyResources(Me._Label23_5, "_Label23_5")
		Me._Label23_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.SetIndex(Me._Label23_5, CType(5, Short))
		Me._Label23_5.Name = "_Label23_5"
		Me.ToolTip1.SetToolTip(Me._Label23_5, resources.GetString("_Label23_5.ToolTip"))
		'
		'_Label22_5
		'
		resources.ApplyResources(Me._Label22_5, "_Label22_5")
		Me._Label22_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_5.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_5, CType(5, Short))
		Me._Label22_5.Name = "_Label22_5"
		Me.ToolTip1.SetToolTip(Me._Label22_5, resources.GetString("_Label22_5.ToolTip"))
		'
		'_Label21_5
		'
		resources.ApplyResources(Me._Label21_5, "_Label21_5")
		Me._Label21_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_5.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_5, CType(5, Short))
		Me._Label21_5.Name = "_Label21_5"
		Me.ToolTip1.SetToolTip(Me._Label21_5, resources.GetString("_Label21_5.ToolTip"))
		'
		'_Label26_4
		'
		resources.ApplyResources(Me._Label26_4, "_Label26_4")
		Me._Label26_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label26_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label26_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.SetIndex(Me._Label26_4, CType(4, Short))
		Me._Label26_4.Name = "_Label26_4"
		Me.ToolTip1.SetToolTip(Me._Label26_4, resources.GetString("_Label26_4.ToolTip"))
		'
		'_Label25_4
		'
		resources.ApplyResources(Me._Label25_4, "_Label25_4")
		Me._Label25_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.SetIndex(Me._Label25_4, CType(4, Short))
		Me._Label25_4.Name = "_Label25_4"
		Me.ToolTip1.SetToolTip(Me._Label25_4, resources.GetString("_Label25_4.ToolTip"))
		'
		'_Label24_4
		'
		resources.ApplyResources(Me._Label24_4, "_Label24_4")
		Me._Label24_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.SetIndex(Me._Label24_4, CType(4, Short))
		Me._Label24_4.Name = "_Label24_4"
		Me.ToolTip1.SetToolTip(Me._Label24_4, resources.GetString("_Label24_4.ToolTip"))
		'
		'_Label23_4
		'
		resources.ApplyResources(Me._Label23_4, "_Label23_4")
		Me._Label23_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.SetIndex(Me._Label23_4, CType(4, Short))
		Me._Label23_4.Name = "_Label23_4"
		Me.ToolTip1.SetToolTip(Me._Label23_4, resources.GetString("_Label23_4.ToolTip"))
		'
		'_Label22_4
		'
		resources.ApplyResources(Me._Label22_4, "_Label22_4")
		Me._Label22_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_4.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_4, CType(4, Short))
		Me._Label22_4.Name = "_Label22_4"
		Me.ToolTip1.SetToolTip(Me._Label22_4, resources.GetString("_Label22_4.ToolTip"))
		'
		'_Label21_4
		'
		resources.ApplyResources(Me._Label21_4, "_Label21_4")
		Me._Label21_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_4.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_4, CType(4, Short))
		Me._Label21_4.Name = "_Label21_4"
		Me.ToolTip1.SetToolTip(Me._Label21_4, resources.GetString("_Label21_4.ToolTip"))
		'
		'_Label26_3
		'
		resources.ApplyResources(Me._Label26_3, "_Label26_3")
		Me._Label26_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label26_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label26_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.SetIndex(Me._Label26_3, CType(3, Short))
		Me._Label26_3.Name = "_Label26_3"
		Me.ToolTip1.SetToolTip(Me._Label26_3, resources.GetString("_Label26_3.ToolTip"))
		'
		'_Label25_3
		'
		resources.ApplyResources(Me._Label25_3, "_Label25_3")
		Me._Label25_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.SetIndex(Me._Label25_3, CType(3, Short))
		Me._Label25_3.Name = "_Label25_3"
		Me.ToolTip1.SetToolTip(Me._Label25_3, resources.GetString("_Label25_3.ToolTip"))
		'
		'_Label24_3
		'
		resources.ApplyResources(Me._Label24_3, "_Label24_3")
		Me._Label24_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.SetIndex(Me._Label24_3, CType(3, Short))
		Me._Label24_3.Name = "_Label24_3"
		Me.ToolTip1.SetToolTip(Me._Label24_3, resources.GetString("_Label24_3.ToolTip"))
		'
		'_Label23_3
		'
		resources.ApplyResources(Me._Label23_3, "_Label23_3")
		Me._Label23_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.SetIndex(Me._Label23_3, CType(3, Short))
		Me._Label23_3.Name = "_Label23_3"
		Me.ToolTip1.SetToolTip(Me._Label23_3, resources.GetString("_Label23_3.ToolTip"))
		'
		'_Label22_3
		'
		resources.ApplyResources(Me._Label22_3, "_Label22_3")
		Me._Label22_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_3.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_3, CType(3, Short))
		Me._Label22_3.Name = "_Label22_3"
		Me.ToolTip1.SetToolTip(Me._Label22_3, resources.GetString("_Label22_3.ToolTip"))
		'
		'_Label21_3
		'
		resources.ApplyResources(Me._Label21_3, "_Label21_3")
		Me._Label21_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_3.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_3, CType(3, Short))
		Me._Label21_3.Name = "_Label21_3"
		Me.ToolTip1.SetToolTip(Me._Label21_3, resources.GetString("_Label21_3.ToolTip"))
		'
		'_Label26_2
		'
		resources.ApplyResources(Me._Label26_2, "_Label26_2")
		Me._Label26_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label26_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label26_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.SetIndex(Me._Label26_2, CType(2, Short))
		Me._Label26_2.Name = "_Label26_2"
		Me.ToolTip1.SetToolTip(Me._Label26_2, resources.GetString("_Label26_2.ToolTip"))
		'
		'_Label25_2
		'
		resources.ApplyResources(Me._Label25_2, "_Label25_2")
		Me._Label25_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.SetIndex(Me._Label25_2, CType(2, Short))
		Me._Label25_2.Name = "_Label25_2"
		Me.ToolTip1.SetToolTip(Me._Label25_2, resources.GetString("_Label25_2.ToolTip"))
		'
		'_Label24_2
		'
		resources.ApplyResources(Me._Label24_2, "_Label24_2")
		Me._Label24_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.SetIndex(Me._Label24_2, CType(2, Short))
		Me._Label24_2.Name = "_Label24_2"
		Me.ToolTip1.SetToolTip(Me._Label24_2, resources.GetString("_Label24_2.ToolTip"))
		'
		'_Label23_2
		'
		resources.ApplyResources(Me._Label23_2, "_Label23_2")
		Me._Label23_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.SetIndex(Me._Label23_2, CType(2, Short))
		Me._Label23_2.Name = "_Label23_2"
		Me.ToolTip1.SetToolTip(Me._Label23_2, resources.GetString("_Label23_2.ToolTip"))
		'
		'_Label22_2
		'
		resources.ApplyResources(Me._Label22_2, "_Label22_2")
		Me._Label22_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_2.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_2, CType(2, Short))
		Me._Label22_2.Name = "_Label22_2"
		Me.ToolTip1.SetToolTip(Me._Label22_2, resources.GetString("_Label22_2.ToolTip"))
		'
		'_Label21_2
		'
		resources.ApplyResources(Me._Label21_2, "_Label21_2")
		Me._Label21_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_2.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_2, CType(2, Short))
		Me._Label21_2.Name = "_Label21_2"
		Me.ToolTip1.SetToolTip(Me._Label21_2, resources.GetString("_Label21_2.ToolTip"))
		'
		'_Label26_1
		'
		resources.ApplyResources(Me._Label26_1, "_Label26_1")
		Me._Label26_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label26_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label26_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.SetIndex(Me._Label26_1, CType(1, Short))
		Me._Label26_1.Name = "_Label26_1"
		Me.ToolTip1.SetToolTip(Me._Label26_1, resources.GetString("_Label26_1.ToolTip"))
		'
		'_Label25_1
		'
		resources.ApplyResources(Me._Label25_1, "_Label25_1")
		Me._Label25_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.SetIndex(Me._Label25_1, CType(1, Short))
		Me._Label25_1.Name = "_Label25_1"
		Me.ToolTip1.SetToolTip(Me._Label25_1, resources.GetString("_Label25_1.ToolTip"))
		'
		'_Label24_1
		'
		resources.ApplyResources(Me._Label24_1, "_Label24_1")
		Me._Label24_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.SetIndex(Me._Label24_1, CType(1, Short))
		Me._Label24_1.Name = "_Label24_1"
		Me.ToolTip1.SetToolTip(Me._Label24_1, resources.GetString("_Label24_1.ToolTip"))
		'
		'_Label23_1
		'
		resources.ApplyResources(Me._Label23_1, "_Label23_1")
		Me._Label23_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.SetIndex(Me._Label23_1, CType(1, Short))
		Me._Label23_1.Name = "_Label23_1"
		Me.ToolTip1.SetToolTip(Me._Label23_1, resources.GetString("_Label23_1.ToolTip"))
		'
		'_Label22_1
		'
		resources.ApplyResources(Me._Label22_1, "_Label22_1")
		Me._Label22_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_1.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_1, CType(1, Short))
		Me._Label22_1.Name = "_Label22_1"
		Me.ToolTip1.SetToolTip(Me._Label22_1, resources.GetString("_Label22_1.ToolTip"))
		'
		'_Label21_1
		'
		resources.ApplyResources(Me._Label21_1, "_Label21_1")
		Me._Label21_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_1.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_1, CType(1, Short))
		Me._Label21_1.Name = "_Label21_1"
		Me.ToolTip1.SetToolTip(Me._Label21_1, resources.GetString("_Label21_1.ToolTip"))
		'
		'_Label26_0
		'
		resources.ApplyResources(Me._Label26_0, "_Label26_0")
		Me._Label26_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label26_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label26_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.SetIndex(Me._Label26_0, CType(0, Short))
		Me._Label26_0.Name = "_Label26_0"
		Me.ToolTip1.SetToolTip(Me._Label26_0, resources.GetString("_Label26_0.ToolTip"))
		'
		'_Label25_0
		'
		resources.ApplyResources(Me._Label25_0, "_Label25_0")
		Me._Label25_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label25_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label25_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.SetIndex(Me._Label25_0, CType(0, Short))
		Me._Label25_0.Name = "_Label25_0"
		Me.ToolTip1.SetToolTip(Me._Label25_0, resources.GetString("_Label25_0.ToolTip"))
		'
		'_Label24_0
		'
		resources.ApplyResources(Me._Label24_0, "_Label24_0")
		Me._Label24_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label24_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label24_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.SetIndex(Me._Label24_0, CType(0, Short))
		Me._Label24_0.Name = "_Label24_0"
		Me.ToolTip1.SetToolTip(Me._Label24_0, resources.GetString("_Label24_0.ToolTip"))
		'
		'_Label23_0
		'
		resources.ApplyResources(Me._Label23_0, "_Label23_0")
		Me._Label23_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label23_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label23_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.SetIndex(Me._Label23_0, CType(0, Short))
		Me._Label23_0.Name = "_Label23_0"
		Me.ToolTip1.SetToolTip(Me._Label23_0, resources.GetString("_Label23_0.ToolTip"))
		'
		'_Label22_0
		'
		resources.ApplyResources(Me._Label22_0, "_Label22_0")
		Me._Label22_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label22_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label22_0.ForeColor = System.Drawing.Color.Blue
		Me.Label22.SetIndex(Me._Label22_0, CType(0, Short))
		Me._Label22_0.Name = "_Label22_0"
		Me.ToolTip1.SetToolTip(Me._Label22_0, resources.GetString("_Label22_0.ToolTip"))
		'
		'_Label21_0
		'
		resources.ApplyResources(Me._Label21_0, "_Label21_0")
		Me._Label21_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label21_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label21_0.ForeColor = System.Drawing.Color.Blue
		Me.Label21.SetIndex(Me._Label21_0, CType(0, Short))
		Me._Label21_0.Name = "_Label21_0"
		Me.ToolTip1.SetToolTip(Me._Label21_0, resources.GetString("_Label21_0.ToolTip"))
		'
		'Label18
		'
		resources.ApplyResources(Me.Label18, "Label18")
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Name = "Label18"
		Me.ToolTip1.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
		'
		'Label17
		'
		resources.ApplyResources(Me.Label17, "Label17")
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Name = "Label17"
		Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
		'
		'_Label15_0
		'
		resources.ApplyResources(Me._Label15_0, "_Label15_0")
		Me._Label15_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label15_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
		Me._Label15_0.Name = "_Label15_0"
		Me.ToolTip1.SetToolTip(Me._Label15_0, resources.GetString("_Label15_0.ToolTip"))
		'
		'Label12
		'
		resources.ApplyResources(Me.Label12, "Label12")
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Name = "Label12"
		Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
		'
		'Label11
		'
		resources.ApplyResources(Me.Label11, "Label11")
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Name = "Label11"
		Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
		'
		'Label10
		'
		resources.ApplyResources(Me.Label10, "Label10")
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Name = "Label10"
		Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
		'
		'Button2
		'
		resources.ApplyResources(Me.Button2, "Button2")
		Me.Button2.BackColor = System.Drawing.Color.Red
		Me.Button2.Name = "Button2"
		Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
		Me.Button2.UseVisualStyleBackColor = False
		'
		'Frame6
		'
		resources.ApplyResources(Me.Frame6, "Frame6")
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(Me.Licht_33)
		Me.Frame6.Controls.Add(Me.Command_22)
		Me.Frame6.Controls.Add(Me.Command_12)
		Me.Frame6.Controls.Add(Me.Command_13)
		Me.Frame6.Controls.Add(Me.Licht_13)
		Me.Frame6.Controls.Add(Me.Licht_12)
		Me.Frame6.Controls.Add(Me.Label50)
		Me.Frame6.Controls.Add(Me.Command_51)
		Me.Frame6.Controls.Add(Me.Command_32)
		Me.Frame6.Controls.Add(Me.Licht_51)
		Me.Frame6.Controls.Add(Me.Licht_32)
		Me.Frame6.Controls.Add(Me.Label35)
		Me.Frame6.Controls.Add(Me.Label34)
		Me.Frame6.Controls.Add(Me.Label32)
		Me.Frame6.Controls.Add(Me.Command_33)
		Me.Frame6.Controls.Add(Me.Label33)
		Me.Frame6.Controls.Add(Me.Command_06)
		Me.Frame6.Controls.Add(Me.Command_11)
		Me.Frame6.Controls.Add(Me.Command_41)
		Me.Frame6.Controls.Add(Me.Command_31)
		Me.Frame6.Controls.Add(Me.Licht_11)
		Me.Frame6.Controls.Add(Me.Licht_41)
		Me.Frame6.Controls.Add(Me.Command_21)
		Me.Frame6.Controls.Add(Me.Licht_31)
		Me.Frame6.Controls.Add(Me.Licht_21)
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Name = "Frame6"
		Me.Frame6.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Frame6, resources.GetString("Frame6.ToolTip"))
		'
		'Licht_33
		'
		resources.ApplyResources(Me.Licht_33, "Licht_33")
		Me.Licht_33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_33.Name = "Licht_33"
		Me.Licht_33.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_33, resources.GetString("Licht_33.ToolTip"))
		'
		'Command_13
		'
		resources.ApplyResources(Me.Command_13, "Command_13")
		Me.Command_13.BackColor = System.Drawing.SystemColors.ControlDark
		Me.Command_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_13.Name = "Command_13"
		Me.ToolTip1.SetToolTip(Me.Command_13, resources.GetString("Command_13.ToolTip"))
		Me.Command_13.UseVisualStyleBackColor = False
		'
		'Licht_13
		'
		resources.ApplyResources(Me.Licht_13, "Licht_13")
		Me.Licht_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_13.Name = "Licht_13"
		Me.Licht_13.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_13, resources.GetString("Licht_13.ToolTip"))
		'
		'Licht_12
		'
		resources.ApplyResources(Me.Licht_12, "Licht_12")
		Me.Licht_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_12.Name = "Licht_12"
		Me.Licht_12.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_12, resources.GetString("Licht_12.ToolTip"))
		'
		'Label50
		'
		resources.ApplyResources(Me.Label50, "Label50")
		Me.Label50.BackColor = System.Drawing.SystemColors.Control
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.Name = "Label50"
		Me.ToolTip1.SetToolTip(Me.Label50, resources.GetString("Label50.ToolTip"))
		'
		'Licht_51
		'
		resources.ApplyResources(Me.Licht_51, "Licht_51")
		Me.Licht_51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_51.Name = "Licht_51"
		Me.Licht_51.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_51, resources.GetString("Licht_51.ToolTip"))
		'
		'Licht_32
		'
		resources.ApplyResources(Me.Licht_32, "Licht_32")
		Me.Licht_32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_32.Name = "Licht_32"
		Me.Licht_32.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_32, resources.GetString("Licht_32.ToolTip"))
		'
		'Label35
		'
		resources.ApplyResources(Me.Label35, "Label35")
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Name = "Label35"
		Me.ToolTip1.SetToolTip(Me.Label35, resources.GetString("Label35.ToolTip"))
		'
		'Label34
		'
		resources.ApplyResources(Me.Label34, "Label34")
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Name = "Label34"
		Me.ToolTip1.SetToolTip(Me.Label34, resources.GetString("Label34.ToolTip"))
		'
		'Command_33
		'
		resources.ApplyResources(Me.Command_33, "Command_33")
		Me.Command_33.BackColor = System.Drawing.SystemColors.ControlDark
		Me.Command_33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_33.Name = "Command_33"
		Me.ToolTip1.SetToolTip(Me.Command_33, resources.GetString("Command_33.ToolTip"))
		Me.Command_33.UseVisualStyleBackColor = False
		'
		'Label33
		'
		resources.ApplyResources(Me.Label33, "Label33")
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Name = "Label33"
		Me.ToolTip1.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip"))
		'
		'Command_06
		'
		resources.ApplyResources(Me.Command_06, "Command_06")
		Me.Command_06.BackColor = System.Drawing.SystemColors.ControlDark
		Me.Command_06.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command_06.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command_06.Name = "Command_06"
		Me.ToolTip1.SetToolTip(Me.Command_06, resources.GetString("Command_06.ToolTip"))
		Me.Command_06.UseVisualStyleBackColor = False
		'
		'Licht_11
		'
		resources.ApplyResources(Me.Licht_11, "Licht_11")
		Me.Licht_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_11.Name = "Licht_11"
		Me.Licht_11.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_11, resources.GetString("Licht_11.ToolTip"))
		'
		'Licht_41
		'
		resources.ApplyResources(Me.Licht_41, "Licht_41")
		Me.Licht_41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_41.Name = "Licht_41"
		Me.Licht_41.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_41, resources.GetString("Licht_41.ToolTip"))
		'
		'Licht_31
		'
		resources.ApplyResources(Me.Licht_31, "Licht_31")
		Me.Licht_31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_31.Name = "Licht_31"
		Me.Licht_31.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_31, resources.GetString("Licht_31.ToolTip"))
		'
		'Licht_21
		'
		resources.ApplyResources(Me.Licht_21, "Licht_21")
		Me.Licht_21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_21.Name = "Licht_21"
		Me.Licht_21.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_21, resources.GetString("Licht_21.ToolTip"))
		'
		'Frame7
		'
		resources.ApplyResources(Me.Frame7, "Frame7")
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Controls.Add(Me.Licht_62)
		Me.Frame7.Controls.Add(Me.Command_71)
		Me.Frame7.Controls.Add(Me.Licht_72)
		Me.Frame7.Controls.Add(Me.Licht_71)
		Me.Frame7.Controls.Add(Me.Label51)
		Me.Frame7.Controls.Add(Me.Command_62)
		Me.Frame7.Controls.Add(Me.Command_72)
		Me.Frame7.Controls.Add(Me.Command_61)
		Me.Frame7.Controls.Add(Me.Licht_61)
		Me.Frame7.Controls.Add(Me.Label54)
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Name = "Frame7"
		Me.Frame7.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Frame7, resources.GetString("Frame7.ToolTip"))
		'
		'Licht_62
		'
		resources.ApplyResources(Me.Licht_62, "Licht_62")
		Me.Licht_62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_62.Name = "Licht_62"
		Me.Licht_62.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_62, resources.GetString("Licht_62.ToolTip"))
		'
		'Licht_72
		'
		resources.ApplyResources(Me.Licht_72, "Licht_72")
		Me.Licht_72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_72.Name = "Licht_72"
		Me.Licht_72.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_72, resources.GetString("Licht_72.ToolTip"))
		'
		'Licht_71
		'
		resources.ApplyResources(Me.Licht_71, "Licht_71")
		Me.Licht_71.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_71.Name = "Licht_71"
		Me.Licht_71.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_71, resources.GetString("Licht_71.ToolTip"))
		'
		'Label51
		'
		resources.ApplyResources(Me.Label51, "Label51")
		Me.Label51.BackColor = System.Drawing.SystemColors.Control
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Name = "Label51"
		Me.ToolTip1.SetToolTip(Me.Label51, resources.GetString("Label51.ToolTip"))
		'
		'Licht_61
		'
		resources.ApplyResources(Me.Licht_61, "Licht_61")
		Me.Licht_61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Licht_61.Name = "Licht_61"
		Me.Licht_61.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Licht_61, resources.GetString("Licht_61.ToolTip"))
		'
		'Label54
		'
		resources.ApplyResources(Me.Label54, "Label54")
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.Name = "Label54"
		Me.ToolTip1.SetToolTip(Me.Label54, resources.GetString("Label54.ToolTip"))
		'
		'Form2
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = False
		Me.Controls.Add(Me.Frame7)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.Command_04)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Command_02)
		Me.Controls.Add(Me.Command_01)
		Me.Controls.Add(Me.Command_03)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Command_05)
		Me.Controls.Add(Me.Label48)
		Me.Controls.Add(Me.Label47)
		Me.Controls.Add(Me.Label46)
		Me.Controls.Add(Me.Label45)
		Me.Controls.Add(Me.Label44)
		Me.Controls.Add(Me.Label43)
		Me.Controls.Add(Me.Label42)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me._Label15_8)
		Me.Controls.Add(Me._Label31_3)
		Me.Controls.Add(Me._Label15_7)
		Me.Controls.Add(Me._Label15_6)
		Me.Controls.Add(Me._Label31_2)
		Me.Controls.Add(Me._Label15_5)
		Me.Controls.Add(Me._Label15_4)
		Me.Controls.Add(Me._Label31_1)
		Me.Controls.Add(Me._Label15_3)
		Me.Controls.Add(Me._Label15_2)
		Me.Controls.Add(Me._Label31_0)
		Me.Controls.Add(Me._Label30_6)
		Me.Controls.Add(Me._Label30_5)
		Me.Controls.Add(Me._Label30_4)
		Me.Controls.Add(Me._Label30_3)
		Me.Controls.Add(Me._Label30_2)
		Me.Controls.Add(Me._Label30_1)
		Me.Controls.Add(Me._Label29_6)
		Me.Controls.Add(Me._Label29_5)
		Me.Controls.Add(Me._Label29_4)
		Me.Controls.Add(Me._Label29_3)
		Me.Controls.Add(Me._Label29_2)
		Me.Controls.Add(Me._Label29_1)
		Me.Controls.Add(Me._Label28_6)
		Me.Controls.Add(Me._Label28_5)
		Me.Controls.Add(Me._Label28_4)
		Me.Controls.Add(Me._Label28_3)
		Me.Controls.Add(Me._Label28_2)
		Me.Controls.Add(Me._Label28_1)
		Me.Controls.Add(Me._Label30_0)
		Me.Controls.Add(Me._Label29_0)
		Me.Controls.Add(Me._Label15_1)
		Me.Controls.Add(Me._Label28_0)
		Me.Controls.Add(Me.Label27)
		Me.Controls.Add(Me._Label26_6)
		Me.Controls.Add(Me._Label25_6)
		Me.Controls.Add(Me._Label24_6)
		Me.Controls.Add(Me._Label23_6)
		Me.Controls.Add(Me._Label22_6)
		Me.Controls.Add(Me._Label21_6)
		Me.Controls.Add(Me._Label26_5)
		Me.Controls.Add(Me._Label25_5)
		Me.Controls.Add(Me._Label24_5)
		Me.Controls.Add(Me._Label23_5)
		Me.Controls.Add(Me._Label22_5)
		Me.Controls.Add(Me._Label21_5)
		Me.Controls.Add(Me._Label26_4)
		Me.Controls.Add(Me._Label25_4)
		Me.Controls.Add(Me._Label24_4)
		Me.Controls.Add(Me._Label23_4)
		Me.Controls.Add(Me._Label22_4)
		Me.Controls.Add(Me._Label21_4)
		Me.Controls.Add(Me._Label26_3)
		Me.Controls.Add(Me._Label25_3)
		Me.Controls.Add(Me._Label24_3)
		Me.Controls.Add(Me._Label23_3)
		Me.Controls.Add(Me._Label22_3)
		Me.Controls.Add(Me._Label21_3)
		Me.Controls.Add(Me._Label26_2)
		Me.Controls.Add(Me._Label25_2)
		Me.Controls.Add(Me._Label24_2)
		Me.Controls.Add(Me._Label23_2)
		Me.Controls.Add(Me._Label22_2)
		Me.Controls.Add(Me._Label21_2)
		Me.Controls.Add(Me._Label26_1)
		Me.Controls.Add(Me._Label25_1)
		Me.Controls.Add(Me._Label24_1)
		Me.Controls.Add(Me._Label23_1)
		Me.Controls.Add(Me._Label22_1)
		Me.Controls.Add(Me._Label21_1)
		Me.Controls.Add(Me._Label26_0)
		Me.Controls.Add(Me._Label25_0)
		Me.Controls.Add(Me._Label24_0)
		Me.Controls.Add(Me._Label23_0)
		Me.Controls.Add(Me._Label22_0)
		Me.Controls.Add(Me._Label21_0)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me._Label15_0)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Text22)
		Me.Controls.Add(Me.Text21)
		Me.Controls.Add(Me.Frame6)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form2"
		Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		Me.Frame5.ResumeLayout(False)
		Me.Frame5.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		CType(Me.Licht_33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_21, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame7.ResumeLayout(False)
		CType(Me.Licht_62, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_72, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_71, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Licht_61, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
