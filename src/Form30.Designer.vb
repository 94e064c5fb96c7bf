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
    'TODO Issue 4
    Private Sub InitializeComponent()
    End Sub
End Class
