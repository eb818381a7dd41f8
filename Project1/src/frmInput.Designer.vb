<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInput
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
	Public WithEvents Input_Renamed As System.Windows.Forms.TextBox
	Public WithEvents caution As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
	Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmInput))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Cancel = New System.Windows.Forms.Button
		Me.ok = New System.Windows.Forms.Button
		Me.Input_Renamed = New System.Windows.Forms.TextBox
		Me.caution = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.Text = "frmInput"
		Me.ClientSize = New System.Drawing.Size(341, 178)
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
		Me.Name = "frmInput"
		Me.Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cancel.Text = "Cancel"
		Me.Cancel.Size = New System.Drawing.Size(81, 25)
		Me.Cancel.Location = New System.Drawing.Point(192, 104)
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
		Me.ok.Location = New System.Drawing.Point(56, 104)
		Me.ok.TabIndex = 1
		Me.ok.BackColor = System.Drawing.SystemColors.Control
		Me.ok.CausesValidation = True
		Me.ok.Enabled = True
		Me.ok.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ok.Cursor = System.Windows.Forms.Cursors.Default
		Me.ok.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ok.TabStop = True
		Me.ok.Name = "ok"
		Me.Input_Renamed.AutoSize = False
		Me.Input_Renamed.Size = New System.Drawing.Size(273, 33)
		Me.Input_Renamed.Location = New System.Drawing.Point(32, 56)
		Me.Input_Renamed.TabIndex = 0
		Me.Input_Renamed.AcceptsReturn = True
		Me.Input_Renamed.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.Input_Renamed.BackColor = System.Drawing.SystemColors.Window
		Me.Input_Renamed.CausesValidation = True
		Me.Input_Renamed.Enabled = True
		Me.Input_Renamed.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Input_Renamed.HideSelection = True
		Me.Input_Renamed.ReadOnly = False
		Me.Input_Renamed.MaxLength = 0
		Me.Input_Renamed.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Input_Renamed.MultiLine = False
		Me.Input_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Input_Renamed.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Input_Renamed.TabStop = True
		Me.Input_Renamed.Visible = True
		Me.Input_Renamed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Input_Renamed.Name = "Input_Renamed"
		Me.caution.Size = New System.Drawing.Size(273, 25)
		Me.caution.Location = New System.Drawing.Point(32, 24)
		Me.caution.TabIndex = 3
		Me.caution.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.caution.BackColor = System.Drawing.SystemColors.Control
		Me.caution.Enabled = True
		Me.caution.ForeColor = System.Drawing.SystemColors.ControlText
		Me.caution.Cursor = System.Windows.Forms.Cursors.Default
		Me.caution.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.caution.UseMnemonic = True
		Me.caution.Visible = True
		Me.caution.AutoSize = False
		Me.caution.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.caution.Name = "caution"
		Me.Controls.Add(Cancel)
		Me.Controls.Add(ok)
		Me.Controls.Add(Input_Renamed)
		Me.Controls.Add(caution)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
