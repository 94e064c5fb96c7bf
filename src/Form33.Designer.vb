Partial Class Form33
    Inherits System.Windows.Forms.Form

    Private b(7) As Double
    Private t(7) As Double
    Private z(7) As Double
    Private EiEv(7) As Double
    Private Ateil(7) As Double
    Private Jteil(7) As Double
    Private aLage(7) As Double
    Private CFuge(7) As Double
    Private v(8, 8) As Double

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents _Picture1_7 As System.Windows.Forms.PictureBox
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents Combo1 As System.Windows.Forms.ComboBox
    Public WithEvents Combo2 As System.Windows.Forms.ComboBox
    Public WithEvents Text11 As Bemessen.TextBoxNumeric
    Public WithEvents Text100 As Bemessen.TextBoxNumeric
    Public WithEvents Text103 As Bemessen.TextBoxNumeric
    Public WithEvents _Label103_1 As System.Windows.Forms.Label
    Public WithEvents _Label100_1 As System.Windows.Forms.Label
    Public WithEvents _Label100_0 As System.Windows.Forms.Label
    Public WithEvents _Label103_0 As System.Windows.Forms.Label
    Public WithEvents Frame100 As System.Windows.Forms.GroupBox
    Public WithEvents _Label200_1 As System.Windows.Forms.Label
    Public WithEvents _Label201_2 As System.Windows.Forms.Label
    Public WithEvents _Label200_2 As System.Windows.Forms.Label
    Public WithEvents _Label15_8 As System.Windows.Forms.Label
    Public WithEvents _Label200_3 As System.Windows.Forms.Label
    Public WithEvents _Label201_1 As System.Windows.Forms.Label
    Public WithEvents _Label201_0 As System.Windows.Forms.Label
    Public WithEvents _Label200_0 As System.Windows.Forms.Label
    Public WithEvents _Label200_4 As System.Windows.Forms.Label
    Public WithEvents Frame200 As System.Windows.Forms.GroupBox
    Public WithEvents _Text2_0 As Bemessen.TextBoxNumeric
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Text13 As Bemessen.TextBoxNumeric
    Public WithEvents Check13 As System.Windows.Forms.CheckBox
    Public WithEvents Text4 As Bemessen.TextBoxNumeric
    Public WithEvents Text12 As Bemessen.TextBoxNumeric
    Public WithEvents Text10 As Bemessen.TextBoxNumeric
    Public WithEvents Text6 As Bemessen.TextBoxNumeric
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Text3 As Bemessen.TextBoxNumeric
    Public WithEvents _Text2_6 As Bemessen.TextBoxNumeric
    Public WithEvents _Text2_5 As Bemessen.TextBoxNumeric
    Public WithEvents _Text2_4 As Bemessen.TextBoxNumeric
    Public WithEvents _Text2_3 As Bemessen.TextBoxNumeric
    Public WithEvents _Text2_2 As Bemessen.TextBoxNumeric
    Public WithEvents _Text2_1 As Bemessen.TextBoxNumeric
    Public WithEvents _Picture1_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture2_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture1_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture1_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture1_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture1_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture1_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture1_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture2_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture2_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture2_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture2_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture2_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture2_6 As System.Windows.Forms.PictureBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Command11 As System.Windows.Forms.Button
    Public WithEvents Text301 As Bemessen.TextBoxNumeric
    Public WithEvents Text300 As Bemessen.TextBoxNumeric
    Public WithEvents _Label301_1 As System.Windows.Forms.Label
    Public WithEvents _Label301_0 As System.Windows.Forms.Label
    Public WithEvents _Label300_0 As System.Windows.Forms.Label
    Public WithEvents _Label300_1 As System.Windows.Forms.Label
    Public WithEvents _Label300_2 As System.Windows.Forms.Label
    Public WithEvents _Label301_2 As System.Windows.Forms.Label
    Public WithEvents Frame300 As System.Windows.Forms.GroupBox
    Public WithEvents Text401 As Bemessen.TextBoxNumeric
    Public WithEvents Text400 As Bemessen.TextBoxNumeric
    Public WithEvents _Label400_2 As System.Windows.Forms.Label
    Public WithEvents _Label400_1 As System.Windows.Forms.Label
End Class
