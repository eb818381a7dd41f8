<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSwipe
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
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents ok As System.Windows.Forms.Button
	Public WithEvents SwipeText As System.Windows.Forms.TextBox
	Public WithEvents SwipeInfo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
	Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSwipe))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Cancel = New System.Windows.Forms.Button
		Me.ok = New System.Windows.Forms.Button
		Me.SwipeText = New System.Windows.Forms.TextBox
		Me.SwipeInfo = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.Text = "Swipe window"
		Me.ClientSize = New System.Drawing.Size(312, 129)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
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
		Me.Name = "frmSwipe"
		Me.Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cancel.Text = "Cancel"
		Me.Cancel.Size = New System.Drawing.Size(81, 25)
		Me.Cancel.Location = New System.Drawing.Point(176, 88)
		Me.Cancel.TabIndex = 2
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.CausesValidation = True
		Me.Cancel.Enabled = True
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cancel.TabStop = True
		Me.Cancel.Name = "Cancel"
		Me.ok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ok.Text = "ok"
		Me.ok.Size = New System.Drawing.Size(81, 25)
		Me.ok.Location = New System.Drawing.Point(64, 88)
		Me.ok.TabIndex = 1
		Me.ok.BackColor = System.Drawing.SystemColors.Control
		Me.ok.CausesValidation = True
		Me.ok.Enabled = True
		Me.ok.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ok.Cursor = System.Windows.Forms.Cursors.Default
		Me.ok.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ok.TabStop = True
		Me.ok.Name = "ok"
		Me.SwipeText.AutoSize = False
		Me.SwipeText.Size = New System.Drawing.Size(265, 25)
		Me.SwipeText.Location = New System.Drawing.Point(24, 48)
		Me.SwipeText.TabIndex = 0
		Me.SwipeText.AcceptsReturn = True
		Me.SwipeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.SwipeText.BackColor = System.Drawing.SystemColors.Window
		Me.SwipeText.CausesValidation = True
		Me.SwipeText.Enabled = True
		Me.SwipeText.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SwipeText.HideSelection = True
		Me.SwipeText.ReadOnly = False
		Me.SwipeText.MaxLength = 0
		Me.SwipeText.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SwipeText.MultiLine = False
		Me.SwipeText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SwipeText.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.SwipeText.TabStop = True
		Me.SwipeText.Visible = True
		Me.SwipeText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.SwipeText.Name = "SwipeText"
		Me.SwipeInfo.Text = "Test Debit , Please swipe card then click 'ok'."
		Me.SwipeInfo.Size = New System.Drawing.Size(233, 25)
		Me.SwipeInfo.Location = New System.Drawing.Point(24, 16)
		Me.SwipeInfo.TabIndex = 3
		Me.SwipeInfo.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.SwipeInfo.BackColor = System.Drawing.SystemColors.Control
		Me.SwipeInfo.Enabled = True
		Me.SwipeInfo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SwipeInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.SwipeInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SwipeInfo.UseMnemonic = True
		Me.SwipeInfo.Visible = True
		Me.SwipeInfo.AutoSize = False
		Me.SwipeInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.SwipeInfo.Name = "SwipeInfo"
		Me.Controls.Add(Cancel)
		Me.Controls.Add(ok)
		Me.Controls.Add(SwipeText)
		Me.Controls.Add(SwipeInfo)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
