Imports System


Partial Class TextBoxNumeric
    Inherits System.Windows.Forms.TextBox
    
    'Required by the component designer
    Private components As System.ComponentModel.IContainer = Nothing
    
    'Dispose of any resources used by this component.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            
            'dispose the components
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        
        'in any case
        MyBase.Dispose(disposing)
    End Sub
    
    'Required by the component designer
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'tcxTextBoxNumeric
        '
        Me.Name = "tcxTextBoxNumeric"
        Me.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ResumeLayout(false)

    End Sub
End Class
