Partial Class Form33
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form-Designer generierter Code"

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form33))
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
    Me.Line11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me.Line5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
    Me._Picture1_7 = New System.Windows.Forms.PictureBox()
    Me.Command4 = New System.Windows.Forms.Button()
    Me.Combo1 = New System.Windows.Forms.ComboBox()
    Me.Combo2 = New System.Windows.Forms.ComboBox()
    Me.Text11 = New Bemessen.TextBoxNumeric()
    Me.Frame100 = New System.Windows.Forms.GroupBox()
    Me.Text100 = New Bemessen.TextBoxNumeric()
    Me.Text103 = New Bemessen.TextBoxNumeric()
    Me._Label103_1 = New System.Windows.Forms.Label()
    Me._Label100_1 = New System.Windows.Forms.Label()
    Me._Label100_0 = New System.Windows.Forms.Label()
    Me._Label103_0 = New System.Windows.Forms.Label()
    Me.Frame200 = New System.Windows.Forms.GroupBox()
    Me._Label200_1 = New System.Windows.Forms.Label()
    Me._Label201_2 = New System.Windows.Forms.Label()
    Me._Label200_2 = New System.Windows.Forms.Label()
    Me._Label15_8 = New System.Windows.Forms.Label()
    Me._Label200_3 = New System.Windows.Forms.Label()
    Me._Label201_1 = New System.Windows.Forms.Label()
    Me._Label201_0 = New System.Windows.Forms.Label()
    Me._Label200_0 = New System.Windows.Forms.Label()
    Me._Label200_4 = New System.Windows.Forms.Label()
    Me._Text2_0 = New Bemessen.TextBoxNumeric()
    Me.Command2 = New System.Windows.Forms.Button()
    Me.Text13 = New Bemessen.TextBoxNumeric()
    Me.Check13 = New System.Windows.Forms.CheckBox()
    Me.Text4 = New Bemessen.TextBoxNumeric()
    Me.Text12 = New Bemessen.TextBoxNumeric()
    Me.Text10 = New Bemessen.TextBoxNumeric()
    Me.Text6 = New Bemessen.TextBoxNumeric()
    Me.Command3 = New System.Windows.Forms.Button()
    Me.Text3 = New Bemessen.TextBoxNumeric()
    Me._Text2_6 = New Bemessen.TextBoxNumeric()
    Me._Text2_5 = New Bemessen.TextBoxNumeric()
    Me._Text2_4 = New Bemessen.TextBoxNumeric()
    Me._Text2_3 = New Bemessen.TextBoxNumeric()
    Me._Text2_2 = New Bemessen.TextBoxNumeric()
    Me._Text2_1 = New Bemessen.TextBoxNumeric()
    Me._Picture1_0 = New System.Windows.Forms.PictureBox()
    Me._Picture2_0 = New System.Windows.Forms.PictureBox()
    Me._Picture1_1 = New System.Windows.Forms.PictureBox()
    Me._Picture1_2 = New System.Windows.Forms.PictureBox()
    Me._Picture1_3 = New System.Windows.Forms.PictureBox()
    Me._Picture1_4 = New System.Windows.Forms.PictureBox()
    Me._Picture1_5 = New System.Windows.Forms.PictureBox()
    Me._Picture1_6 = New System.Windows.Forms.PictureBox()
    Me._Picture2_1 = New System.Windows.Forms.PictureBox()
    Me._Picture2_2 = New System.Windows.Forms.PictureBox()
    Me._Picture2_3 = New System.Windows.Forms.PictureBox()
    Me._Picture2_4 = New System.Windows.Forms.PictureBox()
    Me._Picture2_5 = New System.Windows.Forms.PictureBox()
    Me._Picture2_6 = New System.Windows.Forms.PictureBox()
    Me.Command1 = New System.Windows.Forms.Button()
    Me.Command11 = New System.Windows.Forms.Button()
    Me.Frame300 = New System.Windows.Forms.GroupBox()
    Me.Text301 = New Bemessen.TextBoxNumeric()
    Me.Text300 = New Bemessen.TextBoxNumeric()
    Me._Label301_1 = New System.Windows.Forms.Label()
    Me._Label301_0 = New System.Windows.Forms.Label()
    Me._Label300_0 = New System.Windows.Forms.Label()
    Me._Label300_1 = New System.Windows.Forms.Label()
    Me._Label300_2 = New System.Windows.Forms.Label()
    Me._Label301_2 = New System.Windows.Forms.Label()
    Me.Frame400 = New System.Windows.Forms.GroupBox()
    Me.Text401 = New Bemessen.TextBoxNumeric()
    Me.Text400 = New Bemessen.TextBoxNumeric()
    Me._Label400_2 = New System.Windows.Forms.Label()
    Me._Label400_1 = New System.Windows.Forms.Label()
    Me._Label400_0 = New System.Windows.Forms.Label()
    Me._Label401_2 = New System.Windows.Forms.Label()
    Me._Label401_0 = New System.Windows.Forms.Label()
    Me._Label401_1 = New System.Windows.Forms.Label()
    Me._Label15_11 = New System.Windows.Forms.Label()
    Me.Label25 = New System.Windows.Forms.Label()
    Me.Label23 = New System.Windows.Forms.Label()
    Me._Label21_3 = New System.Windows.Forms.Label()
    Me._Label21_2 = New System.Windows.Forms.Label()
    Me._Label21_1 = New System.Windows.Forms.Label()
    Me._Label21_0 = New System.Windows.Forms.Label()
    Me.Label22 = New System.Windows.Forms.Label()
    Me._Label8_0 = New System.Windows.Forms.Label()
    Me._Label140_6 = New System.Windows.Forms.Label()
    Me._Label15_1 = New System.Windows.Forms.Label()
    Me._Label14_1 = New System.Windows.Forms.Label()
    Me._Label20_0 = New System.Windows.Forms.Label()
    Me._Label19_2 = New System.Windows.Forms.Label()
    Me._Label19_1 = New System.Windows.Forms.Label()
    Me._Label19_0 = New System.Windows.Forms.Label()
    Me._Label18_2 = New System.Windows.Forms.Label()
    Me._Label18_1 = New System.Windows.Forms.Label()
    Me._Label18_0 = New System.Windows.Forms.Label()
    Me._Label17_4 = New System.Windows.Forms.Label()
    Me._Label17_3 = New System.Windows.Forms.Label()
    Me._Label17_2 = New System.Windows.Forms.Label()
    Me._Label17_1 = New System.Windows.Forms.Label()
    Me._Label17_0 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me._Label64_1 = New System.Windows.Forms.Label()
    Me._Label64_0 = New System.Windows.Forms.Label()
    Me._Label62_1 = New System.Windows.Forms.Label()
    Me._Label62_0 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me._Label12_1 = New System.Windows.Forms.Label()
    Me._Label11_2 = New System.Windows.Forms.Label()
    Me._Label11_1 = New System.Windows.Forms.Label()
    Me._Label11_0 = New System.Windows.Forms.Label()
    Me._Label16_1 = New System.Windows.Forms.Label()
    Me._Label2_7 = New System.Windows.Forms.Label()
    Me._Label2_0 = New System.Windows.Forms.Label()
    Me._Label9_0 = New System.Windows.Forms.Label()
    Me._Label140_5 = New System.Windows.Forms.Label()
    Me._Label140_4 = New System.Windows.Forms.Label()
    Me._Label140_3 = New System.Windows.Forms.Label()
    Me._Label140_2 = New System.Windows.Forms.Label()
    Me._Label140_1 = New System.Windows.Forms.Label()
    Me._Label140_0 = New System.Windows.Forms.Label()
    Me._Image1_4 = New System.Windows.Forms.PictureBox()
    Me._Label13_1 = New System.Windows.Forms.Label()
    Me._Label10_2 = New System.Windows.Forms.Label()
    Me._Label6_2 = New System.Windows.Forms.Label()
    Me._Label4_1 = New System.Windows.Forms.Label()
    Me._Label3_1 = New System.Windows.Forms.Label()
    Me._Label13_0 = New System.Windows.Forms.Label()
    Me._Label64_2 = New System.Windows.Forms.Label()
    Me._Label63_1 = New System.Windows.Forms.Label()
    Me._Label63_0 = New System.Windows.Forms.Label()
    Me._Label63_2 = New System.Windows.Forms.Label()
    Me._Label12_0 = New System.Windows.Forms.Label()
    Me._Label10_1 = New System.Windows.Forms.Label()
    Me._Label10_0 = New System.Windows.Forms.Label()
    Me._Label6_1 = New System.Windows.Forms.Label()
    Me._Label6_0 = New System.Windows.Forms.Label()
    Me._Label4_0 = New System.Windows.Forms.Label()
    Me._Label9_6 = New System.Windows.Forms.Label()
    Me._Label9_5 = New System.Windows.Forms.Label()
    Me._Label9_4 = New System.Windows.Forms.Label()
    Me._Label9_3 = New System.Windows.Forms.Label()
    Me._Label9_2 = New System.Windows.Forms.Label()
    Me._Label9_1 = New System.Windows.Forms.Label()
    Me._Label60_0 = New System.Windows.Forms.Label()
    Me.Label61 = New System.Windows.Forms.Label()
    Me._Label3_0 = New System.Windows.Forms.Label()
    Me._Label2_6 = New System.Windows.Forms.Label()
    Me._Label2_5 = New System.Windows.Forms.Label()
    Me._Label2_4 = New System.Windows.Forms.Label()
    Me._Label2_3 = New System.Windows.Forms.Label()
    Me._Label2_2 = New System.Windows.Forms.Label()
    Me._Label209_0 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me._Label60_1 = New System.Windows.Forms.Label()
    Me.Label130 = New System.Windows.Forms.Label()
    Me._Label2_1 = New System.Windows.Forms.Label()
    Me._Label16_0 = New System.Windows.Forms.Label()
    Me._Label14_0 = New System.Windows.Forms.Label()
    Me._Label15_0 = New System.Windows.Forms.Label()
    Me._Label20_1 = New System.Windows.Forms.Label()
    Me.Label24 = New System.Windows.Forms.Label()
    Me.Label26 = New System.Windows.Forms.Label()
    Me.Label27 = New System.Windows.Forms.Label()
    Me.Label28 = New System.Windows.Forms.Label()
    Me.Label29 = New System.Windows.Forms.Label()
    Me.Image1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
    Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label100 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label103 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label140 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label20 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label200 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label201 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label209 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label21 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label300 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label301 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label400 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label401 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label60 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label62 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label63 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label64 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
    Me.Picture2 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
    Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
    Me.PrintForm2 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
    CType(Me._Picture1_7, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Frame100.SuspendLayout()
    Me.Frame200.SuspendLayout()
    CType(Me._Picture1_0, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture2_0, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture1_1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture1_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture1_3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture1_4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture1_5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture1_6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture2_1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture2_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture2_3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture2_4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture2_5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me._Picture2_6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Frame300.SuspendLayout()
    Me.Frame400.SuspendLayout()
    CType(Me._Image1_4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label400, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label401, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'ShapeContainer1
    '
    resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
    Me.ShapeContainer1.Name = "ShapeContainer1"
    Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line11, Me.Line15, Me.Line14, Me.Line13, Me.Line12, Me.Line10, Me.Line9, Me.Line8, Me.Line7, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5})
    Me.ShapeContainer1.TabStop = False
    '
    'Line11
    '
    resources.ApplyResources(Me.Line11, "Line11")
    Me.Line11.Name = "Line11"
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
    'Line5
    '
    resources.ApplyResources(Me.Line5, "Line5")
    Me.Line5.Name = "Line5"
    '
    '_Picture1_7
    '
    Me._Picture1_7.BackColor = System.Drawing.SystemColors.Control
    Me._Picture1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me._Picture1_7.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture1_7.ForeColor = System.Drawing.SystemColors.ControlText
    resources.ApplyResources(Me._Picture1_7, "_Picture1_7")
    Me.Picture1.SetIndex(Me._Picture1_7, CType(7, Short))
    Me._Picture1_7.Name = "_Picture1_7"
    Me._Picture1_7.TabStop = False
    '
    'Command4
    '
    Me.Command4.BackColor = System.Drawing.SystemColors.Control
    Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Command4, "Command4")
    Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command4.Name = "Command4"
    Me.Command4.UseVisualStyleBackColor = False
    '
    'Combo1
    '
    Me.Combo1.BackColor = System.Drawing.SystemColors.Window
    Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Combo1, "Combo1")
    Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Combo1.Name = "Combo1"
    '
    'Combo2
    '
    Me.Combo2.BackColor = System.Drawing.SystemColors.Window
    Me.Combo2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Combo2, "Combo2")
    Me.Combo2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Combo2.Name = "Combo2"
    '
    'Text11
    '
    Me.Text11.AcceptsReturn = True
    Me.Text11.BackColor = System.Drawing.SystemColors.Window
    Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text11, "Text11")
    Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text11.Name = "Text11"
    '
    'Frame100
    '
    Me.Frame100.BackColor = System.Drawing.SystemColors.Control
    Me.Frame100.Controls.Add(Me.Text100)
    Me.Frame100.Controls.Add(Me.Text103)
    Me.Frame100.Controls.Add(Me._Label103_1)
    Me.Frame100.Controls.Add(Me._Label100_1)
    Me.Frame100.Controls.Add(Me._Label100_0)
    Me.Frame100.Controls.Add(Me._Label103_0)
    resources.ApplyResources(Me.Frame100, "Frame100")
    Me.Frame100.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame100.Name = "Frame100"
    Me.Frame100.TabStop = False
    '
    'Text100
    '
    Me.Text100.AcceptsReturn = True
    Me.Text100.BackColor = System.Drawing.SystemColors.Window
    Me.Text100.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text100, "Text100")
    Me.Text100.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text100.Name = "Text100"
    '
    'Text103
    '
    Me.Text103.AcceptsReturn = True
    Me.Text103.BackColor = System.Drawing.SystemColors.Window
    Me.Text103.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text103, "Text103")
    Me.Text103.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text103.Name = "Text103"
    '
    '_Label103_1
    '
    Me._Label103_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label103_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label103_1, "_Label103_1")
    Me._Label103_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label103.SetIndex(Me._Label103_1, CType(1, Short))
    Me._Label103_1.Name = "_Label103_1"
    '
    '_Label100_1
    '
    Me._Label100_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label100_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label100_1, "_Label100_1")
    Me._Label100_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label100.SetIndex(Me._Label100_1, CType(1, Short))
    Me._Label100_1.Name = "_Label100_1"
    '
    '_Label100_0
    '
    resources.ApplyResources(Me._Label100_0, "_Label100_0")
    Me._Label100_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label100_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label100_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label100.SetIndex(Me._Label100_0, CType(0, Short))
    Me._Label100_0.Name = "_Label100_0"
    '
    '_Label103_0
    '
    resources.ApplyResources(Me._Label103_0, "_Label103_0")
    Me._Label103_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label103_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label103_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label103.SetIndex(Me._Label103_0, CType(0, Short))
    Me._Label103_0.Name = "_Label103_0"
    '
    'Frame200
    '
    Me.Frame200.BackColor = System.Drawing.SystemColors.Control
    Me.Frame200.Controls.Add(Me._Label200_1)
    Me.Frame200.Controls.Add(Me._Label201_2)
    Me.Frame200.Controls.Add(Me._Label200_2)
    Me.Frame200.Controls.Add(Me._Label15_8)
    Me.Frame200.Controls.Add(Me._Label200_3)
    Me.Frame200.Controls.Add(Me._Label201_1)
    Me.Frame200.Controls.Add(Me._Label201_0)
    Me.Frame200.Controls.Add(Me._Label200_0)
    Me.Frame200.Controls.Add(Me._Label200_4)
    resources.ApplyResources(Me.Frame200, "Frame200")
    Me.Frame200.ForeColor = System.Drawing.Color.Black
    Me.Frame200.Name = "Frame200"
    Me.Frame200.TabStop = False
    '
    '_Label200_1
    '
    Me._Label200_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label200_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label200_1, "_Label200_1")
    Me._Label200_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label200.SetIndex(Me._Label200_1, CType(1, Short))
    Me._Label200_1.Name = "_Label200_1"
    '
    '_Label201_2
    '
    Me._Label201_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label201_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label201_2, "_Label201_2")
    Me._Label201_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label201.SetIndex(Me._Label201_2, CType(2, Short))
    Me._Label201_2.Name = "_Label201_2"
    '
    '_Label200_2
    '
    Me._Label200_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label200_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label200_2, "_Label200_2")
    Me._Label200_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label200.SetIndex(Me._Label200_2, CType(2, Short))
    Me._Label200_2.Name = "_Label200_2"
    '
    '_Label15_8
    '
    resources.ApplyResources(Me._Label15_8, "_Label15_8")
    Me._Label15_8.BackColor = System.Drawing.SystemColors.Control
    Me._Label15_8.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label15_8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label15.SetIndex(Me._Label15_8, CType(8, Short))
    Me._Label15_8.Name = "_Label15_8"
    '
    '_Label200_3
    '
    resources.ApplyResources(Me._Label200_3, "_Label200_3")
    Me._Label200_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label200_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label200_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label200.SetIndex(Me._Label200_3, CType(3, Short))
    Me._Label200_3.Name = "_Label200_3"
    '
    '_Label201_1
    '
    resources.ApplyResources(Me._Label201_1, "_Label201_1")
    Me._Label201_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label201_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label201_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label201.SetIndex(Me._Label201_1, CType(1, Short))
    Me._Label201_1.Name = "_Label201_1"
    '
    '_Label201_0
    '
    resources.ApplyResources(Me._Label201_0, "_Label201_0")
    Me._Label201_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label201_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label201_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label201.SetIndex(Me._Label201_0, CType(0, Short))
    Me._Label201_0.Name = "_Label201_0"
    '
    '_Label200_0
    '
    resources.ApplyResources(Me._Label200_0, "_Label200_0")
    Me._Label200_0.BackColor = System.Drawing.Color.Transparent
    Me._Label200_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label200_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label200.SetIndex(Me._Label200_0, CType(0, Short))
    Me._Label200_0.Name = "_Label200_0"
    '
    '_Label200_4
    '
    Me._Label200_4.BackColor = System.Drawing.SystemColors.Control
    Me._Label200_4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label200_4, "_Label200_4")
    Me._Label200_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label200.SetIndex(Me._Label200_4, CType(4, Short))
    Me._Label200_4.Name = "_Label200_4"
    '
    '_Text2_0
    '
    Me._Text2_0.AcceptsReturn = True
    Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
    Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me._Text2_0, "_Text2_0")
    Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
    Me._Text2_0.Name = "_Text2_0"
    '
    'Command2
    '
    Me.Command2.BackColor = System.Drawing.SystemColors.Control
    Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Command2, "Command2")
    Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command2.Name = "Command2"
    Me.Command2.UseVisualStyleBackColor = False
    '
    'Text13
    '
    Me.Text13.AcceptsReturn = True
    Me.Text13.BackColor = System.Drawing.SystemColors.Window
    Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text13, "Text13")
    Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text13.Name = "Text13"
    '
    'Check13
    '
    Me.Check13.BackColor = System.Drawing.SystemColors.Control
    Me.Check13.Checked = True
    Me.Check13.CheckState = System.Windows.Forms.CheckState.Checked
    Me.Check13.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Check13, "Check13")
    Me.Check13.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check13.Name = "Check13"
    Me.Check13.UseVisualStyleBackColor = False
    '
    'Text4
    '
    Me.Text4.AcceptsReturn = True
    Me.Text4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text4, "Text4")
    Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text4.Name = "Text4"
    '
    'Text12
    '
    Me.Text12.AcceptsReturn = True
    Me.Text12.BackColor = System.Drawing.SystemColors.Window
    Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text12, "Text12")
    Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text12.Name = "Text12"
    '
    'Text10
    '
    Me.Text10.AcceptsReturn = True
    Me.Text10.BackColor = System.Drawing.SystemColors.Window
    Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text10, "Text10")
    Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text10.Name = "Text10"
    '
    'Text6
    '
    Me.Text6.AcceptsReturn = True
    Me.Text6.BackColor = System.Drawing.SystemColors.Window
    Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text6, "Text6")
    Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text6.Name = "Text6"
    '
    'Command3
    '
    Me.Command3.BackColor = System.Drawing.SystemColors.Control
    Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Command3, "Command3")
    Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command3.Name = "Command3"
    Me.Command3.UseVisualStyleBackColor = False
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
    '_Text2_6
    '
    Me._Text2_6.AcceptsReturn = True
    Me._Text2_6.BackColor = System.Drawing.SystemColors.Window
    Me._Text2_6.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me._Text2_6, "_Text2_6")
    Me._Text2_6.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text2.SetIndex(Me._Text2_6, CType(6, Short))
    Me._Text2_6.Name = "_Text2_6"
    '
    '_Text2_5
    '
    Me._Text2_5.AcceptsReturn = True
    Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
    Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me._Text2_5, "_Text2_5")
    Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
    Me._Text2_5.Name = "_Text2_5"
    '
    '_Text2_4
    '
    Me._Text2_4.AcceptsReturn = True
    Me._Text2_4.BackColor = System.Drawing.SystemColors.Window
    Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me._Text2_4, "_Text2_4")
    Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
    Me._Text2_4.Name = "_Text2_4"
    '
    '_Text2_3
    '
    Me._Text2_3.AcceptsReturn = True
    Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
    Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me._Text2_3, "_Text2_3")
    Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
    Me._Text2_3.Name = "_Text2_3"
    '
    '_Text2_2
    '
    Me._Text2_2.AcceptsReturn = True
    Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
    Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me._Text2_2, "_Text2_2")
    Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
    Me._Text2_2.Name = "_Text2_2"
    '
    '_Text2_1
    '
    Me._Text2_1.AcceptsReturn = True
    Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
    Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me._Text2_1, "_Text2_1")
    Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
    Me._Text2_1.Name = "_Text2_1"
    '
    '_Picture1_0
    '
    Me._Picture1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me._Picture1_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture1_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    resources.ApplyResources(Me._Picture1_0, "_Picture1_0")
    Me.Picture1.SetIndex(Me._Picture1_0, CType(0, Short))
    Me._Picture1_0.Name = "_Picture1_0"
    Me._Picture1_0.TabStop = False
    '
    '_Picture2_0
    '
    Me._Picture2_0.BackColor = System.Drawing.SystemColors.Control
    Me._Picture2_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture2_0.ForeColor = System.Drawing.Color.Red
    resources.ApplyResources(Me._Picture2_0, "_Picture2_0")
    Me.Picture2.SetIndex(Me._Picture2_0, CType(0, Short))
    Me._Picture2_0.Name = "_Picture2_0"
    Me._Picture2_0.TabStop = False
    '
    '_Picture1_1
    '
    Me._Picture1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me._Picture1_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    resources.ApplyResources(Me._Picture1_1, "_Picture1_1")
    Me.Picture1.SetIndex(Me._Picture1_1, CType(1, Short))
    Me._Picture1_1.Name = "_Picture1_1"
    Me._Picture1_1.TabStop = False
    '
    '_Picture1_2
    '
    Me._Picture1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me._Picture1_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    resources.ApplyResources(Me._Picture1_2, "_Picture1_2")
    Me.Picture1.SetIndex(Me._Picture1_2, CType(2, Short))
    Me._Picture1_2.Name = "_Picture1_2"
    Me._Picture1_2.TabStop = False
    '
    '_Picture1_3
    '
    Me._Picture1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me._Picture1_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture1_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    resources.ApplyResources(Me._Picture1_3, "_Picture1_3")
    Me.Picture1.SetIndex(Me._Picture1_3, CType(3, Short))
    Me._Picture1_3.Name = "_Picture1_3"
    Me._Picture1_3.TabStop = False
    '
    '_Picture1_4
    '
    Me._Picture1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me._Picture1_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture1_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    resources.ApplyResources(Me._Picture1_4, "_Picture1_4")
    Me.Picture1.SetIndex(Me._Picture1_4, CType(4, Short))
    Me._Picture1_4.Name = "_Picture1_4"
    Me._Picture1_4.TabStop = False
    '
    '_Picture1_5
    '
    Me._Picture1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me._Picture1_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture1_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    resources.ApplyResources(Me._Picture1_5, "_Picture1_5")
    Me.Picture1.SetIndex(Me._Picture1_5, CType(5, Short))
    Me._Picture1_5.Name = "_Picture1_5"
    Me._Picture1_5.TabStop = False
    '
    '_Picture1_6
    '
    Me._Picture1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me._Picture1_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture1_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    resources.ApplyResources(Me._Picture1_6, "_Picture1_6")
    Me.Picture1.SetIndex(Me._Picture1_6, CType(6, Short))
    Me._Picture1_6.Name = "_Picture1_6"
    Me._Picture1_6.TabStop = False
    '
    '_Picture2_1
    '
    Me._Picture2_1.BackColor = System.Drawing.SystemColors.Control
    Me._Picture2_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture2_1.ForeColor = System.Drawing.Color.Red
    resources.ApplyResources(Me._Picture2_1, "_Picture2_1")
    Me.Picture2.SetIndex(Me._Picture2_1, CType(1, Short))
    Me._Picture2_1.Name = "_Picture2_1"
    Me._Picture2_1.TabStop = False
    '
    '_Picture2_2
    '
    Me._Picture2_2.BackColor = System.Drawing.SystemColors.Control
    Me._Picture2_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture2_2.ForeColor = System.Drawing.Color.Red
    resources.ApplyResources(Me._Picture2_2, "_Picture2_2")
    Me.Picture2.SetIndex(Me._Picture2_2, CType(2, Short))
    Me._Picture2_2.Name = "_Picture2_2"
    Me._Picture2_2.TabStop = False
    '
    '_Picture2_3
    '
    Me._Picture2_3.BackColor = System.Drawing.SystemColors.Control
    Me._Picture2_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture2_3.ForeColor = System.Drawing.Color.Red
    resources.ApplyResources(Me._Picture2_3, "_Picture2_3")
    Me.Picture2.SetIndex(Me._Picture2_3, CType(3, Short))
    Me._Picture2_3.Name = "_Picture2_3"
    Me._Picture2_3.TabStop = False
    '
    '_Picture2_4
    '
    Me._Picture2_4.BackColor = System.Drawing.SystemColors.Control
    Me._Picture2_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture2_4.ForeColor = System.Drawing.Color.Red
    resources.ApplyResources(Me._Picture2_4, "_Picture2_4")
    Me.Picture2.SetIndex(Me._Picture2_4, CType(4, Short))
    Me._Picture2_4.Name = "_Picture2_4"
    Me._Picture2_4.TabStop = False
    '
    '_Picture2_5
    '
    Me._Picture2_5.BackColor = System.Drawing.SystemColors.Control
    Me._Picture2_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture2_5.ForeColor = System.Drawing.Color.Red
    resources.ApplyResources(Me._Picture2_5, "_Picture2_5")
    Me.Picture2.SetIndex(Me._Picture2_5, CType(5, Short))
    Me._Picture2_5.Name = "_Picture2_5"
    Me._Picture2_5.TabStop = False
    '
    '_Picture2_6
    '
    Me._Picture2_6.BackColor = System.Drawing.SystemColors.Control
    Me._Picture2_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._Picture2_6.ForeColor = System.Drawing.Color.Red
    resources.ApplyResources(Me._Picture2_6, "_Picture2_6")
    Me.Picture2.SetIndex(Me._Picture2_6, CType(6, Short))
    Me._Picture2_6.Name = "_Picture2_6"
    Me._Picture2_6.TabStop = False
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
    'Command11
    '
    Me.Command11.BackColor = System.Drawing.SystemColors.Control
    Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Command11, "Command11")
    Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command11.Name = "Command11"
    Me.Command11.UseVisualStyleBackColor = False
    '
    'Frame300
    '
    Me.Frame300.BackColor = System.Drawing.SystemColors.Control
    Me.Frame300.Controls.Add(Me.Text301)
    Me.Frame300.Controls.Add(Me.Text300)
    Me.Frame300.Controls.Add(Me._Label301_1)
    Me.Frame300.Controls.Add(Me._Label301_0)
    Me.Frame300.Controls.Add(Me._Label300_0)
    Me.Frame300.Controls.Add(Me._Label300_1)
    Me.Frame300.Controls.Add(Me._Label300_2)
    Me.Frame300.Controls.Add(Me._Label301_2)
    resources.ApplyResources(Me.Frame300, "Frame300")
    Me.Frame300.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame300.Name = "Frame300"
    Me.Frame300.TabStop = False
    '
    'Text301
    '
    Me.Text301.AcceptsReturn = True
    Me.Text301.BackColor = System.Drawing.SystemColors.Window
    Me.Text301.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text301, "Text301")
    Me.Text301.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text301.Name = "Text301"
    '
    'Text300
    '
    Me.Text300.AcceptsReturn = True
    Me.Text300.BackColor = System.Drawing.SystemColors.Window
    Me.Text300.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text300, "Text300")
    Me.Text300.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text300.Name = "Text300"
    '
    '_Label301_1
    '
    Me._Label301_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label301_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label301_1, "_Label301_1")
    Me._Label301_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label301.SetIndex(Me._Label301_1, CType(1, Short))
    Me._Label301_1.Name = "_Label301_1"
    '
    '_Label301_0
    '
    Me._Label301_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label301_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label301_0, "_Label301_0")
    Me._Label301_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label301.SetIndex(Me._Label301_0, CType(0, Short))
    Me._Label301_0.Name = "_Label301_0"
    '
    '_Label300_0
    '
    resources.ApplyResources(Me._Label300_0, "_Label300_0")
    Me._Label300_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label300_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label300_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label300.SetIndex(Me._Label300_0, CType(0, Short))
    Me._Label300_0.Name = "_Label300_0"
    '
    '_Label300_1
    '
    resources.ApplyResources(Me._Label300_1, "_Label300_1")
    Me._Label300_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label300_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label300_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label300.SetIndex(Me._Label300_1, CType(1, Short))
    Me._Label300_1.Name = "_Label300_1"
    '
    '_Label300_2
    '
    resources.ApplyResources(Me._Label300_2, "_Label300_2")
    Me._Label300_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label300_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label300_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label300.SetIndex(Me._Label300_2, CType(2, Short))
    Me._Label300_2.Name = "_Label300_2"
    '
    '_Label301_2
    '
    resources.ApplyResources(Me._Label301_2, "_Label301_2")
    Me._Label301_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label301_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label301_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label301.SetIndex(Me._Label301_2, CType(2, Short))
    Me._Label301_2.Name = "_Label301_2"
    '
    'Frame400
    '
    Me.Frame400.BackColor = System.Drawing.SystemColors.Control
    Me.Frame400.Controls.Add(Me.Text401)
    Me.Frame400.Controls.Add(Me.Text400)
    Me.Frame400.Controls.Add(Me._Label400_2)
    Me.Frame400.Controls.Add(Me._Label400_1)
    Me.Frame400.Controls.Add(Me._Label400_0)
    Me.Frame400.Controls.Add(Me._Label401_2)
    Me.Frame400.Controls.Add(Me._Label401_0)
    Me.Frame400.Controls.Add(Me._Label401_1)
    Me.Frame400.Controls.Add(Me._Label15_11)
    resources.ApplyResources(Me.Frame400, "Frame400")
    Me.Frame400.ForeColor = System.Drawing.Color.Black
    Me.Frame400.Name = "Frame400"
    Me.Frame400.TabStop = False
    '
    'Text401
    '
    Me.Text401.AcceptsReturn = True
    Me.Text401.BackColor = System.Drawing.SystemColors.Window
    Me.Text401.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text401, "Text401")
    Me.Text401.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text401.Name = "Text401"
    '
    'Text400
    '
    Me.Text400.AcceptsReturn = True
    Me.Text400.BackColor = System.Drawing.SystemColors.Window
    Me.Text400.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text400, "Text400")
    Me.Text400.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text400.Name = "Text400"
    '
    '_Label400_2
    '
    Me._Label400_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label400_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label400_2, "_Label400_2")
    Me._Label400_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label400.SetIndex(Me._Label400_2, CType(2, Short))
    Me._Label400_2.Name = "_Label400_2"
    '
    '_Label400_1
    '
    Me._Label400_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label400_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label400_1, "_Label400_1")
    Me._Label400_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label400.SetIndex(Me._Label400_1, CType(1, Short))
    Me._Label400_1.Name = "_Label400_1"
    '
    '_Label400_0
    '
    Me._Label400_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label400_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label400_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label400.SetIndex(Me._Label400_0, CType(0, Short))
    resources.ApplyResources(Me._Label400_0, "_Label400_0")
    Me._Label400_0.Name = "_Label400_0"
    '
    '_Label401_2
    '
    Me._Label401_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label401_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label401_2, "_Label401_2")
    Me._Label401_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label401.SetIndex(Me._Label401_2, CType(2, Short))
    Me._Label401_2.Name = "_Label401_2"
    '
    '_Label401_0
    '
    resources.ApplyResources(Me._Label401_0, "_Label401_0")
    Me._Label401_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label401_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label401_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label401.SetIndex(Me._Label401_0, CType(0, Short))
    Me._Label401_0.Name = "_Label401_0"
    '
    '_Label401_1
    '
    resources.ApplyResources(Me._Label401_1, "_Label401_1")
    Me._Label401_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label401_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label401_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label401.SetIndex(Me._Label401_1, CType(1, Short))
    Me._Label401_1.Name = "_Label401_1"
    '
    '_Label15_11
    '
    resources.ApplyResources(Me._Label15_11, "_Label15_11")
    Me._Label15_11.BackColor = System.Drawing.SystemColors.Control
    Me._Label15_11.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label15_11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label15.SetIndex(Me._Label15_11, CType(11, Short))
    Me._Label15_11.Name = "_Label15_11"
    '
    'Label25
    '
    Me.Label25.BackColor = System.Drawing.SystemColors.Control
    Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Label25, "Label25")
    Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label25.Name = "Label25"
    '
    'Label23
    '
    Me.Label23.BackColor = System.Drawing.SystemColors.Control
    Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Label23, "Label23")
    Me.Label23.ForeColor = System.Drawing.Color.Red
    Me.Label23.Name = "Label23"
    '
    '_Label21_3
    '
    Me._Label21_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label21_3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label21_3, "_Label21_3")
    Me._Label21_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label21.SetIndex(Me._Label21_3, CType(3, Short))
    Me._Label21_3.Name = "_Label21_3"
    '
    '_Label21_2
    '
    Me._Label21_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label21_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label21_2, "_Label21_2")
    Me._Label21_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label21.SetIndex(Me._Label21_2, CType(2, Short))
    Me._Label21_2.Name = "_Label21_2"
    '
    '_Label21_1
    '
    Me._Label21_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label21_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label21_1, "_Label21_1")
    Me._Label21_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label21.SetIndex(Me._Label21_1, CType(1, Short))
    Me._Label21_1.Name = "_Label21_1"
    '
    '_Label21_0
    '
    Me._Label21_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label21_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label21_0, "_Label21_0")
    Me._Label21_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label21.SetIndex(Me._Label21_0, CType(0, Short))
    Me._Label21_0.Name = "_Label21_0"
    '
    'Label22
    '
    Me.Label22.BackColor = System.Drawing.Color.Transparent
    Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Label22, "Label22")
    Me.Label22.ForeColor = System.Drawing.Color.Red
    Me.Label22.Name = "Label22"
    '
    '_Label8_0
    '
    Me._Label8_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label8_0, "_Label8_0")
    Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
    Me._Label8_0.Name = "_Label8_0"
    '
    '_Label140_6
    '
    Me._Label140_6.BackColor = System.Drawing.Color.Transparent
    Me._Label140_6.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label140_6, "_Label140_6")
    Me._Label140_6.ForeColor = System.Drawing.Color.Red
    Me.Label140.SetIndex(Me._Label140_6, CType(6, Short))
    Me._Label140_6.Name = "_Label140_6"
    '
    '_Label15_1
    '
    Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label15_1, "_Label15_1")
    Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
    Me._Label15_1.Name = "_Label15_1"
    '
    '_Label14_1
    '
    Me._Label14_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label14_1, "_Label14_1")
    Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
    Me._Label14_1.Name = "_Label14_1"
    '
    '_Label20_0
    '
    Me._Label20_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label20_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label20_0, "_Label20_0")
    Me._Label20_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label20.SetIndex(Me._Label20_0, CType(0, Short))
    Me._Label20_0.Name = "_Label20_0"
    '
    '_Label19_2
    '
    Me._Label19_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label19_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label19_2, "_Label19_2")
    Me._Label19_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label19.SetIndex(Me._Label19_2, CType(2, Short))
    Me._Label19_2.Name = "_Label19_2"
    '
    '_Label19_1
    '
    Me._Label19_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label19_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label19_1, "_Label19_1")
    Me._Label19_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label19.SetIndex(Me._Label19_1, CType(1, Short))
    Me._Label19_1.Name = "_Label19_1"
    '
    '_Label19_0
    '
    Me._Label19_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label19_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label19_0, "_Label19_0")
    Me._Label19_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label19.SetIndex(Me._Label19_0, CType(0, Short))
    Me._Label19_0.Name = "_Label19_0"
    '
    '_Label18_2
    '
    Me._Label18_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label18_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label18_2, "_Label18_2")
    Me._Label18_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label18.SetIndex(Me._Label18_2, CType(2, Short))
    Me._Label18_2.Name = "_Label18_2"
    '
    '_Label18_1
    '
    Me._Label18_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label18_1, "_Label18_1")
    Me._Label18_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label18.SetIndex(Me._Label18_1, CType(1, Short))
    Me._Label18_1.Name = "_Label18_1"
    '
    '_Label18_0
    '
    Me._Label18_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label18_0, "_Label18_0")
    Me._Label18_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label18.SetIndex(Me._Label18_0, CType(0, Short))
    Me._Label18_0.Name = "_Label18_0"
    '
    '_Label17_4
    '
    Me._Label17_4.BackColor = System.Drawing.SystemColors.Control
    Me._Label17_4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label17_4, "_Label17_4")
    Me._Label17_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label17.SetIndex(Me._Label17_4, CType(4, Short))
    Me._Label17_4.Name = "_Label17_4"
    '
    '_Label17_3
    '
    Me._Label17_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label17_3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label17_3, "_Label17_3")
    Me._Label17_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label17.SetIndex(Me._Label17_3, CType(3, Short))
    Me._Label17_3.Name = "_Label17_3"
    '
    '_Label17_2
    '
    Me._Label17_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label17_2, "_Label17_2")
    Me._Label17_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label17.SetIndex(Me._Label17_2, CType(2, Short))
    Me._Label17_2.Name = "_Label17_2"
    '
    '_Label17_1
    '
    Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label17_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label17.SetIndex(Me._Label17_1, CType(1, Short))
    resources.ApplyResources(Me._Label17_1, "_Label17_1")
    Me._Label17_1.Name = "_Label17_1"
    '
    '_Label17_0
    '
    Me._Label17_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label17_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label17.SetIndex(Me._Label17_0, CType(0, Short))
    resources.ApplyResources(Me._Label17_0, "_Label17_0")
    Me._Label17_0.Name = "_Label17_0"
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.SystemColors.Control
    Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Label7, "Label7")
    Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label7.Name = "Label7"
    '
    '_Label64_1
    '
    Me._Label64_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label64_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label64_1, "_Label64_1")
    Me._Label64_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label64.SetIndex(Me._Label64_1, CType(1, Short))
    Me._Label64_1.Name = "_Label64_1"
    '
    '_Label64_0
    '
    Me._Label64_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label64_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label64_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label64.SetIndex(Me._Label64_0, CType(0, Short))
    resources.ApplyResources(Me._Label64_0, "_Label64_0")
    Me._Label64_0.Name = "_Label64_0"
    '
    '_Label62_1
    '
    Me._Label62_1.BackColor = System.Drawing.Color.Transparent
    Me._Label62_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label62_1, "_Label62_1")
    Me._Label62_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label62.SetIndex(Me._Label62_1, CType(1, Short))
    Me._Label62_1.Name = "_Label62_1"
    '
    '_Label62_0
    '
    Me._Label62_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label62_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label62_0, "_Label62_0")
    Me._Label62_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label62.SetIndex(Me._Label62_0, CType(0, Short))
    Me._Label62_0.Name = "_Label62_0"
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.SystemColors.Control
    Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Label5, "Label5")
    Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.Label5.Name = "Label5"
    '
    '_Label12_1
    '
    Me._Label12_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label12_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label12_1, "_Label12_1")
    Me._Label12_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label12.SetIndex(Me._Label12_1, CType(1, Short))
    Me._Label12_1.Name = "_Label12_1"
    '
    '_Label11_2
    '
    Me._Label11_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label11_2, "_Label11_2")
    Me._Label11_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
    Me._Label11_2.Name = "_Label11_2"
    '
    '_Label11_1
    '
    Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label11_1, "_Label11_1")
    Me._Label11_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
    Me._Label11_1.Name = "_Label11_1"
    '
    '_Label11_0
    '
    Me._Label11_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label11_0, "_Label11_0")
    Me._Label11_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
    Me._Label11_0.Name = "_Label11_0"
    '
    '_Label16_1
    '
    Me._Label16_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label16_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label16_1, "_Label16_1")
    Me._Label16_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label16.SetIndex(Me._Label16_1, CType(1, Short))
    Me._Label16_1.Name = "_Label16_1"
    '
    '_Label2_7
    '
    Me._Label2_7.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_7, "_Label2_7")
    Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
    Me._Label2_7.Name = "_Label2_7"
    '
    '_Label2_0
    '
    Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_0, "_Label2_0")
    Me._Label2_0.ForeColor = System.Drawing.Color.Black
    Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
    Me._Label2_0.Name = "_Label2_0"
    '
    '_Label9_0
    '
    Me._Label9_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label9_0, "_Label9_0")
    Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
    Me._Label9_0.Name = "_Label9_0"
    '
    '_Label140_5
    '
    Me._Label140_5.BackColor = System.Drawing.Color.Transparent
    Me._Label140_5.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label140_5, "_Label140_5")
    Me._Label140_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label140.SetIndex(Me._Label140_5, CType(5, Short))
    Me._Label140_5.Name = "_Label140_5"
    '
    '_Label140_4
    '
    Me._Label140_4.BackColor = System.Drawing.Color.Transparent
    Me._Label140_4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label140_4, "_Label140_4")
    Me._Label140_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label140.SetIndex(Me._Label140_4, CType(4, Short))
    Me._Label140_4.Name = "_Label140_4"
    '
    '_Label140_3
    '
    Me._Label140_3.BackColor = System.Drawing.Color.Transparent
    Me._Label140_3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label140_3, "_Label140_3")
    Me._Label140_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label140.SetIndex(Me._Label140_3, CType(3, Short))
    Me._Label140_3.Name = "_Label140_3"
    '
    '_Label140_2
    '
    Me._Label140_2.BackColor = System.Drawing.Color.Transparent
    Me._Label140_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label140_2, "_Label140_2")
    Me._Label140_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label140.SetIndex(Me._Label140_2, CType(2, Short))
    Me._Label140_2.Name = "_Label140_2"
    '
    '_Label140_1
    '
    Me._Label140_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label140_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label140_1, "_Label140_1")
    Me._Label140_1.ForeColor = System.Drawing.Color.Blue
    Me.Label140.SetIndex(Me._Label140_1, CType(1, Short))
    Me._Label140_1.Name = "_Label140_1"
    '
    '_Label140_0
    '
    Me._Label140_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label140_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label140_0, "_Label140_0")
    Me._Label140_0.ForeColor = System.Drawing.Color.Blue
    Me.Label140.SetIndex(Me._Label140_0, CType(0, Short))
    Me._Label140_0.Name = "_Label140_0"
    '
    '_Image1_4
    '
    Me._Image1_4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Image1_4, "_Image1_4")
    Me.Image1.SetIndex(Me._Image1_4, CType(4, Short))
    Me._Image1_4.Name = "_Image1_4"
    Me._Image1_4.TabStop = False
    '
    '_Label13_1
    '
    Me._Label13_1.BackColor = System.Drawing.Color.Transparent
    Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label13_1, "_Label13_1")
    Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
    Me._Label13_1.Name = "_Label13_1"
    '
    '_Label10_2
    '
    Me._Label10_2.BackColor = System.Drawing.Color.Transparent
    Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label10_2, "_Label10_2")
    Me._Label10_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
    Me._Label10_2.Name = "_Label10_2"
    '
    '_Label6_2
    '
    Me._Label6_2.BackColor = System.Drawing.Color.Transparent
    Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label6_2, "_Label6_2")
    Me._Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
    Me._Label6_2.Name = "_Label6_2"
    '
    '_Label4_1
    '
    Me._Label4_1.BackColor = System.Drawing.Color.Transparent
    Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_1, "_Label4_1")
    Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
    Me._Label4_1.Name = "_Label4_1"
    '
    '_Label3_1
    '
    Me._Label3_1.BackColor = System.Drawing.Color.Transparent
    Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_1, "_Label3_1")
    Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
    Me._Label3_1.Name = "_Label3_1"
    '
    '_Label13_0
    '
    Me._Label13_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label13_0, "_Label13_0")
    Me._Label13_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
    Me._Label13_0.Name = "_Label13_0"
    '
    '_Label64_2
    '
    Me._Label64_2.BackColor = System.Drawing.Color.Transparent
    Me._Label64_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label64_2, "_Label64_2")
    Me._Label64_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label64.SetIndex(Me._Label64_2, CType(2, Short))
    Me._Label64_2.Name = "_Label64_2"
    '
    '_Label63_1
    '
    resources.ApplyResources(Me._Label63_1, "_Label63_1")
    Me._Label63_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label63_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label63_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label63.SetIndex(Me._Label63_1, CType(1, Short))
    Me._Label63_1.Name = "_Label63_1"
    '
    '_Label63_0
    '
    resources.ApplyResources(Me._Label63_0, "_Label63_0")
    Me._Label63_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label63_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label63_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label63.SetIndex(Me._Label63_0, CType(0, Short))
    Me._Label63_0.Name = "_Label63_0"
    '
    '_Label63_2
    '
    Me._Label63_2.BackColor = System.Drawing.Color.Transparent
    Me._Label63_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label63_2, "_Label63_2")
    Me._Label63_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label63.SetIndex(Me._Label63_2, CType(2, Short))
    Me._Label63_2.Name = "_Label63_2"
    '
    '_Label12_0
    '
    Me._Label12_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label12_0, "_Label12_0")
    Me._Label12_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
    Me._Label12_0.Name = "_Label12_0"
    '
    '_Label10_1
    '
    resources.ApplyResources(Me._Label10_1, "_Label10_1")
    Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
    Me._Label10_1.Name = "_Label10_1"
    '
    '_Label10_0
    '
    resources.ApplyResources(Me._Label10_0, "_Label10_0")
    Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
    Me._Label10_0.Name = "_Label10_0"
    '
    '_Label6_1
    '
    resources.ApplyResources(Me._Label6_1, "_Label6_1")
    Me._Label6_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
    Me._Label6_1.Name = "_Label6_1"
    '
    '_Label6_0
    '
    resources.ApplyResources(Me._Label6_0, "_Label6_0")
    Me._Label6_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
    Me._Label6_0.Name = "_Label6_0"
    '
    '_Label4_0
    '
    Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_0, "_Label4_0")
    Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
    Me._Label4_0.Name = "_Label4_0"
    '
    '_Label9_6
    '
    Me._Label9_6.BackColor = System.Drawing.SystemColors.Control
    Me._Label9_6.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label9_6, "_Label9_6")
    Me._Label9_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.SetIndex(Me._Label9_6, CType(6, Short))
    Me._Label9_6.Name = "_Label9_6"
    '
    '_Label9_5
    '
    Me._Label9_5.BackColor = System.Drawing.SystemColors.Control
    Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label9_5, "_Label9_5")
    Me._Label9_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.SetIndex(Me._Label9_5, CType(5, Short))
    Me._Label9_5.Name = "_Label9_5"
    '
    '_Label9_4
    '
    Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
    Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label9_4, "_Label9_4")
    Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
    Me._Label9_4.Name = "_Label9_4"
    '
    '_Label9_3
    '
    Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label9_3, "_Label9_3")
    Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
    Me._Label9_3.Name = "_Label9_3"
    '
    '_Label9_2
    '
    Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label9_2, "_Label9_2")
    Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
    Me._Label9_2.Name = "_Label9_2"
    '
    '_Label9_1
    '
    Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label9_1, "_Label9_1")
    Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
    Me._Label9_1.Name = "_Label9_1"
    '
    '_Label60_0
    '
    Me._Label60_0.BackColor = System.Drawing.Color.Transparent
    Me._Label60_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label60_0, "_Label60_0")
    Me._Label60_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label60.SetIndex(Me._Label60_0, CType(0, Short))
    Me._Label60_0.Name = "_Label60_0"
    '
    'Label61
    '
    Me.Label61.BackColor = System.Drawing.Color.Transparent
    Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Label61, "Label61")
    Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label61.Name = "Label61"
    '
    '_Label3_0
    '
    Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_0, "_Label3_0")
    Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
    Me._Label3_0.Name = "_Label3_0"
    '
    '_Label2_6
    '
    Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_6, "_Label2_6")
    Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
    Me._Label2_6.Name = "_Label2_6"
    '
    '_Label2_5
    '
    Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_5, "_Label2_5")
    Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
    Me._Label2_5.Name = "_Label2_5"
    '
    '_Label2_4
    '
    Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_4, "_Label2_4")
    Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
    Me._Label2_4.Name = "_Label2_4"
    '
    '_Label2_3
    '
    Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_3, "_Label2_3")
    Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
    Me._Label2_3.Name = "_Label2_3"
    '
    '_Label2_2
    '
    Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_2, "_Label2_2")
    Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
    Me._Label2_2.Name = "_Label2_2"
    '
    '_Label209_0
    '
    Me._Label209_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label209_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label209_0, "_Label209_0")
    Me._Label209_0.ForeColor = System.Drawing.Color.Blue
    Me.Label209.SetIndex(Me._Label209_0, CType(0, Short))
    Me._Label209_0.Name = "_Label209_0"
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Label1, "Label1")
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Name = "Label1"
    '
    '_Label60_1
    '
    Me._Label60_1.BackColor = System.Drawing.Color.Transparent
    Me._Label60_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label60_1, "_Label60_1")
    Me._Label60_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label60.SetIndex(Me._Label60_1, CType(1, Short))
    Me._Label60_1.Name = "_Label60_1"
    '
    'Label130
    '
    Me.Label130.BackColor = System.Drawing.SystemColors.Control
    Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Label130, "Label130")
    Me.Label130.ForeColor = System.Drawing.Color.Black
    Me.Label130.Name = "Label130"
    '
    '_Label2_1
    '
    Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_1, "_Label2_1")
    Me._Label2_1.ForeColor = System.Drawing.Color.Black
    Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
    Me._Label2_1.Name = "_Label2_1"
    '
    '_Label16_0
    '
    resources.ApplyResources(Me._Label16_0, "_Label16_0")
    Me._Label16_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label16_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label16_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label16.SetIndex(Me._Label16_0, CType(0, Short))
    Me._Label16_0.Name = "_Label16_0"
    '
    '_Label14_0
    '
    Me._Label14_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label14_0, "_Label14_0")
    Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
    Me._Label14_0.Name = "_Label14_0"
    '
    '_Label15_0
    '
    Me._Label15_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label15_0, "_Label15_0")
    Me._Label15_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
    Me._Label15_0.Name = "_Label15_0"
    '
    '_Label20_1
    '
    Me._Label20_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label20_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label20_1, "_Label20_1")
    Me._Label20_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label20.SetIndex(Me._Label20_1, CType(1, Short))
    Me._Label20_1.Name = "_Label20_1"
    '
    'Label24
    '
    resources.ApplyResources(Me.Label24, "Label24")
    Me.Label24.Name = "Label24"
    '
    'Label26
    '
    resources.ApplyResources(Me.Label26, "Label26")
    Me.Label26.Name = "Label26"
    '
    'Label27
    '
    resources.ApplyResources(Me.Label27, "Label27")
    Me.Label27.Name = "Label27"
    '
    'Label28
    '
    resources.ApplyResources(Me.Label28, "Label28")
    Me.Label28.Name = "Label28"
    '
    'Label29
    '
    resources.ApplyResources(Me.Label29, "Label29")
    Me.Label29.Name = "Label29"
    '
    'PrintForm2
    '
    Me.PrintForm2.DocumentName = "document"
    Me.PrintForm2.Form = Me
    Me.PrintForm2.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
    Me.PrintForm2.PrinterSettings = CType(resources.GetObject("PrintForm2.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
    Me.PrintForm2.PrintFileName = Nothing
    '
    'Form33
    '
    resources.ApplyResources(Me, "$this")
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ControlBox = False
    Me.Controls.Add(Me.Label29)
    Me.Controls.Add(Me.Label28)
    Me.Controls.Add(Me.Label27)
    Me.Controls.Add(Me.Label26)
    Me.Controls.Add(Me.Label24)
    Me.Controls.Add(Me._Picture1_7)
    Me.Controls.Add(Me.Command4)
    Me.Controls.Add(Me.Combo1)
    Me.Controls.Add(Me.Combo2)
    Me.Controls.Add(Me.Text11)
    Me.Controls.Add(Me.Frame100)
    Me.Controls.Add(Me.Frame200)
    Me.Controls.Add(Me._Text2_0)
    Me.Controls.Add(Me.Command2)
    Me.Controls.Add(Me.Text13)
    Me.Controls.Add(Me.Check13)
    Me.Controls.Add(Me.Text4)
    Me.Controls.Add(Me.Text12)
    Me.Controls.Add(Me.Text10)
    Me.Controls.Add(Me.Text6)
    Me.Controls.Add(Me.Command3)
    Me.Controls.Add(Me.Text3)
    Me.Controls.Add(Me._Text2_6)
    Me.Controls.Add(Me._Text2_5)
    Me.Controls.Add(Me._Text2_4)
    Me.Controls.Add(Me._Text2_3)
    Me.Controls.Add(Me._Text2_2)
    Me.Controls.Add(Me._Text2_1)
    Me.Controls.Add(Me._Picture1_0)
    Me.Controls.Add(Me._Picture2_0)
    Me.Controls.Add(Me._Picture1_1)
    Me.Controls.Add(Me._Picture1_2)
    Me.Controls.Add(Me._Picture1_3)
    Me.Controls.Add(Me._Picture1_4)
    Me.Controls.Add(Me._Picture1_5)
    Me.Controls.Add(Me._Picture1_6)
    Me.Controls.Add(Me._Picture2_1)
    Me.Controls.Add(Me._Picture2_2)
    Me.Controls.Add(Me._Picture2_3)
    Me.Controls.Add(Me._Picture2_4)
    Me.Controls.Add(Me._Picture2_5)
    Me.Controls.Add(Me._Picture2_6)
    Me.Controls.Add(Me.Command1)
    Me.Controls.Add(Me.Command11)
    Me.Controls.Add(Me.Frame300)
    Me.Controls.Add(Me.Frame400)
    Me.Controls.Add(Me.Label25)
    Me.Controls.Add(Me.Label23)
    Me.Controls.Add(Me._Label21_3)
    Me.Controls.Add(Me._Label21_2)
    Me.Controls.Add(Me._Label21_1)
    Me.Controls.Add(Me._Label21_0)
    Me.Controls.Add(Me.Label22)
    Me.Controls.Add(Me._Label8_0)
    Me.Controls.Add(Me._Label140_6)
    Me.Controls.Add(Me._Label15_1)
    Me.Controls.Add(Me._Label14_1)
    Me.Controls.Add(Me._Label20_0)
    Me.Controls.Add(Me._Label19_2)
    Me.Controls.Add(Me._Label19_1)
    Me.Controls.Add(Me._Label19_0)
    Me.Controls.Add(Me._Label18_2)
    Me.Controls.Add(Me._Label18_1)
    Me.Controls.Add(Me._Label18_0)
    Me.Controls.Add(Me._Label17_4)
    Me.Controls.Add(Me._Label17_3)
    Me.Controls.Add(Me._Label17_2)
    Me.Controls.Add(Me._Label17_1)
    Me.Controls.Add(Me._Label17_0)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me._Label64_1)
    Me.Controls.Add(Me._Label64_0)
    Me.Controls.Add(Me._Label62_1)
    Me.Controls.Add(Me._Label62_0)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me._Label12_1)
    Me.Controls.Add(Me._Label11_2)
    Me.Controls.Add(Me._Label11_1)
    Me.Controls.Add(Me._Label11_0)
    Me.Controls.Add(Me._Label16_1)
    Me.Controls.Add(Me._Label2_7)
    Me.Controls.Add(Me._Label2_0)
    Me.Controls.Add(Me._Label9_0)
    Me.Controls.Add(Me._Label140_5)
    Me.Controls.Add(Me._Label140_4)
    Me.Controls.Add(Me._Label140_3)
    Me.Controls.Add(Me._Label140_2)
    Me.Controls.Add(Me._Label140_1)
    Me.Controls.Add(Me._Label140_0)
    Me.Controls.Add(Me._Image1_4)
    Me.Controls.Add(Me._Label13_1)
    Me.Controls.Add(Me._Label10_2)
    Me.Controls.Add(Me._Label6_2)
    Me.Controls.Add(Me._Label4_1)
    Me.Controls.Add(Me._Label3_1)
    Me.Controls.Add(Me._Label13_0)
    Me.Controls.Add(Me._Label64_2)
    Me.Controls.Add(Me._Label63_1)
    Me.Controls.Add(Me._Label63_0)
    Me.Controls.Add(Me._Label63_2)
    Me.Controls.Add(Me._Label12_0)
    Me.Controls.Add(Me._Label10_1)
    Me.Controls.Add(Me._Label10_0)
    Me.Controls.Add(Me._Label6_1)
    Me.Controls.Add(Me._Label6_0)
    Me.Controls.Add(Me._Label4_0)
    Me.Controls.Add(Me._Label9_6)
    Me.Controls.Add(Me._Label9_5)
    Me.Controls.Add(Me._Label9_4)
    Me.Controls.Add(Me._Label9_3)
    Me.Controls.Add(Me._Label9_2)
    Me.Controls.Add(Me._Label9_1)
    Me.Controls.Add(Me._Label60_0)
    Me.Controls.Add(Me.Label61)
    Me.Controls.Add(Me._Label3_0)
    Me.Controls.Add(Me._Label2_6)
    Me.Controls.Add(Me._Label2_5)
    Me.Controls.Add(Me._Label2_4)
    Me.Controls.Add(Me._Label2_3)
    Me.Controls.Add(Me._Label2_2)
    Me.Controls.Add(Me._Label209_0)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me._Label60_1)
    Me.Controls.Add(Me.Label130)
    Me.Controls.Add(Me._Label2_1)
    Me.Controls.Add(Me._Label16_0)
    Me.Controls.Add(Me._Label14_0)
    Me.Controls.Add(Me._Label15_0)
    Me.Controls.Add(Me._Label20_1)
    Me.Controls.Add(Me.ShapeContainer1)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Form33"
    CType(Me._Picture1_7, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Frame100.ResumeLayout(False)
    Me.Frame100.PerformLayout()
    Me.Frame200.ResumeLayout(False)
    Me.Frame200.PerformLayout()
    CType(Me._Picture1_0, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture2_0, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture1_1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture1_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture1_3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture1_4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture1_5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture1_6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture2_1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture2_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture2_3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture2_4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture2_5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me._Picture2_6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Frame300.ResumeLayout(False)
    Me.Frame300.PerformLayout()
    Me.Frame400.ResumeLayout(False)
    Me.Frame400.PerformLayout()
    CType(Me._Image1_4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label201, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label400, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label401, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
#End Region
End Class
