Partial Class Form32
    Inherits System.Windows.Forms.Form
#Region "Vom Windows Form-Designer generierter Code "
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        'Das Formular enthält die InitializeComponent()-Prozedur, die mit dem
        'Windows Form Designer geändert werden kann.  Die Verwendung des Codeeditors
        'zum Ändern ist nicht ratsam.
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Combo53 As System.Windows.Forms.ComboBox
    Public WithEvents Text4 As TextBoxNumeric
    Public WithEvents Text3 As TextBoxNumeric
    Public WithEvents Text1 As TextBoxNumeric
    Public WithEvents Text2 As TextBoxNumeric
    Public WithEvents _Text61_2 As TextBoxNumeric
    Public WithEvents _Text61_0 As TextBoxNumeric
    Public WithEvents _Text55_1 As TextBoxNumeric
    Public WithEvents _Text54_1 As TextBoxNumeric
    Public WithEvents _Text53_1 As TextBoxNumeric
    Public WithEvents _Text52_1 As TextBoxNumeric
    Public WithEvents _Text51_1 As TextBoxNumeric
    Public WithEvents _Text54_0 As TextBoxNumeric
    Public WithEvents _Text55_0 As TextBoxNumeric
    Public WithEvents _Text54_3 As TextBoxNumeric
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Check611 As System.Windows.Forms.CheckBox
    Public WithEvents Check551 As System.Windows.Forms.CheckBox
    Public WithEvents Check541 As System.Windows.Forms.CheckBox
    Public WithEvents Check61 As System.Windows.Forms.CheckBox
    Public WithEvents Check55 As System.Windows.Forms.CheckBox
    Public WithEvents Check54 As System.Windows.Forms.CheckBox
    Public WithEvents Check531 As System.Windows.Forms.CheckBox
    Public WithEvents Check53 As System.Windows.Forms.CheckBox
    Public WithEvents Check52 As System.Windows.Forms.CheckBox
    Public WithEvents Check51 As System.Windows.Forms.CheckBox
    Public WithEvents Option61 As System.Windows.Forms.RadioButton
    Public WithEvents Option53 As System.Windows.Forms.RadioButton
    Public WithEvents Option54 As System.Windows.Forms.RadioButton
    Public WithEvents Option55 As System.Windows.Forms.RadioButton
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents _Text51_0 As TextBoxNumeric
    Public WithEvents _Text52_0 As TextBoxNumeric
    Public WithEvents _Text53_0 As TextBoxNumeric
    Public WithEvents _Text51_2 As TextBoxNumeric
    Public WithEvents _Text52_2 As TextBoxNumeric
    Public WithEvents _Text53_2 As TextBoxNumeric
    Public WithEvents _Text54_2 As TextBoxNumeric
    Public WithEvents _Text55_2 As TextBoxNumeric
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _Label61_10 As System.Windows.Forms.Label
    Public WithEvents _Label61_9 As System.Windows.Forms.Label
    Public WithEvents _Label54_10 As System.Windows.Forms.Label
    Public WithEvents _Label54_8 As System.Windows.Forms.Label
    Public WithEvents _Label54_6 As System.Windows.Forms.Label
    Public WithEvents _Label53_8 As System.Windows.Forms.Label
    Public WithEvents _Label53_6 As System.Windows.Forms.Label
    Public WithEvents _Label61_1 As System.Windows.Forms.Label
    Public WithEvents _Label55_5 As System.Windows.Forms.Label
    Public WithEvents _Label54_5 As System.Windows.Forms.Label
    Public WithEvents _Label53_5 As System.Windows.Forms.Label
    Public WithEvents _Label52_5 As System.Windows.Forms.Label
    Public WithEvents _Label55_1 As System.Windows.Forms.Label
    Public WithEvents _Label54_1 As System.Windows.Forms.Label
    Public WithEvents _Label53_1 As System.Windows.Forms.Label
    Public WithEvents _Label52_1 As System.Windows.Forms.Label
    Public WithEvents _Label51_1 As System.Windows.Forms.Label
    Public WithEvents _Label51_5 As System.Windows.Forms.Label
    Public WithEvents _Label40_1 As System.Windows.Forms.Label
    Public WithEvents _Label30_1 As System.Windows.Forms.Label
    Public WithEvents _Label20_1 As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents _Label20_0 As System.Windows.Forms.Label
    Public WithEvents _Label40_2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

#End Region
End Class
