<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form12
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
	Public WithEvents _Text1_4 As System.Windows.Forms.TextBox
	Public WithEvents Command6 As System.Windows.Forms.Button
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Image4 As System.Windows.Forms.PictureBox
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents Image3 As System.Windows.Forms.PictureBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._Text1_4 = New System.Windows.Forms.TextBox()
		Me.Command6 = New System.Windows.Forms.Button()
		Me.Command5 = New System.Windows.Forms.Button()
		Me._Text1_3 = New System.Windows.Forms.TextBox()
		Me.Command4 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me._Text1_2 = New System.Windows.Forms.TextBox()
		Me._Text1_1 = New System.Windows.Forms.TextBox()
		Me._Text1_0 = New System.Windows.Forms.TextBox()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Image4 = New System.Windows.Forms.PictureBox()
		Me.Image2 = New System.Windows.Forms.PictureBox()
		Me.Image3 = New System.Windows.Forms.PictureBox()
		Me.Image1 = New System.Windows.Forms.PictureBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_Text1_4
		'
		Me._Text1_4.AcceptsReturn = True
		resources.ApplyResources(Me._Text1_4, "_Text1_4")
		Me._Text1_4.BackColor = System.Drawing.Color.Yellow
		Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_4, CType(4, Short))
		Me._Text1_4.Name = "_Text1_4"
		Me.ToolTip1.SetToolTip(Me._Text1_4, resources.GetString("_Text1_4.ToolTip"))
		'
		'Command6
		'
		resources.ApplyResources(Me.Command6, "Command6")
		Me.Command6.BackColor = System.Drawing.SystemColors.Control
		Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command6.Name = "Command6"
		Me.ToolTip1.SetToolTip(Me.Command6, resources.GetString("Command6.ToolTip"))
		Me.Command6.UseVisualStyleBackColor = False
		'
		'Command5
		'
		resources.ApplyResources(Me.Command5, "Command5")
		Me.Command5.BackColor = System.Drawing.SystemColors.Control
		Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.Name = "Command5"
		Me.ToolTip1.SetToolTip(Me.Command5, resources.GetString("Command5.ToolTip"))
		Me.Command5.UseVisualStyleBackColor = False
		'
		'_Text1_3
		'
		Me._Text1_3.AcceptsReturn = True
		resources.ApplyResources(Me._Text1_3, "_Text1_3")
		Me._Text1_3.BackColor = System.Drawing.Color.Yellow
		Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
		Me._Text1_3.Name = "_Text1_3"
		Me.ToolTip1.SetToolTip(Me._Text1_3, resources.GetString("_Text1_3.ToolTip"))
		'
		'Command4
		'
		resources.ApplyResources(Me.Command4, "Command4")
		Me.Command4.BackColor = System.Drawing.SystemColors.Control
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Name = "Command4"
		Me.ToolTip1.SetToolTip(Me.Command4, resources.GetString("Command4.ToolTip"))
		Me.Command4.UseVisualStyleBackColor = False
		'
		'Command3
		'
		resources.ApplyResources(Me.Command3, "Command3")
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Name = "Command3"
		Me.ToolTip1.SetToolTip(Me.Command3, resources.GetString("Command3.ToolTip"))
		Me.Command3.UseVisualStyleBackColor = False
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
		'_Text1_2
		'
		Me._Text1_2.AcceptsReturn = True
		resources.ApplyResources(Me._Text1_2, "_Text1_2")
		Me._Text1_2.BackColor = System.Drawing.Color.Yellow
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
		Me._Text1_2.Name = "_Text1_2"
		Me.ToolTip1.SetToolTip(Me._Text1_2, resources.GetString("_Text1_2.ToolTip"))
		'
		'_Text1_1
		'
		Me._Text1_1.AcceptsReturn = True
		resources.ApplyResources(Me._Text1_1, "_Text1_1")
		Me._Text1_1.BackColor = System.Drawing.Color.Yellow
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Name = "_Text1_1"
		Me.ToolTip1.SetToolTip(Me._Text1_1, resources.GetString("_Text1_1.ToolTip"))
		'
		'_Text1_0
		'
		Me._Text1_0.AcceptsReturn = True
		resources.ApplyResources(Me._Text1_0, "_Text1_0")
		Me._Text1_0.BackColor = System.Drawing.Color.Yellow
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Name = "_Text1_0"
		Me.ToolTip1.SetToolTip(Me._Text1_0, resources.GetString("_Text1_0.ToolTip"))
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
		'Image4
		'
		resources.ApplyResources(Me.Image4, "Image4")
		Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image4.Name = "Image4"
		Me.Image4.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Image4, resources.GetString("Image4.ToolTip"))
		'
		'Image2
		'
		resources.ApplyResources(Me.Image2, "Image2")
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Name = "Image2"
		Me.Image2.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Image2, resources.GetString("Image2.ToolTip"))
		'
		'Image3
		'
		resources.ApplyResources(Me.Image3, "Image3")
		Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image3.Name = "Image3"
		Me.Image3.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Image3, resources.GetString("Image3.ToolTip"))
		'
		'Image1
		'
		resources.ApplyResources(Me.Image1, "Image1")
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Name = "Image1"
		Me.Image1.TabStop = False
		Me.ToolTip1.SetToolTip(Me.Image1, resources.GetString("Image1.ToolTip"))
		'
		'Label1
		'
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Name = "Label1"
		Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
		'
		'Form12
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ControlBox = False
		Me.Controls.Add(Me._Text1_4)
		Me.Controls.Add(Me.Command6)
		Me.Controls.Add(Me.Command5)
		Me.Controls.Add(Me._Text1_3)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me._Text1_2)
		Me.Controls.Add(Me._Text1_1)
		Me.Controls.Add(Me._Text1_0)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Image4)
		Me.Controls.Add(Me.Image2)
		Me.Controls.Add(Me.Image3)
		Me.Controls.Add(Me.Image1)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form12"
		Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
