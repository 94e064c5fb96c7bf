' Reacts to clicks on Command8 by showing a localized information box when vFreeware is set;
' otherwise the click does nothing.
Partial Class Form9
	Inherits System.Windows.Forms.Form
#Region "Windows Form-Designer generierter Code "
	Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
		If vFreeware Then MessageBox.Show(gRes.GetString("errIstFreeware"), gAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub

	End Sub
#End Region 
End Class
