Partial Friend Class Form30
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _Label15_6 As System.Windows.Forms.Label
    Public WithEvents _Label14_6 As System.Windows.Forms.Label
    Public WithEvents _Label13_6 As System.Windows.Forms.Label
    Public WithEvents _Label12_6 As System.Windows.Forms.Label
    Public WithEvents _Label11_6 As System.Windows.Forms.Label
    Public WithEvents _Label10_6 As System.Windows.Forms.Label
    Public WithEvents _Label9_6 As System.Windows.Forms.Label
    Public WithEvents _Label8_6 As System.Windows.Forms.Label
    Public WithEvents _Label7_6 As System.Windows.Forms.Label
    Public WithEvents _Label6_6 As System.Windows.Forms.Label
    Public WithEvents _Label5_6 As System.Windows.Forms.Label
    Public WithEvents _Label4_6 As System.Windows.Forms.Label
    Public WithEvents _Label3_6 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _Label15_5 As System.Windows.Forms.Label
    Public WithEvents _Label14_5 As System.Windows.Forms.Label
    Public WithEvents _Label13_5 As System.Windows.Forms.Label
    Public WithEvents _Label12_5 As System.Windows.Forms.Label
    Public WithEvents _Label11_5 As System.Windows.Forms.Label
    Public WithEvents _Label10_5 As System.Windows.Forms.Label
    Public WithEvents _Label9_5 As System.Windows.Forms.Label
    Public WithEvents _Label8_5 As System.Windows.Forms.Label
    Public WithEvents _Label7_5 As System.Windows.Forms.Label
    Public WithEvents _Label6_5 As System.Windows.Forms.Label
    Public WithEvents _Label5_5 As System.Windows.Forms.Label
    Public WithEvents _Label4_5 As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label15_4 As System.Windows.Forms.Label
    Public WithEvents _Label14_4 As System.Windows.Forms.Label
    Public WithEvents _Label13_4 As System.Windows.Forms.Label
    Public WithEvents _Label12_4 As System.Windows.Forms.Label
    Public WithEvents _Label11_4 As System.Windows.Forms.Label
    Public WithEvents _Label10_4 As System.Windows.Forms.Label
    Public WithEvents _Label9_4 As System.Windows.Forms.Label
    Public WithEvents _Label8_4 As System.Windows.Forms.Label
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _Label6_4 As System.Windows.Forms.Label
    Public WithEvents _Label5_4 As System.Windows.Forms.Label
    Public WithEvents _Label4_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label15_3 As System.Windows.Forms.Label
    Public WithEvents _Label14_3 As System.Windows.Forms.Label
    Public WithEvents _Label13_3 As System.Windows.Forms.Label
    Public WithEvents _Label12_3 As System.Windows.Forms.Label
    Public WithEvents _Label11_3 As System.Windows.Forms.Label
    Public WithEvents _Label10_3 As System.Windows.Forms.Label
    Public WithEvents _Label9_3 As System.Windows.Forms.Label
    Public WithEvents _Label8_3 As System.Windows.Forms.Label
    Public WithEvents _Label7_3 As System.Windows.Forms.Label
    Public WithEvents _Label6_3 As System.Windows.Forms.Label
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label15_2 As System.Windows.Forms.Label
    Public WithEvents _Label14_2 As System.Windows.Forms.Label
    Public WithEvents _Label13_2 As System.Windows.Forms.Label
    Public WithEvents _Label12_2 As System.Windows.Forms.Label
    Public WithEvents _Label11_2 As System.Windows.Forms.Label
    Public WithEvents _Label10_2 As System.Windows.Forms.Label
    Public WithEvents _Label9_2 As System.Windows.Forms.Label
    Public WithEvents _Label8_2 As System.Windows.Forms.Label
    Public WithEvents _Label7_2 As System.Windows.Forms.Label
    Public WithEvents _Label6_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label15_1 As System.Windows.Forms.Label
    Public WithEvents _Label14_1 As System.Windows.Forms.Label
    Public WithEvents _Label13_1 As System.Windows.Forms.Label
    Public WithEvents _Label12_1 As System.Windows.Forms.Label
    Public WithEvents _Label11_1 As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents _Label9_1 As System.Windows.Forms.Label
    Public WithEvents _Label8_1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me._Label5_0 = New System.Windows.Forms.Label()
        Me._Label6_0 = New System.Windows.Forms.Label()
        Me._Label7_0 = New System.Windows.Forms.Label()
        Me._Label8_0 = New System.Windows.Forms.Label()
        Me._Label9_0 = New System.Windows.Forms.Label()
        Me._Label10_0 = New System.Windows.Forms.Label()
        Me._Label11_0 = New System.Windows.Forms.Label()
        Me._Label12_0 = New System.Windows.Forms.Label()
        Me._Label13_0 = New System.Windows.Forms.Label()
        Me._Label14_0 = New System.Windows.Forms.Label()
        Me._Label15_0 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me._Label5_1 = New System.Windows.Forms.Label()
        Me._Label6_1 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._Label8_1 = New System.Windows.Forms.Label()
        Me._Label9_1 = New System.Windows.Forms.Label()
        Me._Label10_1 = New System.Windows.Forms.Label()
        Me._Label11_1 = New System.Windows.Forms.Label()
        Me._Label12_1 = New System.Windows.Forms.Label()
        Me._Label13_1 = New System.Windows.Forms.Label()
        Me._Label14_1 = New System.Windows.Forms.Label()
        Me._Label15_1 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label4_2 = New System.Windows.Forms.Label()
        Me._Label5_2 = New System.Windows.Forms.Label()
        Me._Label6_2 = New System.Windows.Forms.Label()
        Me._Label7_2 = New System.Windows.Forms.Label()
        Me._Label8_2 = New System.Windows.Forms.Label()
        Me._Label9_2 = New System.Windows.Forms.Label()
        Me._Label10_2 = New System.Windows.Forms.Label()
        Me._Label11_2 = New System.Windows.Forms.Label()
        Me._Label12_2 = New System.Windows.Forms.Label()
        Me._Label13_2 = New System.Windows.Forms.Label()
        Me._Label14_2 = New System.Windows.Forms.Label()
        Me._Label15_2 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Label4_3 = New System.Windows.Forms.Label()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._Label6_3 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._Label8_3 = New System.Windows.Forms.Label()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._Label10_3 = New System.Windows.Forms.Label()
        Me._Label11_3 = New System.Windows.Forms.Label()
        Me._Label12_3 = New System.Windows.Forms.Label()
        Me._Label13_3 = New System.Windows.Forms.Label()
        Me._Label14_3 = New System.Windows.Forms.Label()
        Me._Label15_3 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label4_4 = New System.Windows.Forms.Label()
        Me._Label5_4 = New System.Windows.Forms.Label()
        Me._Label6_4 = New System.Windows.Forms.Label()
        Me._Label7_4 = New System.Windows.Forms.Label()
        Me._Label8_4 = New System.Windows.Forms.Label()
        Me._Label9_4 = New System.Windows.Forms.Label()
        Me._Label10_4 = New System.Windows.Forms.Label()
        Me._Label11_4 = New System.Windows.Forms.Label()
        Me._Label12_4 = New System.Windows.Forms.Label()
        Me._Label13_4 = New System.Windows.Forms.Label()
        Me._Label14_4 = New System.Windows.Forms.Label()
        Me._Label15_4 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me._Label2_5 = New System.Windows.Forms.Label()
        Me._Label3_5 = New System.Windows.Forms.Label()
        Me._Label4_5 = New System.Windows.Forms.Label()
        Me._Label5_5 = New System.Windows.Forms.Label()
        Me._Label6_5 = New System.Windows.Forms.Label()
        Me._Label7_5 = New System.Windows.Forms.Label()
        Me._Label8_5 = New System.Windows.Forms.Label()
        Me._Label9_5 = New System.Windows.Forms.Label()
        Me._Label10_5 = New System.Windows.Forms.Label()
        Me._Label11_5 = New System.Windows.Forms.Label()
        Me._Label12_5 = New System.Windows.Forms.Label()
        Me._Label13_5 = New System.Windows.Forms.Label()
        Me._Label14_5 = New System.Windows.Forms.Label()
        Me._Label15_5 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me._Label2_6 = New System.Windows.Forms.Label()
        Me._Label3_6 = New System.Windows.Forms.Label()
        Me._Label4_6 = New System.Windows.Forms.Label()
        Me._Label5_6 = New System.Windows.Forms.Label()
        Me._Label6_6 = New System.Windows.Forms.Label()
        Me._Label7_6 = New System.Windows.Forms.Label()
        Me._Label8_6 = New System.Windows.Forms.Label()
        Me._Label9_6 = New System.Windows.Forms.Label()
        Me._Label10_6 = New System.Windows.Forms.Label()
        Me._Label11_6 = New System.Windows.Forms.Label()
        Me._Label12_6 = New System.Windows.Forms.Label()
        Me._Label13_6 = New System.Windows.Forms.Label()
        Me._Label14_6 = New System.Windows.Forms.Label()
        Me._Label15_6 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.Location = New System.Drawing.Point(8, 316)
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(100, 26)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "OK"
        Me.Command1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(162, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(668, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "N/mm², mm"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(8, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 44)
        Me.Label16.TabIndex = 2
        '
        '_Label3_0
        '
        Me._Label3_0.Location = New System.Drawing.Point(162, 30)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.Size = New System.Drawing.Size(65, 44)
        Me._Label3_0.TabIndex = 3
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        '
        '_Label4_0
        '
        Me._Label4_0.Location = New System.Drawing.Point(229, 30)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.Size = New System.Drawing.Size(65, 44)
        Me._Label4_0.TabIndex = 4
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        '
        '_Label5_0
        '
        Me._Label5_0.Location = New System.Drawing.Point(296, 30)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.Size = New System.Drawing.Size(65, 44)
        Me._Label5_0.TabIndex = 5
        Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
        '
        '_Label6_0
        '
        Me._Label6_0.Location = New System.Drawing.Point(363, 30)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.Size = New System.Drawing.Size(65, 44)
        Me._Label6_0.TabIndex = 6
        Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
        '
        '_Label7_0
        '
        Me._Label7_0.Location = New System.Drawing.Point(430, 30)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.Size = New System.Drawing.Size(65, 44)
        Me._Label7_0.TabIndex = 7
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        '
        '_Label8_0
        '
        Me._Label8_0.Location = New System.Drawing.Point(497, 30)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.Size = New System.Drawing.Size(65, 44)
        Me._Label8_0.TabIndex = 8
        Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
        '
        '_Label9_0
        '
        Me._Label9_0.Location = New System.Drawing.Point(564, 30)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.Size = New System.Drawing.Size(65, 44)
        Me._Label9_0.TabIndex = 9
        Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
        '
        '_Label10_0
        '
        Me._Label10_0.Location = New System.Drawing.Point(631, 30)
        Me._Label10_0.Name = "_Label10_0"
        Me._Label10_0.Size = New System.Drawing.Size(65, 44)
        Me._Label10_0.TabIndex = 10
        Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
        '
        '_Label11_0
        '
        Me._Label11_0.Location = New System.Drawing.Point(698, 30)
        Me._Label11_0.Name = "_Label11_0"
        Me._Label11_0.Size = New System.Drawing.Size(65, 44)
        Me._Label11_0.TabIndex = 11
        Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
        '
        '_Label12_0
        '
        Me._Label12_0.Location = New System.Drawing.Point(765, 30)
        Me._Label12_0.Name = "_Label12_0"
        Me._Label12_0.Size = New System.Drawing.Size(65, 44)
        Me._Label12_0.TabIndex = 12
        Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
        '
        '_Label13_0
        '
        Me._Label13_0.Location = New System.Drawing.Point(832, 30)
        Me._Label13_0.Name = "_Label13_0"
        Me._Label13_0.Size = New System.Drawing.Size(65, 44)
        Me._Label13_0.TabIndex = 13
        Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
        '
        '_Label14_0
        '
        Me._Label14_0.Location = New System.Drawing.Point(899, 30)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.Size = New System.Drawing.Size(65, 44)
        Me._Label14_0.TabIndex = 14
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        '
        '_Label15_0
        '
        Me._Label15_0.Location = New System.Drawing.Point(966, 30)
        Me._Label15_0.Name = "_Label15_0"
        Me._Label15_0.Size = New System.Drawing.Size(65, 44)
        Me._Label15_0.TabIndex = 15
        Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(1033, 30)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(65, 44)
        Me.Label80.TabIndex = 16
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(1100, 30)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(65, 44)
        Me.Label81.TabIndex = 17
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(1167, 30)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(65, 44)
        Me.Label82.TabIndex = 18
        '
        '_Label2_1
        '
        Me._Label2_1.Location = New System.Drawing.Point(8, 84)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.Size = New System.Drawing.Size(150, 20)
        Me._Label2_1.TabIndex = 19
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        '
        '_Label3_1
        '
        Me._Label3_1.Location = New System.Drawing.Point(162, 84)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.Size = New System.Drawing.Size(65, 20)
        Me._Label3_1.TabIndex = 20
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        '
        '_Label4_1
        '
        Me._Label4_1.Location = New System.Drawing.Point(229, 84)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.Size = New System.Drawing.Size(65, 20)
        Me._Label4_1.TabIndex = 21
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        '
        '_Label5_1
        '
        Me._Label5_1.Location = New System.Drawing.Point(296, 84)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.Size = New System.Drawing.Size(65, 20)
        Me._Label5_1.TabIndex = 22
        Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
        '
        '_Label6_1
        '
        Me._Label6_1.Location = New System.Drawing.Point(363, 84)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.Size = New System.Drawing.Size(65, 20)
        Me._Label6_1.TabIndex = 23
        Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
        '
        '_Label7_1
        '
        Me._Label7_1.Location = New System.Drawing.Point(430, 84)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.Size = New System.Drawing.Size(65, 20)
        Me._Label7_1.TabIndex = 24
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        '
        '_Label8_1
        '
        Me._Label8_1.Location = New System.Drawing.Point(497, 84)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.Size = New System.Drawing.Size(65, 20)
        Me._Label8_1.TabIndex = 25
        Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
        '
        '_Label9_1
        '
        Me._Label9_1.Location = New System.Drawing.Point(564, 84)
        Me._Label9_1.Name = "_Label9_1"
        Me._Label9_1.Size = New System.Drawing.Size(65, 20)
        Me._Label9_1.TabIndex = 26
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        '
        '_Label10_1
        '
        Me._Label10_1.Location = New System.Drawing.Point(631, 84)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.Size = New System.Drawing.Size(65, 20)
        Me._Label10_1.TabIndex = 27
        Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
        '
        '_Label11_1
        '
        Me._Label11_1.Location = New System.Drawing.Point(698, 84)
        Me._Label11_1.Name = "_Label11_1"
        Me._Label11_1.Size = New System.Drawing.Size(65, 20)
        Me._Label11_1.TabIndex = 28
        Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
        '
        '_Label12_1
        '
        Me._Label12_1.Location = New System.Drawing.Point(765, 84)
        Me._Label12_1.Name = "_Label12_1"
        Me._Label12_1.Size = New System.Drawing.Size(65, 20)
        Me._Label12_1.TabIndex = 29
        Me.Label12.SetIndex(Me._Label12_1, CType(1, Short))
        '
        '_Label13_1
        '
        Me._Label13_1.Location = New System.Drawing.Point(832, 84)
        Me._Label13_1.Name = "_Label13_1"
        Me._Label13_1.Size = New System.Drawing.Size(65, 20)
        Me._Label13_1.TabIndex = 30
        Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
        '
        '_Label14_1
        '
        Me._Label14_1.Location = New System.Drawing.Point(899, 84)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.Size = New System.Drawing.Size(65, 20)
        Me._Label14_1.TabIndex = 31
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        '
        '_Label15_1
        '
        Me._Label15_1.Location = New System.Drawing.Point(966, 84)
        Me._Label15_1.Name = "_Label15_1"
        Me._Label15_1.Size = New System.Drawing.Size(65, 20)
        Me._Label15_1.TabIndex = 32
        Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(1033, 84)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(65, 20)
        Me.Label83.TabIndex = 33
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(1100, 84)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(65, 20)
        Me.Label84.TabIndex = 34
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(1167, 84)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(65, 20)
        Me.Label85.TabIndex = 35
        '
        '_Label2_2
        '
        Me._Label2_2.Location = New System.Drawing.Point(8, 106)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.Size = New System.Drawing.Size(150, 20)
        Me._Label2_2.TabIndex = 36
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        '
        '_Label3_2
        '
        Me._Label3_2.Location = New System.Drawing.Point(162, 106)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.Size = New System.Drawing.Size(65, 20)
        Me._Label3_2.TabIndex = 37
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        '
        '_Label4_2
        '
        Me._Label4_2.Location = New System.Drawing.Point(229, 106)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.Size = New System.Drawing.Size(65, 20)
        Me._Label4_2.TabIndex = 38
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        '
        '_Label5_2
        '
        Me._Label5_2.Location = New System.Drawing.Point(296, 106)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.Size = New System.Drawing.Size(65, 20)
        Me._Label5_2.TabIndex = 39
        Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
        '
        '_Label6_2
        '
        Me._Label6_2.Location = New System.Drawing.Point(363, 106)
        Me._Label6_2.Name = "_Label6_2"
        Me._Label6_2.Size = New System.Drawing.Size(65, 20)
        Me._Label6_2.TabIndex = 40
        Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
        '
        '_Label7_2
        '
        Me._Label7_2.Location = New System.Drawing.Point(430, 106)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.Size = New System.Drawing.Size(65, 20)
        Me._Label7_2.TabIndex = 41
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        '
        '_Label8_2
        '
        Me._Label8_2.Location = New System.Drawing.Point(497, 106)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.Size = New System.Drawing.Size(65, 20)
        Me._Label8_2.TabIndex = 42
        Me.Label8.SetIndex(Me._Label8_2, CType(2, Short))
        '
        '_Label9_2
        '
        Me._Label9_2.Location = New System.Drawing.Point(564, 106)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.Size = New System.Drawing.Size(65, 20)
        Me._Label9_2.TabIndex = 43
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        '
        '_Label10_2
        '
        Me._Label10_2.Location = New System.Drawing.Point(631, 106)
        Me._Label10_2.Name = "_Label10_2"
        Me._Label10_2.Size = New System.Drawing.Size(65, 20)
        Me._Label10_2.TabIndex = 44
        Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
        '
        '_Label11_2
        '
        Me._Label11_2.Location = New System.Drawing.Point(698, 106)
        Me._Label11_2.Name = "_Label11_2"
        Me._Label11_2.Size = New System.Drawing.Size(65, 20)
        Me._Label11_2.TabIndex = 45
        Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
        '
        '_Label12_2
        '
        Me._Label12_2.Location = New System.Drawing.Point(765, 106)
        Me._Label12_2.Name = "_Label12_2"
        Me._Label12_2.Size = New System.Drawing.Size(65, 20)
        Me._Label12_2.TabIndex = 46
        Me.Label12.SetIndex(Me._Label12_2, CType(2, Short))
        '
        '_Label13_2
        '
        Me._Label13_2.Location = New System.Drawing.Point(832, 106)
        Me._Label13_2.Name = "_Label13_2"
        Me._Label13_2.Size = New System.Drawing.Size(65, 20)
        Me._Label13_2.TabIndex = 47
        Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
        '
        '_Label14_2
        '
        Me._Label14_2.Location = New System.Drawing.Point(899, 106)
        Me._Label14_2.Name = "_Label14_2"
        Me._Label14_2.Size = New System.Drawing.Size(65, 20)
        Me._Label14_2.TabIndex = 48
        Me.Label14.SetIndex(Me._Label14_2, CType(2, Short))
        '
        '_Label15_2
        '
        Me._Label15_2.Location = New System.Drawing.Point(966, 106)
        Me._Label15_2.Name = "_Label15_2"
        Me._Label15_2.Size = New System.Drawing.Size(65, 20)
        Me._Label15_2.TabIndex = 49
        Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(1033, 106)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(65, 20)
        Me.Label86.TabIndex = 50
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(1100, 106)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(65, 20)
        Me.Label87.TabIndex = 51
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(1167, 106)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(65, 20)
        Me.Label88.TabIndex = 52
        '
        '_Label2_3
        '
        Me._Label2_3.Location = New System.Drawing.Point(8, 128)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.Size = New System.Drawing.Size(150, 20)
        Me._Label2_3.TabIndex = 53
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        '
        '_Label3_3
        '
        Me._Label3_3.Location = New System.Drawing.Point(162, 128)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.Size = New System.Drawing.Size(65, 20)
        Me._Label3_3.TabIndex = 54
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        '
        '_Label4_3
        '
        Me._Label4_3.Location = New System.Drawing.Point(229, 128)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.Size = New System.Drawing.Size(65, 20)
        Me._Label4_3.TabIndex = 55
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        '
        '_Label5_3
        '
        Me._Label5_3.Location = New System.Drawing.Point(296, 128)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.Size = New System.Drawing.Size(65, 20)
        Me._Label5_3.TabIndex = 56
        Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
        '
        '_Label6_3
        '
        Me._Label6_3.Location = New System.Drawing.Point(363, 128)
        Me._Label6_3.Name = "_Label6_3"
        Me._Label6_3.Size = New System.Drawing.Size(65, 20)
        Me._Label6_3.TabIndex = 57
        Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
        '
        '_Label7_3
        '
        Me._Label7_3.Location = New System.Drawing.Point(430, 128)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.Size = New System.Drawing.Size(65, 20)
        Me._Label7_3.TabIndex = 58
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        '
        '_Label8_3
        '
        Me._Label8_3.Location = New System.Drawing.Point(497, 128)
        Me._Label8_3.Name = "_Label8_3"
        Me._Label8_3.Size = New System.Drawing.Size(65, 20)
        Me._Label8_3.TabIndex = 59
        Me.Label8.SetIndex(Me._Label8_3, CType(3, Short))
        '
        '_Label9_3
        '
        Me._Label9_3.Location = New System.Drawing.Point(564, 128)
        Me._Label9_3.Name = "_Label9_3"
        Me._Label9_3.Size = New System.Drawing.Size(65, 20)
        Me._Label9_3.TabIndex = 60
        Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
        '
        '_Label10_3
        '
        Me._Label10_3.Location = New System.Drawing.Point(631, 128)
        Me._Label10_3.Name = "_Label10_3"
        Me._Label10_3.Size = New System.Drawing.Size(65, 20)
        Me._Label10_3.TabIndex = 61
        Me.Label10.SetIndex(Me._Label10_3, CType(3, Short))
        '
        '_Label11_3
        '
        Me._Label11_3.Location = New System.Drawing.Point(698, 128)
        Me._Label11_3.Name = "_Label11_3"
        Me._Label11_3.Size = New System.Drawing.Size(65, 20)
        Me._Label11_3.TabIndex = 62
        Me.Label11.SetIndex(Me._Label11_3, CType(3, Short))
        '
        '_Label12_3
        '
        Me._Label12_3.Location = New System.Drawing.Point(765, 128)
        Me._Label12_3.Name = "_Label12_3"
        Me._Label12_3.Size = New System.Drawing.Size(65, 20)
        Me._Label12_3.TabIndex = 63
        Me.Label12.SetIndex(Me._Label12_3, CType(3, Short))
        '
        '_Label13_3
        '
        Me._Label13_3.Location = New System.Drawing.Point(832, 128)
        Me._Label13_3.Name = "_Label13_3"
        Me._Label13_3.Size = New System.Drawing.Size(65, 20)
        Me._Label13_3.TabIndex = 64
        Me.Label13.SetIndex(Me._Label13_3, CType(3, Short))
        '
        '_Label14_3
        '
        Me._Label14_3.Location = New System.Drawing.Point(899, 128)
        Me._Label14_3.Name = "_Label14_3"
        Me._Label14_3.Size = New System.Drawing.Size(65, 20)
        Me._Label14_3.TabIndex = 65
        Me.Label14.SetIndex(Me._Label14_3, CType(3, Short))
        '
        '_Label15_3
        '
        Me._Label15_3.Location = New System.Drawing.Point(966, 128)
        Me._Label15_3.Name = "_Label15_3"
        Me._Label15_3.Size = New System.Drawing.Size(65, 20)
        Me._Label15_3.TabIndex = 66
        Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(1033, 128)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(65, 20)
        Me.Label89.TabIndex = 67
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(1100, 128)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(65, 20)
        Me.Label90.TabIndex = 68
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(1167, 128)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(65, 20)
        Me.Label91.TabIndex = 69
        '
        '_Label2_4
        '
        Me._Label2_4.Location = New System.Drawing.Point(8, 150)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.Size = New System.Drawing.Size(150, 20)
        Me._Label2_4.TabIndex = 70
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        '
        '_Label3_4
        '
        Me._Label3_4.Location = New System.Drawing.Point(162, 150)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.Size = New System.Drawing.Size(65, 20)
        Me._Label3_4.TabIndex = 71
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        '
        '_Label4_4
        '
        Me._Label4_4.Location = New System.Drawing.Point(229, 150)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.Size = New System.Drawing.Size(65, 20)
        Me._Label4_4.TabIndex = 72
        Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
        '
        '_Label5_4
        '
        Me._Label5_4.Location = New System.Drawing.Point(296, 150)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.Size = New System.Drawing.Size(65, 20)
        Me._Label5_4.TabIndex = 73
        Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
        '
        '_Label6_4
        '
        Me._Label6_4.Location = New System.Drawing.Point(363, 150)
        Me._Label6_4.Name = "_Label6_4"
        Me._Label6_4.Size = New System.Drawing.Size(65, 20)
        Me._Label6_4.TabIndex = 74
        Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
        '
        '_Label7_4
        '
        Me._Label7_4.Location = New System.Drawing.Point(430, 150)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.Size = New System.Drawing.Size(65, 20)
        Me._Label7_4.TabIndex = 75
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        '
        '_Label8_4
        '
        Me._Label8_4.Location = New System.Drawing.Point(497, 150)
        Me._Label8_4.Name = "_Label8_4"
        Me._Label8_4.Size = New System.Drawing.Size(65, 20)
        Me._Label8_4.TabIndex = 76
        Me.Label8.SetIndex(Me._Label8_4, CType(4, Short))
        '
        '_Label9_4
        '
        Me._Label9_4.Location = New System.Drawing.Point(564, 150)
        Me._Label9_4.Name = "_Label9_4"
        Me._Label9_4.Size = New System.Drawing.Size(65, 20)
        Me._Label9_4.TabIndex = 77
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        '
        '_Label10_4
        '
        Me._Label10_4.Location = New System.Drawing.Point(631, 150)
        Me._Label10_4.Name = "_Label10_4"
        Me._Label10_4.Size = New System.Drawing.Size(65, 20)
        Me._Label10_4.TabIndex = 78
        Me.Label10.SetIndex(Me._Label10_4, CType(4, Short))
        '
        '_Label11_4
        '
        Me._Label11_4.Location = New System.Drawing.Point(698, 150)
        Me._Label11_4.Name = "_Label11_4"
        Me._Label11_4.Size = New System.Drawing.Size(65, 20)
        Me._Label11_4.TabIndex = 79
        Me.Label11.SetIndex(Me._Label11_4, CType(4, Short))
        '
        '_Label12_4
        '
        Me._Label12_4.Location = New System.Drawing.Point(765, 150)
        Me._Label12_4.Name = "_Label12_4"
        Me._Label12_4.Size = New System.Drawing.Size(65, 20)
        Me._Label12_4.TabIndex = 80
        Me.Label12.SetIndex(Me._Label12_4, CType(4, Short))
        '
        '_Label13_4
        '
        Me._Label13_4.Location = New System.Drawing.Point(832, 150)
        Me._Label13_4.Name = "_Label13_4"
        Me._Label13_4.Size = New System.Drawing.Size(65, 20)
        Me._Label13_4.TabIndex = 81
        Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
        '
        '_Label14_4
        '
        Me._Label14_4.Location = New System.Drawing.Point(899, 150)
        Me._Label14_4.Name = "_Label14_4"
        Me._Label14_4.Size = New System.Drawing.Size(65, 20)
        Me._Label14_4.TabIndex = 82
        Me.Label14.SetIndex(Me._Label14_4, CType(4, Short))
        '
        '_Label15_4
        '
        Me._Label15_4.Location = New System.Drawing.Point(966, 150)
        Me._Label15_4.Name = "_Label15_4"
        Me._Label15_4.Size = New System.Drawing.Size(65, 20)
        Me._Label15_4.TabIndex = 83
        Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(1033, 150)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(65, 20)
        Me.Label92.TabIndex = 84
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(1100, 150)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(65, 20)
        Me.Label93.TabIndex = 85
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(1167, 150)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(65, 20)
        Me.Label94.TabIndex = 86
        '
        '_Label2_5
        '
        Me._Label2_5.Location = New System.Drawing.Point(8, 172)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.Size = New System.Drawing.Size(150, 20)
        Me._Label2_5.TabIndex = 87
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        '
        '_Label3_5
        '
        Me._Label3_5.Location = New System.Drawing.Point(162, 172)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.Size = New System.Drawing.Size(65, 20)
        Me._Label3_5.TabIndex = 88
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        '
        '_Label4_5
        '
        Me._Label4_5.Location = New System.Drawing.Point(229, 172)
        Me._Label4_5.Name = "_Label4_5"
        Me._Label4_5.Size = New System.Drawing.Size(65, 20)
        Me._Label4_5.TabIndex = 89
        Me.Label4.SetIndex(Me._Label4_5, CType(5, Short))
        '
        '_Label5_5
        '
        Me._Label5_5.Location = New System.Drawing.Point(296, 172)
        Me._Label5_5.Name = "_Label5_5"
        Me._Label5_5.Size = New System.Drawing.Size(65, 20)
        Me._Label5_5.TabIndex = 90
        Me.Label5.SetIndex(Me._Label5_5, CType(5, Short))
        '
        '_Label6_5
        '
        Me._Label6_5.Location = New System.Drawing.Point(363, 172)
        Me._Label6_5.Name = "_Label6_5"
        Me._Label6_5.Size = New System.Drawing.Size(65, 20)
        Me._Label6_5.TabIndex = 91
        Me.Label6.SetIndex(Me._Label6_5, CType(5, Short))
        '
        '_Label7_5
        '
        Me._Label7_5.Location = New System.Drawing.Point(430, 172)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.Size = New System.Drawing.Size(65, 20)
        Me._Label7_5.TabIndex = 92
        Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
        '
        '_Label8_5
        '
        Me._Label8_5.Location = New System.Drawing.Point(497, 172)
        Me._Label8_5.Name = "_Label8_5"
        Me._Label8_5.Size = New System.Drawing.Size(65, 20)
        Me._Label8_5.TabIndex = 93
        Me.Label8.SetIndex(Me._Label8_5, CType(5, Short))
        '
        '_Label9_5
        '
        Me._Label9_5.Location = New System.Drawing.Point(564, 172)
        Me._Label9_5.Name = "_Label9_5"
        Me._Label9_5.Size = New System.Drawing.Size(65, 20)
        Me._Label9_5.TabIndex = 94
        Me.Label9.SetIndex(Me._Label9_5, CType(5, Short))
        '
        '_Label10_5
        '
        Me._Label10_5.Location = New System.Drawing.Point(631, 172)
        Me._Label10_5.Name = "_Label10_5"
        Me._Label10_5.Size = New System.Drawing.Size(65, 20)
        Me._Label10_5.TabIndex = 95
        Me.Label10.SetIndex(Me._Label10_5, CType(5, Short))
        '
        '_Label11_5
        '
        Me._Label11_5.Location = New System.Drawing.Point(698, 172)
        Me._Label11_5.Name = "_Label11_5"
        Me._Label11_5.Size = New System.Drawing.Size(65, 20)
        Me._Label11_5.TabIndex = 96
        Me.Label11.SetIndex(Me._Label11_5, CType(5, Short))
        '
        '_Label12_5
        '
        Me._Label12_5.Location = New System.Drawing.Point(765, 172)
        Me._Label12_5.Name = "_Label12_5"
        Me._Label12_5.Size = New System.Drawing.Size(65, 20)
        Me._Label12_5.TabIndex = 97
        Me.Label12.SetIndex(Me._Label12_5, CType(5, Short))
        '
        '_Label13_5
        '
        Me._Label13_5.Location = New System.Drawing.Point(832, 172)
        Me._Label13_5.Name = "_Label13_5"
        Me._Label13_5.Size = New System.Drawing.Size(65, 20)
        Me._Label13_5.TabIndex = 98
        Me.Label13.SetIndex(Me._Label13_5, CType(5, Short))
        '
        '_Label14_5
        '
        Me._Label14_5.Location = New System.Drawing.Point(899, 172)
        Me._Label14_5.Name = "_Label14_5"
        Me._Label14_5.Size = New System.Drawing.Size(65, 20)
        Me._Label14_5.TabIndex = 99
        Me.Label14.SetIndex(Me._Label14_5, CType(5, Short))
        '
        '_Label15_5
        '
        Me._Label15_5.Location = New System.Drawing.Point(966, 172)
        Me._Label15_5.Name = "_Label15_5"
        Me._Label15_5.Size = New System.Drawing.Size(65, 20)
        Me._Label15_5.TabIndex = 100
        Me.Label15.SetIndex(Me._Label15_5, CType(5, Short))
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(1033, 172)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(65, 20)
        Me.Label95.TabIndex = 101
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(1100, 172)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(65, 20)
        Me.Label96.TabIndex = 102
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(1167, 172)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(65, 20)
        Me.Label97.TabIndex = 103
        '
        '_Label2_6
        '
        Me._Label2_6.Location = New System.Drawing.Point(8, 194)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.Size = New System.Drawing.Size(150, 20)
        Me._Label2_6.TabIndex = 104
        Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
        '
        '_Label3_6
        '
        Me._Label3_6.Location = New System.Drawing.Point(162, 194)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.Size = New System.Drawing.Size(65, 20)
        Me._Label3_6.TabIndex = 105
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        '
        '_Label4_6
        '
        Me._Label4_6.Location = New System.Drawing.Point(229, 194)
        Me._Label4_6.Name = "_Label4_6"
        Me._Label4_6.Size = New System.Drawing.Size(65, 20)
        Me._Label4_6.TabIndex = 106
        Me.Label4.SetIndex(Me._Label4_6, CType(6, Short))
        '
        '_Label5_6
        '
        Me._Label5_6.Location = New System.Drawing.Point(296, 194)
        Me._Label5_6.Name = "_Label5_6"
        Me._Label5_6.Size = New System.Drawing.Size(65, 20)
        Me._Label5_6.TabIndex = 107
        Me.Label5.SetIndex(Me._Label5_6, CType(6, Short))
        '
        '_Label6_6
        '
        Me._Label6_6.Location = New System.Drawing.Point(363, 194)
        Me._Label6_6.Name = "_Label6_6"
        Me._Label6_6.Size = New System.Drawing.Size(65, 20)
        Me._Label6_6.TabIndex = 108
        Me.Label6.SetIndex(Me._Label6_6, CType(6, Short))
        '
        '_Label7_6
        '
        Me._Label7_6.Location = New System.Drawing.Point(430, 194)
        Me._Label7_6.Name = "_Label7_6"
        Me._Label7_6.Size = New System.Drawing.Size(65, 20)
        Me._Label7_6.TabIndex = 109
        Me.Label7.SetIndex(Me._Label7_6, CType(6, Short))
        '
        '_Label8_6
        '
        Me._Label8_6.Location = New System.Drawing.Point(497, 194)
        Me._Label8_6.Name = "_Label8_6"
        Me._Label8_6.Size = New System.Drawing.Size(65, 20)
        Me._Label8_6.TabIndex = 110
        Me.Label8.SetIndex(Me._Label8_6, CType(6, Short))
        '
        '_Label9_6
        '
        Me._Label9_6.Location = New System.Drawing.Point(564, 194)
        Me._Label9_6.Name = "_Label9_6"
        Me._Label9_6.Size = New System.Drawing.Size(65, 20)
        Me._Label9_6.TabIndex = 111
        Me.Label9.SetIndex(Me._Label9_6, CType(6, Short))
        '
        '_Label10_6
        '
        Me._Label10_6.Location = New System.Drawing.Point(631, 194)
        Me._Label10_6.Name = "_Label10_6"
        Me._Label10_6.Size = New System.Drawing.Size(65, 20)
        Me._Label10_6.TabIndex = 112
        Me.Label10.SetIndex(Me._Label10_6, CType(6, Short))
        '
        '_Label11_6
        '
        Me._Label11_6.Location = New System.Drawing.Point(698, 194)
        Me._Label11_6.Name = "_Label11_6"
        Me._Label11_6.Size = New System.Drawing.Size(65, 20)
        Me._Label11_6.TabIndex = 113
        Me.Label11.SetIndex(Me._Label11_6, CType(6, Short))
        '
        '_Label12_6
        '
        Me._Label12_6.Location = New System.Drawing.Point(765, 194)
        Me._Label12_6.Name = "_Label12_6"
        Me._Label12_6.Size = New System.Drawing.Size(65, 20)
        Me._Label12_6.TabIndex = 114
        Me.Label12.SetIndex(Me._Label12_6, CType(6, Short))
        '
        '_Label13_6
        '
        Me._Label13_6.Location = New System.Drawing.Point(832, 194)
        Me._Label13_6.Name = "_Label13_6"
        Me._Label13_6.Size = New System.Drawing.Size(65, 20)
        Me._Label13_6.TabIndex = 115
        Me.Label13.SetIndex(Me._Label13_6, CType(6, Short))
        '
        '_Label14_6
        '
        Me._Label14_6.Location = New System.Drawing.Point(899, 194)
        Me._Label14_6.Name = "_Label14_6"
        Me._Label14_6.Size = New System.Drawing.Size(65, 20)
        Me._Label14_6.TabIndex = 116
        Me.Label14.SetIndex(Me._Label14_6, CType(6, Short))
        '
        '_Label15_6
        '
        Me._Label15_6.Location = New System.Drawing.Point(966, 194)
        Me._Label15_6.Name = "_Label15_6"
        Me._Label15_6.Size = New System.Drawing.Size(65, 20)
        Me._Label15_6.TabIndex = 117
        Me.Label15.SetIndex(Me._Label15_6, CType(6, Short))
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(1033, 194)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(65, 20)
        Me.Label98.TabIndex = 118
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(1100, 194)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(65, 20)
        Me.Label99.TabIndex = 119
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(1167, 194)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(65, 20)
        Me.Label100.TabIndex = 120
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 216)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(150, 20)
        Me.Label17.TabIndex = 121
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(162, 216)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 20)
        Me.Label18.TabIndex = 122
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(229, 216)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 20)
        Me.Label19.TabIndex = 123
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(296, 216)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 20)
        Me.Label20.TabIndex = 124
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(363, 216)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 20)
        Me.Label21.TabIndex = 125
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(430, 216)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 20)
        Me.Label22.TabIndex = 126
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(497, 216)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 20)
        Me.Label23.TabIndex = 127
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(564, 216)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 20)
        Me.Label24.TabIndex = 128
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(631, 216)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 20)
        Me.Label25.TabIndex = 129
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(698, 216)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 20)
        Me.Label26.TabIndex = 130
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(765, 216)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 20)
        Me.Label27.TabIndex = 131
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(832, 216)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 20)
        Me.Label28.TabIndex = 132
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(899, 216)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 20)
        Me.Label29.TabIndex = 133
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(966, 216)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 20)
        Me.Label30.TabIndex = 134
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(1033, 216)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(65, 20)
        Me.Label101.TabIndex = 135
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(1100, 216)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(65, 20)
        Me.Label102.TabIndex = 136
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(1167, 216)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(65, 20)
        Me.Label103.TabIndex = 137
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 238)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(150, 20)
        Me.Label44.TabIndex = 138
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(162, 238)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 20)
        Me.Label43.TabIndex = 139
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(229, 238)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 20)
        Me.Label42.TabIndex = 140
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(296, 238)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 20)
        Me.Label41.TabIndex = 141
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(363, 238)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 20)
        Me.Label40.TabIndex = 142
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(430, 238)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 20)
        Me.Label39.TabIndex = 143
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(497, 238)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 20)
        Me.Label38.TabIndex = 144
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(564, 238)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(65, 20)
        Me.Label37.TabIndex = 145
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(631, 238)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(65, 20)
        Me.Label36.TabIndex = 146
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(698, 238)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 20)
        Me.Label35.TabIndex = 147
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(765, 238)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 20)
        Me.Label34.TabIndex = 148
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(832, 238)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 20)
        Me.Label33.TabIndex = 149
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(899, 238)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 20)
        Me.Label32.TabIndex = 150
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(966, 238)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 20)
        Me.Label31.TabIndex = 151
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(1033, 238)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(65, 20)
        Me.Label104.TabIndex = 152
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(1100, 238)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(65, 20)
        Me.Label105.TabIndex = 153
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(1167, 238)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(65, 20)
        Me.Label106.TabIndex = 154
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(8, 260)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(150, 20)
        Me.Label58.TabIndex = 155
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(162, 260)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(65, 20)
        Me.Label57.TabIndex = 156
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(229, 260)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 20)
        Me.Label56.TabIndex = 157
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(296, 260)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(65, 20)
        Me.Label55.TabIndex = 158
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(363, 260)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 20)
        Me.Label54.TabIndex = 159
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(430, 260)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 20)
        Me.Label53.TabIndex = 160
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(497, 260)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 20)
        Me.Label52.TabIndex = 161
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(564, 260)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(65, 20)
        Me.Label51.TabIndex = 162
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(631, 260)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(65, 20)
        Me.Label50.TabIndex = 163
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(698, 260)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 20)
        Me.Label49.TabIndex = 164
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(765, 260)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(65, 20)
        Me.Label48.TabIndex = 165
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(832, 260)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 20)
        Me.Label47.TabIndex = 166
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(899, 260)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(65, 20)
        Me.Label46.TabIndex = 167
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(966, 260)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 20)
        Me.Label45.TabIndex = 168
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(1033, 260)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(65, 20)
        Me.Label107.TabIndex = 169
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(1100, 260)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(65, 20)
        Me.Label108.TabIndex = 170
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(1167, 260)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(65, 20)
        Me.Label109.TabIndex = 171
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(8, 282)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(150, 20)
        Me.Label72.TabIndex = 172
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(162, 282)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 20)
        Me.Label71.TabIndex = 173
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(229, 282)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(65, 20)
        Me.Label70.TabIndex = 174
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(296, 282)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(65, 20)
        Me.Label69.TabIndex = 175
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(363, 282)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(65, 20)
        Me.Label68.TabIndex = 176
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(430, 282)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(65, 20)
        Me.Label67.TabIndex = 177
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(497, 282)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(65, 20)
        Me.Label66.TabIndex = 178
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(564, 282)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(65, 20)
        Me.Label65.TabIndex = 179
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(631, 282)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(65, 20)
        Me.Label64.TabIndex = 180
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(698, 282)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 20)
        Me.Label63.TabIndex = 181
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(765, 282)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(65, 20)
        Me.Label62.TabIndex = 182
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(832, 282)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 20)
        Me.Label61.TabIndex = 183
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(899, 282)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(65, 20)
        Me.Label60.TabIndex = 184
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(966, 282)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 20)
        Me.Label59.TabIndex = 185
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(1033, 282)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(65, 20)
        Me.Label110.TabIndex = 186
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(1100, 282)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(65, 20)
        Me.Label111.TabIndex = 187
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(1167, 282)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(65, 20)
        Me.Label112.TabIndex = 188
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Line1})
        Me.ShapeContainer2.TabStop = False
        '
        'Line1
        '
        Me.Line1.Name = "Line1"
        Me.Line1.X1 = 8
        Me.Line1.X2 = 1232
        Me.Line1.Y1 = 79
        Me.Line1.Y2 = 79
        '
        'Form30
        '
        Me.ControlBox = False
        Me.Text = "SIA 265 / EN 338 / EN 14080"
        Me.ClientSize = New System.Drawing.Size(1240, 352)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me._Label5_0)
        Me.Controls.Add(Me._Label6_0)
        Me.Controls.Add(Me._Label7_0)
        Me.Controls.Add(Me._Label8_0)
        Me.Controls.Add(Me._Label9_0)
        Me.Controls.Add(Me._Label10_0)
        Me.Controls.Add(Me._Label11_0)
        Me.Controls.Add(Me._Label12_0)
        Me.Controls.Add(Me._Label13_0)
        Me.Controls.Add(Me._Label14_0)
        Me.Controls.Add(Me._Label15_0)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me._Label5_1)
        Me.Controls.Add(Me._Label6_1)
        Me.Controls.Add(Me._Label7_1)
        Me.Controls.Add(Me._Label8_1)
        Me.Controls.Add(Me._Label9_1)
        Me.Controls.Add(Me._Label10_1)
        Me.Controls.Add(Me._Label11_1)
        Me.Controls.Add(Me._Label12_1)
        Me.Controls.Add(Me._Label13_1)
        Me.Controls.Add(Me._Label14_1)
        Me.Controls.Add(Me._Label15_1)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label4_2)
        Me.Controls.Add(Me._Label5_2)
        Me.Controls.Add(Me._Label6_2)
        Me.Controls.Add(Me._Label7_2)
        Me.Controls.Add(Me._Label8_2)
        Me.Controls.Add(Me._Label9_2)
        Me.Controls.Add(Me._Label10_2)
        Me.Controls.Add(Me._Label11_2)
        Me.Controls.Add(Me._Label12_2)
        Me.Controls.Add(Me._Label13_2)
        Me.Controls.Add(Me._Label14_2)
        Me.Controls.Add(Me._Label15_2)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me._Label3_3)
        Me.Controls.Add(Me._Label4_3)
        Me.Controls.Add(Me._Label5_3)
        Me.Controls.Add(Me._Label6_3)
        Me.Controls.Add(Me._Label7_3)
        Me.Controls.Add(Me._Label8_3)
        Me.Controls.Add(Me._Label9_3)
        Me.Controls.Add(Me._Label10_3)
        Me.Controls.Add(Me._Label11_3)
        Me.Controls.Add(Me._Label12_3)
        Me.Controls.Add(Me._Label13_3)
        Me.Controls.Add(Me._Label14_3)
        Me.Controls.Add(Me._Label15_3)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me._Label2_4)
        Me.Controls.Add(Me._Label3_4)
        Me.Controls.Add(Me._Label4_4)
        Me.Controls.Add(Me._Label5_4)
        Me.Controls.Add(Me._Label6_4)
        Me.Controls.Add(Me._Label7_4)
        Me.Controls.Add(Me._Label8_4)
        Me.Controls.Add(Me._Label9_4)
        Me.Controls.Add(Me._Label10_4)
        Me.Controls.Add(Me._Label11_4)
        Me.Controls.Add(Me._Label12_4)
        Me.Controls.Add(Me._Label13_4)
        Me.Controls.Add(Me._Label14_4)
        Me.Controls.Add(Me._Label15_4)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me._Label2_5)
        Me.Controls.Add(Me._Label3_5)
        Me.Controls.Add(Me._Label4_5)
        Me.Controls.Add(Me._Label5_5)
        Me.Controls.Add(Me._Label6_5)
        Me.Controls.Add(Me._Label7_5)
        Me.Controls.Add(Me._Label8_5)
        Me.Controls.Add(Me._Label9_5)
        Me.Controls.Add(Me._Label10_5)
        Me.Controls.Add(Me._Label11_5)
        Me.Controls.Add(Me._Label12_5)
        Me.Controls.Add(Me._Label13_5)
        Me.Controls.Add(Me._Label14_5)
        Me.Controls.Add(Me._Label15_5)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me._Label2_6)
        Me.Controls.Add(Me._Label3_6)
        Me.Controls.Add(Me._Label4_6)
        Me.Controls.Add(Me._Label5_6)
        Me.Controls.Add(Me._Label6_6)
        Me.Controls.Add(Me._Label7_6)
        Me.Controls.Add(Me._Label8_6)
        Me.Controls.Add(Me._Label9_6)
        Me.Controls.Add(Me._Label10_6)
        Me.Controls.Add(Me._Label11_6)
        Me.Controls.Add(Me._Label12_6)
        Me.Controls.Add(Me._Label13_6)
        Me.Controls.Add(Me._Label14_6)
        Me.Controls.Add(Me._Label15_6)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form30"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
