<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form14
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Line2 As PowerPacks.LineShape
    Public WithEvents Line1 As PowerPacks.LineShape
    Public WithEvents _Label11_8 As System.Windows.Forms.Label
    Public WithEvents _Label10_8 As System.Windows.Forms.Label
    Public WithEvents _Label9_8 As System.Windows.Forms.Label
    Public WithEvents _Label7_8 As System.Windows.Forms.Label
    Public WithEvents _Label6_8 As System.Windows.Forms.Label
    Public WithEvents _Label11_7 As System.Windows.Forms.Label
    Public WithEvents _Label10_7 As System.Windows.Forms.Label
    Public WithEvents _Label9_7 As System.Windows.Forms.Label
    Public WithEvents _Label7_7 As System.Windows.Forms.Label
    Public WithEvents _Label6_7 As System.Windows.Forms.Label
    Public WithEvents _Label11_6 As System.Windows.Forms.Label
    Public WithEvents _Label10_6 As System.Windows.Forms.Label
    Public WithEvents _Label9_6 As System.Windows.Forms.Label
    Public WithEvents _Label7_6 As System.Windows.Forms.Label
    Public WithEvents _Label6_6 As System.Windows.Forms.Label
    Public WithEvents _Label11_5 As System.Windows.Forms.Label
    Public WithEvents _Label10_5 As System.Windows.Forms.Label
    Public WithEvents _Label9_5 As System.Windows.Forms.Label
    Public WithEvents _Label7_5 As System.Windows.Forms.Label
    Public WithEvents _Label6_5 As System.Windows.Forms.Label
    Public WithEvents _Label11_4 As System.Windows.Forms.Label
    Public WithEvents _Label10_4 As System.Windows.Forms.Label
    Public WithEvents _Label9_4 As System.Windows.Forms.Label
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _Label6_4 As System.Windows.Forms.Label
    Public WithEvents _Label11_3 As System.Windows.Forms.Label
    Public WithEvents _Label10_3 As System.Windows.Forms.Label
    Public WithEvents _Label9_3 As System.Windows.Forms.Label
    Public WithEvents _Label7_3 As System.Windows.Forms.Label
    Public WithEvents _Label6_3 As System.Windows.Forms.Label
    Public WithEvents _Label11_2 As System.Windows.Forms.Label
    Public WithEvents _Label10_2 As System.Windows.Forms.Label
    Public WithEvents _Label9_2 As System.Windows.Forms.Label
    Public WithEvents _Label7_2 As System.Windows.Forms.Label
    Public WithEvents _Label6_2 As System.Windows.Forms.Label
    Public WithEvents _Label11_1 As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _Label7_1 As System.Windows.Forms.Label
    Public WithEvents _Label6_1 As System.Windows.Forms.Label
    Public WithEvents _Label11_0 As System.Windows.Forms.Label
    Public WithEvents _Label10_0 As System.Windows.Forms.Label
    Public WithEvents _Label9_0 As System.Windows.Forms.Label
    Public WithEvents _Label7_0 As System.Windows.Forms.Label
    Public WithEvents _Label6_0 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New PowerPacks.ShapeContainer()
        Me.Line2 = New PowerPacks.LineShape()
        Me.Line1 = New PowerPacks.LineShape()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me._Label11_8 = New System.Windows.Forms.Label()
        Me._Label10_8 = New System.Windows.Forms.Label()
        Me._Label9_8 = New System.Windows.Forms.Label()
        Me._Label7_8 = New System.Windows.Forms.Label()
        Me._Label6_8 = New System.Windows.Forms.Label()
        Me._Label11_7 = New System.Windows.Forms.Label()
        Me._Label10_7 = New System.Windows.Forms.Label()
        Me._Label9_7 = New System.Windows.Forms.Label()
        Me._Label7_7 = New System.Windows.Forms.Label()
        Me._Label6_7 = New System.Windows.Forms.Label()
        Me._Label11_6 = New System.Windows.Forms.Label()
        Me._Label10_6 = New System.Windows.Forms.Label()
        Me._Label9_6 = New System.Windows.Forms.Label()
        Me._Label7_6 = New System.Windows.Forms.Label()
        Me._Label6_6 = New System.Windows.Forms.Label()
        Me._Label11_5 = New System.Windows.Forms.Label()
        Me._Label10_5 = New System.Windows.Forms.Label()
        Me._Label9_5 = New System.Windows.Forms.Label()
        Me._Label7_5 = New System.Windows.Forms.Label()
        Me._Label6_5 = New System.Windows.Forms.Label()
        Me._Label11_4 = New System.Windows.Forms.Label()
        Me._Label10_4 = New System.Windows.Forms.Label()
        Me._Label9_4 = New System.Windows.Forms.Label()
        Me._Label7_4 = New System.Windows.Forms.Label()
        Me._Label6_4 = New System.Windows.Forms.Label()
        Me._Label11_3 = New System.Windows.Forms.Label()
        Me._Label10_3 = New System.Windows.Forms.Label()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._Label6_3 = New System.Windows.Forms.Label()
        Me._Label11_2 = New System.Windows.Forms.Label()
        Me._Label10_2 = New System.Windows.Forms.Label()
        Me._Label9_2 = New System.Windows.Forms.Label()
        Me._Label7_2 = New System.Windows.Forms.Label()
        Me._Label6_2 = New System.Windows.Forms.Label()
        Me._Label11_1 = New System.Windows.Forms.Label()
        Me._Label10_1 = New System.Windows.Forms.Label()
        Me._Label9_1 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._Label6_1 = New System.Windows.Forms.Label()
        Me._Label11_0 = New System.Windows.Forms.Label()
        Me._Label10_0 = New System.Windows.Forms.Label()
        Me._Label9_0 = New System.Windows.Forms.Label()
        Me._Label7_0 = New System.Windows.Forms.Label()
        Me._Label6_0 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line2, Me.Line1})
        Me.ShapeContainer1.TabStop = False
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
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Command2, "Command2")
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Name = "Command2"
        Me.Command2.UseVisualStyleBackColor = False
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
        '_Label11_8
        '
        Me._Label11_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_8, "_Label11_8")
        Me._Label11_8.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_8, CType(8, Short))
        Me._Label11_8.Name = "_Label11_8"
        '
        '_Label10_8
        '
        Me._Label10_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_8, "_Label10_8")
        Me._Label10_8.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_8, CType(8, Short))
        Me._Label10_8.Name = "_Label10_8"
        '
        '_Label9_8
        '
        Me._Label9_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_8, "_Label9_8")
        Me._Label9_8.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_8, CType(8, Short))
        Me._Label9_8.Name = "_Label9_8"
        '
        '_Label7_8
        '
        Me._Label7_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_8.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_8, "_Label7_8")
        Me._Label7_8.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_8, CType(8, Short))
        Me._Label7_8.Name = "_Label7_8"
        '
        '_Label6_8
        '
        resources.ApplyResources(Me._Label6_8, "_Label6_8")
        Me._Label6_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_8, CType(8, Short))
        Me._Label6_8.Name = "_Label6_8"
        '
        '_Label11_7
        '
        Me._Label11_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_7, "_Label11_7")
        Me._Label11_7.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_7, CType(7, Short))
        Me._Label11_7.Name = "_Label11_7"
        '
        '_Label10_7
        '
        Me._Label10_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_7, "_Label10_7")
        Me._Label10_7.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_7, CType(7, Short))
        Me._Label10_7.Name = "_Label10_7"
        '
        '_Label9_7
        '
        Me._Label9_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_7, "_Label9_7")
        Me._Label9_7.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_7, CType(7, Short))
        Me._Label9_7.Name = "_Label9_7"
        '
        '_Label7_7
        '
        Me._Label7_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_7.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_7, "_Label7_7")
        Me._Label7_7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_7, CType(7, Short))
        Me._Label7_7.Name = "_Label7_7"
        '
        '_Label6_7
        '
        resources.ApplyResources(Me._Label6_7, "_Label6_7")
        Me._Label6_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_7, CType(7, Short))
        Me._Label6_7.Name = "_Label6_7"
        '
        '_Label11_6
        '
        Me._Label11_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_6, "_Label11_6")
        Me._Label11_6.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_6, CType(6, Short))
        Me._Label11_6.Name = "_Label11_6"
        '
        '_Label10_6
        '
        Me._Label10_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_6, "_Label10_6")
        Me._Label10_6.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_6, CType(6, Short))
        Me._Label10_6.Name = "_Label10_6"
        '
        '_Label9_6
        '
        Me._Label9_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_6, "_Label9_6")
        Me._Label9_6.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_6, CType(6, Short))
        Me._Label9_6.Name = "_Label9_6"
        '
        '_Label7_6
        '
        Me._Label7_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_6, "_Label7_6")
        Me._Label7_6.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_6, CType(6, Short))
        Me._Label7_6.Name = "_Label7_6"
        '
        '_Label6_6
        '
        resources.ApplyResources(Me._Label6_6, "_Label6_6")
        Me._Label6_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_6, CType(6, Short))
        Me._Label6_6.Name = "_Label6_6"
        '
        '_Label11_5
        '
        Me._Label11_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_5, "_Label11_5")
        Me._Label11_5.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_5, CType(5, Short))
        Me._Label11_5.Name = "_Label11_5"
        '
        '_Label10_5
        '
        Me._Label10_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_5, "_Label10_5")
        Me._Label10_5.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_5, CType(5, Short))
        Me._Label10_5.Name = "_Label10_5"
        '
        '_Label9_5
        '
        Me._Label9_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_5, "_Label9_5")
        Me._Label9_5.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_5, CType(5, Short))
        Me._Label9_5.Name = "_Label9_5"
        '
        '_Label7_5
        '
        Me._Label7_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_5, "_Label7_5")
        Me._Label7_5.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
        Me._Label7_5.Name = "_Label7_5"
        '
        '_Label6_5
        '
        resources.ApplyResources(Me._Label6_5, "_Label6_5")
        Me._Label6_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_5, CType(5, Short))
        Me._Label6_5.Name = "_Label6_5"
        '
        '_Label11_4
        '
        Me._Label11_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_4, "_Label11_4")
        Me._Label11_4.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_4, CType(4, Short))
        Me._Label11_4.Name = "_Label11_4"
        '
        '_Label10_4
        '
        Me._Label10_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_4, "_Label10_4")
        Me._Label10_4.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_4, CType(4, Short))
        Me._Label10_4.Name = "_Label10_4"
        '
        '_Label9_4
        '
        Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_4, "_Label9_4")
        Me._Label9_4.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        Me._Label9_4.Name = "_Label9_4"
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_4, "_Label7_4")
        Me._Label7_4.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Name = "_Label7_4"
        '
        '_Label6_4
        '
        resources.ApplyResources(Me._Label6_4, "_Label6_4")
        Me._Label6_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
        Me._Label6_4.Name = "_Label6_4"
        '
        '_Label11_3
        '
        Me._Label11_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_3, "_Label11_3")
        Me._Label11_3.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_3, CType(3, Short))
        Me._Label11_3.Name = "_Label11_3"
        '
        '_Label10_3
        '
        Me._Label10_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_3, "_Label10_3")
        Me._Label10_3.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_3, CType(3, Short))
        Me._Label10_3.Name = "_Label10_3"
        '
        '_Label9_3
        '
        Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_3, "_Label9_3")
        Me._Label9_3.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
        Me._Label9_3.Name = "_Label9_3"
        '
        '_Label7_3
        '
        Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_3, "_Label7_3")
        Me._Label7_3.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Name = "_Label7_3"
        '
        '_Label6_3
        '
        resources.ApplyResources(Me._Label6_3, "_Label6_3")
        Me._Label6_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
        Me._Label6_3.Name = "_Label6_3"
        '
        '_Label11_2
        '
        Me._Label11_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_2, "_Label11_2")
        Me._Label11_2.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
        Me._Label11_2.Name = "_Label11_2"
        '
        '_Label10_2
        '
        Me._Label10_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_2, "_Label10_2")
        Me._Label10_2.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
        Me._Label10_2.Name = "_Label10_2"
        '
        '_Label9_2
        '
        Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_2, "_Label9_2")
        Me._Label9_2.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Name = "_Label9_2"
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_2, "_Label7_2")
        Me._Label7_2.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Name = "_Label7_2"
        '
        '_Label6_2
        '
        resources.ApplyResources(Me._Label6_2, "_Label6_2")
        Me._Label6_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
        Me._Label6_2.Name = "_Label6_2"
        '
        '_Label11_1
        '
        Me._Label11_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_1, "_Label11_1")
        Me._Label11_1.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
        Me._Label11_1.Name = "_Label11_1"
        '
        '_Label10_1
        '
        Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_1, "_Label10_1")
        Me._Label10_1.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
        Me._Label10_1.Name = "_Label10_1"
        '
        '_Label9_1
        '
        Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_1, "_Label9_1")
        Me._Label9_1.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        Me._Label9_1.Name = "_Label9_1"
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_1, "_Label7_1")
        Me._Label7_1.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Name = "_Label7_1"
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
        '_Label11_0
        '
        Me._Label11_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label11_0, "_Label11_0")
        Me._Label11_0.ForeColor = System.Drawing.Color.Blue
        Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
        Me._Label11_0.Name = "_Label11_0"
        '
        '_Label10_0
        '
        Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label10_0, "_Label10_0")
        Me._Label10_0.ForeColor = System.Drawing.Color.Blue
        Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
        Me._Label10_0.Name = "_Label10_0"
        '
        '_Label9_0
        '
        Me._Label9_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label9_0, "_Label9_0")
        Me._Label9_0.ForeColor = System.Drawing.Color.Blue
        Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
        Me._Label9_0.Name = "_Label9_0"
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me._Label7_0, "_Label7_0")
        Me._Label7_0.ForeColor = System.Drawing.Color.Blue
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Name = "_Label7_0"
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
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Name = "Label1"
        '
        'Form14
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = False
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._Label11_8)
        Me.Controls.Add(Me._Label10_8)
        Me.Controls.Add(Me._Label9_8)
        Me.Controls.Add(Me._Label7_8)
        Me.Controls.Add(Me._Label6_8)
        Me.Controls.Add(Me._Label11_7)
        Me.Controls.Add(Me._Label10_7)
        Me.Controls.Add(Me._Label9_7)
        Me.Controls.Add(Me._Label7_7)
        Me.Controls.Add(Me._Label6_7)
        Me.Controls.Add(Me._Label11_6)
        Me.Controls.Add(Me._Label10_6)
        Me.Controls.Add(Me._Label9_6)
        Me.Controls.Add(Me._Label7_6)
        Me.Controls.Add(Me._Label6_6)
        Me.Controls.Add(Me._Label11_5)
        Me.Controls.Add(Me._Label10_5)
        Me.Controls.Add(Me._Label9_5)
        Me.Controls.Add(Me._Label7_5)
        Me.Controls.Add(Me._Label6_5)
        Me.Controls.Add(Me._Label11_4)
        Me.Controls.Add(Me._Label10_4)
        Me.Controls.Add(Me._Label9_4)
        Me.Controls.Add(Me._Label7_4)
        Me.Controls.Add(Me._Label6_4)
        Me.Controls.Add(Me._Label11_3)
        Me.Controls.Add(Me._Label10_3)
        Me.Controls.Add(Me._Label9_3)
        Me.Controls.Add(Me._Label7_3)
        Me.Controls.Add(Me._Label6_3)
        Me.Controls.Add(Me._Label11_2)
        Me.Controls.Add(Me._Label10_2)
        Me.Controls.Add(Me._Label9_2)
        Me.Controls.Add(Me._Label7_2)
        Me.Controls.Add(Me._Label6_2)
        Me.Controls.Add(Me._Label11_1)
        Me.Controls.Add(Me._Label10_1)
        Me.Controls.Add(Me._Label9_1)
        Me.Controls.Add(Me._Label7_1)
        Me.Controls.Add(Me._Label6_1)
        Me.Controls.Add(Me._Label11_0)
        Me.Controls.Add(Me._Label10_0)
        Me.Controls.Add(Me._Label9_0)
        Me.Controls.Add(Me._Label7_0)
        Me.Controls.Add(Me._Label6_0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form14"
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
