Option Strict Off
Option Explicit On
Friend Class frmTrans
	Inherits System.Windows.Forms.Form

' Cardkey transaction result(cancel or ok )
Dim m_nResult As Short

Public Function DoModal() As Boolean

	'Show form as modal dialog and get the result
	' Only 1 counts as confirmed; it is cleared first, so the window's close box cancels.
	m_nResult = 0
	ShowDialog
	DoModal = (m_nResult = 1)

End Function

Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

	m_nResult = 2
	Me.Close()

End Sub

Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click

	m_nResult = 1
	' Closing a modal dialog ends ShowDialog without disposing it, so txtTransId and txtTip stay
	' readable; Hide would leave the other forms disabled under Mono.
	Me.Close()

End Sub
End Class
