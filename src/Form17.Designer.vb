<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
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
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Text4 As TextBoxNumeric
	Public WithEvents Text3 As TextBoxNumeric
	Public WithEvents Text1 As TextBoxNumeric
	Public WithEvents Check4 As System.Windows.Forms.CheckBox
	Public WithEvents Check3 As System.Windows.Forms.CheckBox
	Public WithEvents Check1 As System.Windows.Forms.CheckBox
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents _Label4_7 As System.Windows.Forms.Label
	Public WithEvents _Label3_7 As System.Windows.Forms.Label
	Public WithEvents _Label2_7 As System.Windows.Forms.Label
	Public WithEvents _Label4_6 As System.Windows.Forms.Label
	Public WithEvents _Label3_6 As System.Windows.Forms.Label
	Public WithEvents _Label2_6 As System.Windows.Forms.Label
	Public WithEvents _Label4_5 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label4_4 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Label4_3 As System.Windows.Forms.Label
	Public WithEvents _Label3_3 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Label4_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
	'Sie kann mit dem Windows Form-Designer modifiziert werden.
	'Die Verwendung des Code-Editors ist zur Modifikation nicht möglich.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form17))
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.Command2 = New System.Windows.Forms.Button()
    Me.Command1 = New System.Windows.Forms.Button()
    Me.Frame1 = New System.Windows.Forms.GroupBox()
    Me.Text4 = New Bemessen.TextBoxNumeric()
    Me.Text3 = New Bemessen.TextBoxNumeric()
    Me.Text1 = New Bemessen.TextBoxNumeric()
    Me.Check4 = New System.Windows.Forms.CheckBox()
    Me.Check3 = New System.Windows.Forms.CheckBox()
    Me.Check1 = New System.Windows.Forms.CheckBox()
    Me._Label1_3 = New System.Windows.Forms.Label()
    Me._Label1_2 = New System.Windows.Forms.Label()
    Me._Label1_0 = New System.Windows.Forms.Label()
    Me._Label4_7 = New System.Windows.Forms.Label()
    Me._Label3_7 = New System.Windows.Forms.Label()
    Me._Label2_7 = New System.Windows.Forms.Label()
    Me._Label4_6 = New System.Windows.Forms.Label()
    Me._Label3_6 = New System.Windows.Forms.Label()
    Me._Label2_6 = New System.Windows.Forms.Label()
    Me._Label4_5 = New System.Windows.Forms.Label()
    Me._Label3_5 = New System.Windows.Forms.Label()
    Me._Label2_5 = New System.Windows.Forms.Label()
    Me._Label4_4 = New System.Windows.Forms.Label()
    Me._Label3_4 = New System.Windows.Forms.Label()
    Me._Label2_4 = New System.Windows.Forms.Label()
    Me._Label4_3 = New System.Windows.Forms.Label()
    Me._Label3_3 = New System.Windows.Forms.Label()
    Me._Label2_3 = New System.Windows.Forms.Label()
    Me._Label4_2 = New System.Windows.Forms.Label()
    Me._Label3_2 = New System.Windows.Forms.Label()
    Me._Label2_2 = New System.Windows.Forms.Label()
    Me._Label4_1 = New System.Windows.Forms.Label()
    Me._Label3_1 = New System.Windows.Forms.Label()
    Me._Label2_1 = New System.Windows.Forms.Label()
    Me._Label4_0 = New System.Windows.Forms.Label()
    Me._Label3_0 = New System.Windows.Forms.Label()
    Me._Label2_0 = New System.Windows.Forms.Label()
    Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Frame1.SuspendLayout()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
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
    'Frame1
    '
    Me.Frame1.BackColor = System.Drawing.SystemColors.Control
    Me.Frame1.Controls.Add(Me.Text4)
    Me.Frame1.Controls.Add(Me.Text3)
    Me.Frame1.Controls.Add(Me.Text1)
    Me.Frame1.Controls.Add(Me.Check4)
    Me.Frame1.Controls.Add(Me.Check3)
    Me.Frame1.Controls.Add(Me.Check1)
    Me.Frame1.Controls.Add(Me._Label1_3)
    Me.Frame1.Controls.Add(Me._Label1_2)
    Me.Frame1.Controls.Add(Me._Label1_0)
    resources.ApplyResources(Me.Frame1, "Frame1")
    Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame1.Name = "Frame1"
    Me.Frame1.TabStop = False
    '
    'Text4
    '
    Me.Text4.AcceptsReturn = True
    Me.Text4.BackColor = System.Drawing.SystemColors.Window
    Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
    resources.ApplyResources(Me.Text4, "Text4")
    Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text4.Name = "Text4"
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
    'Check4
    '
    Me.Check4.BackColor = System.Drawing.SystemColors.Control
    Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Check4, "Check4")
    Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check4.Name = "Check4"
    Me.Check4.UseVisualStyleBackColor = False
    '
    'Check3
    '
    Me.Check3.BackColor = System.Drawing.SystemColors.Control
    Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Check3, "Check3")
    Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check3.Name = "Check3"
    Me.Check3.UseVisualStyleBackColor = False
    '
    'Check1
    '
    Me.Check1.BackColor = System.Drawing.SystemColors.Control
    Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me.Check1, "Check1")
    Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Check1.Name = "Check1"
    Me.Check1.UseVisualStyleBackColor = False
    '
    '_Label1_3
    '
    Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label1_3, "_Label1_3")
    Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
    Me._Label1_3.Name = "_Label1_3"
    '
    '_Label1_2
    '
    Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label1_2, "_Label1_2")
    Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
    Me._Label1_2.Name = "_Label1_2"
    '
    '_Label1_0
    '
    Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label1_0, "_Label1_0")
    Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
    Me._Label1_0.Name = "_Label1_0"
    '
    '_Label4_7
    '
    Me._Label4_7.BackColor = System.Drawing.SystemColors.Control
    Me._Label4_7.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_7, "_Label4_7")
    Me._Label4_7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_7, CType(7, Short))
    Me._Label4_7.Name = "_Label4_7"
    '
    '_Label3_7
    '
    Me._Label3_7.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_7, "_Label3_7")
    Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
    Me._Label3_7.Name = "_Label3_7"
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
    '_Label4_6
    '
    Me._Label4_6.BackColor = System.Drawing.SystemColors.Control
    Me._Label4_6.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_6, "_Label4_6")
    Me._Label4_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_6, CType(6, Short))
    Me._Label4_6.Name = "_Label4_6"
    '
    '_Label3_6
    '
    Me._Label3_6.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_6, "_Label3_6")
    Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
    Me._Label3_6.Name = "_Label3_6"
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
    '_Label4_5
    '
    Me._Label4_5.BackColor = System.Drawing.SystemColors.Control
    Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_5, "_Label4_5")
    Me._Label4_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_5, CType(5, Short))
    Me._Label4_5.Name = "_Label4_5"
    '
    '_Label3_5
    '
    Me._Label3_5.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_5, "_Label3_5")
    Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
    Me._Label3_5.Name = "_Label3_5"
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
    '_Label4_4
    '
    Me._Label4_4.BackColor = System.Drawing.SystemColors.Control
    Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_4, "_Label4_4")
    Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
    Me._Label4_4.Name = "_Label4_4"
    '
    '_Label3_4
    '
    Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_4, "_Label3_4")
    Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
    Me._Label3_4.Name = "_Label3_4"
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
    '_Label4_3
    '
    Me._Label4_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_3, "_Label4_3")
    Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
    Me._Label4_3.Name = "_Label4_3"
    '
    '_Label3_3
    '
    Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_3, "_Label3_3")
    Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
    Me._Label3_3.Name = "_Label3_3"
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
    '_Label4_2
    '
    Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_2, "_Label4_2")
    Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
    Me._Label4_2.Name = "_Label4_2"
    '
    '_Label3_2
    '
    Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_2, "_Label3_2")
    Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
    Me._Label3_2.Name = "_Label3_2"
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
    '_Label4_1
    '
    Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label4_1, "_Label4_1")
    Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
    Me._Label4_1.Name = "_Label4_1"
    '
    '_Label3_1
    '
    Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_1, "_Label3_1")
    Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
    Me._Label3_1.Name = "_Label3_1"
    '
    '_Label2_1
    '
    Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_1, "_Label2_1")
    Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
    Me._Label2_1.Name = "_Label2_1"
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
    '_Label3_0
    '
    Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label3_0, "_Label3_0")
    Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
    Me._Label3_0.Name = "_Label3_0"
    '
    '_Label2_0
    '
    Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
    Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
    resources.ApplyResources(Me._Label2_0, "_Label2_0")
    Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
    Me._Label2_0.Name = "_Label2_0"
    '
    'Form17
    '
    resources.ApplyResources(Me, "$this")
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ControlBox = False
    Me.Controls.Add(Me.Command2)
    Me.Controls.Add(Me.Command1)
    Me.Controls.Add(Me.Frame1)
    Me.Controls.Add(Me._Label4_7)
    Me.Controls.Add(Me._Label3_7)
    Me.Controls.Add(Me._Label2_7)
    Me.Controls.Add(Me._Label4_6)
    Me.Controls.Add(Me._Label3_6)
    Me.Controls.Add(Me._Label2_6)
    Me.Controls.Add(Me._Label4_5)
    Me.Controls.Add(Me._Label3_5)
    Me.Controls.Add(Me._Label2_5)
    Me.Controls.Add(Me._Label4_4)
    Me.Controls.Add(Me._Label3_4)
    Me.Controls.Add(Me._Label2_4)
    Me.Controls.Add(Me._Label4_3)
    Me.Controls.Add(Me._Label3_3)
    Me.Controls.Add(Me._Label2_3)
    Me.Controls.Add(Me._Label4_2)
    Me.Controls.Add(Me._Label3_2)
    Me.Controls.Add(Me._Label2_2)
    Me.Controls.Add(Me._Label4_1)
    Me.Controls.Add(Me._Label3_1)
    Me.Controls.Add(Me._Label2_1)
    Me.Controls.Add(Me._Label4_0)
    Me.Controls.Add(Me._Label3_0)
    Me.Controls.Add(Me._Label2_0)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Form17"
    Me.Frame1.ResumeLayout(False)
    Me.Frame1.PerformLayout()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
#End Region 
End Class
