<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrans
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
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents txtTip As System.Windows.Forms.TextBox
	Public WithEvents txtTransId As System.Windows.Forms.TextBox
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
	Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTrans))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.txtTip = New System.Windows.Forms.TextBox
		Me.txtTransId = New System.Windows.Forms.TextBox
		Me.cmdOk = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.Text = "Transaction"
		Me.ClientSize = New System.Drawing.Size(232, 77)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmTrans"
		Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdCancel.Text = "Cancel"
		Me.cmdCancel.Size = New System.Drawing.Size(65, 25)
		Me.cmdCancel.Location = New System.Drawing.Point(160, 40)
		Me.cmdCancel.TabIndex = 5
		Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCancel.CausesValidation = True
		Me.cmdCancel.Enabled = True
		Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCancel.TabStop = True
		Me.cmdCancel.Name = "cmdCancel"
		Me.txtTip.AutoSize = False
		Me.txtTip.Size = New System.Drawing.Size(65, 25)
		Me.txtTip.Location = New System.Drawing.Point(72, 40)
		Me.txtTip.TabIndex = 4
		Me.txtTip.AcceptsReturn = True
		Me.txtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtTip.BackColor = System.Drawing.SystemColors.Window
		Me.txtTip.CausesValidation = True
		Me.txtTip.Enabled = True
		Me.txtTip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTip.HideSelection = True
		Me.txtTip.ReadOnly = False
		Me.txtTip.MaxLength = 0
		Me.txtTip.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTip.MultiLine = False
		Me.txtTip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTip.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtTip.TabStop = True
		Me.txtTip.Visible = True
		Me.txtTip.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtTip.Name = "txtTip"
		Me.txtTransId.AutoSize = False
		Me.txtTransId.Size = New System.Drawing.Size(65, 25)
		Me.txtTransId.Location = New System.Drawing.Point(72, 8)
		Me.txtTransId.TabIndex = 2
		Me.txtTransId.AcceptsReturn = True
		Me.txtTransId.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtTransId.BackColor = System.Drawing.SystemColors.Window
		Me.txtTransId.CausesValidation = True
		Me.txtTransId.Enabled = True
		Me.txtTransId.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTransId.HideSelection = True
		Me.txtTransId.ReadOnly = False
		Me.txtTransId.MaxLength = 0
		Me.txtTransId.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTransId.MultiLine = False
		Me.txtTransId.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTransId.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtTransId.TabStop = True
		Me.txtTransId.Visible = True
		Me.txtTransId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtTransId.Name = "txtTransId"
		Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cmdOk.Text = "OK"
		Me.cmdOk.Size = New System.Drawing.Size(65, 25)
		Me.cmdOk.Location = New System.Drawing.Point(160, 8)
		Me.cmdOk.TabIndex = 0
		Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOk.CausesValidation = True
		Me.cmdOk.Enabled = True
		Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOk.TabStop = True
		Me.cmdOk.Name = "cmdOk"
		Me.Label2.Text = "Tip:"
		Me.Label2.Size = New System.Drawing.Size(49, 25)
		Me.Label2.Location = New System.Drawing.Point(8, 32)
		Me.Label2.TabIndex = 3
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.Label1.Text = "Trans Id:"
		Me.Label1.Size = New System.Drawing.Size(57, 17)
		Me.Label1.Location = New System.Drawing.Point(8, 8)
		Me.Label1.TabIndex = 1
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(cmdCancel)
		Me.Controls.Add(txtTip)
		Me.Controls.Add(txtTransId)
		Me.Controls.Add(cmdOk)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label1)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
