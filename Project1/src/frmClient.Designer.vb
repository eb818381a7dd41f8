<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClient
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
	Public WithEvents _clcuiStore_0 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCACCAct_3 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCInquire_2 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCDAct_1 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCAct_0 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCVoid_11 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCTip_10 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCCredit_9 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCSale_7 As System.Windows.Forms.Button
	Public WithEvents _clcuiGCAuth_6 As System.Windows.Forms.Button
	Public WithEvents CLCUI2 As System.Windows.Forms.GroupBox
	Public WithEvents _clcuiCCVoid_5 As System.Windows.Forms.Button
	Public WithEvents _clcuiCCTip_4 As System.Windows.Forms.Button
	Public WithEvents _clcuiCCCredit_3 As System.Windows.Forms.Button
	Public WithEvents _Command1_2 As System.Windows.Forms.Button
	Public WithEvents _clcuiccSale_1 As System.Windows.Forms.Button
	Public WithEvents _clcuiCCAuth_0 As System.Windows.Forms.Button
	Public WithEvents CLCUI As System.Windows.Forms.GroupBox
	Public WithEvents GetCardCode As System.Windows.Forms.Button
	Public WithEvents MonerisDebit As System.Windows.Forms.Button
	Public WithEvents TestDebit As System.Windows.Forms.Button
	Public WithEvents GetFinalizedTotal As System.Windows.Forms.Button
	Public WithEvents GetFinalizedCount As System.Windows.Forms.Button
	Public WithEvents GetFinalizedTrans As System.Windows.Forms.Button
	Public WithEvents GetUnFinalizedCount As System.Windows.Forms.Button
	Public WithEvents GetUnFinalizedTotal As System.Windows.Forms.Button
	Public WithEvents GetUnFinalizedTrans As System.Windows.Forms.Button
	Public WithEvents JournalInfo As System.Windows.Forms.GroupBox
	Public WithEvents TestSetBatchNum As System.Windows.Forms.Button
	Public WithEvents TestAccount As System.Windows.Forms.Button
	Public WithEvents TestMode As System.Windows.Forms.Button
	Public WithEvents cmdVoid As System.Windows.Forms.Button
	Public WithEvents cmdAddTip As System.Windows.Forms.Button
	Public WithEvents cmdCredit As System.Windows.Forms.Button
	Public WithEvents cmdForce As System.Windows.Forms.Button
	Public WithEvents cmdSale As System.Windows.Forms.Button
	Public WithEvents cmdAuth As System.Windows.Forms.Button
	Public WithEvents CommercialCardFlag As System.Windows.Forms.CheckBox
	Public WithEvents NonTaxable As System.Windows.Forms.CheckBox
	Public WithEvents txtMessage As System.Windows.Forms.TextBox
	Public WithEvents txtAccountNum As System.Windows.Forms.TextBox
	Public WithEvents txtExpMonth As System.Windows.Forms.TextBox
	Public WithEvents txtAmount As System.Windows.Forms.TextBox
	Public WithEvents txtTip As System.Windows.Forms.TextBox
	Public WithEvents txtExpYear As System.Windows.Forms.TextBox
	Public WithEvents txtAuthCode As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents InputInfo As System.Windows.Forms.GroupBox
	Public WithEvents cmdTestPrepaid As System.Windows.Forms.Button
	Public WithEvents SaleWithTag As System.Windows.Forms.Button
	Public WithEvents StoreCardWithTag As System.Windows.Forms.Button
	Public WithEvents Other As System.Windows.Forms.GroupBox
	Public WithEvents CC As System.Windows.Forms.GroupBox
	Public WithEvents CLClient1 As AxCLCLIENTLib.AxCLClient
    Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiCCAuth As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiCCCredit As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiCCTip As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiCCVoid As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCACCAct As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCAct As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCAuth As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCCredit As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCDAct As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCInquire As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCSale As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCTip As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiGCVoid As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiStore As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents clcuiccSale As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._clcuiStore_0 = New System.Windows.Forms.Button
        Me.CLCUI2 = New System.Windows.Forms.GroupBox
        Me._clcuiGCACCAct_3 = New System.Windows.Forms.Button
        Me._clcuiGCInquire_2 = New System.Windows.Forms.Button
        Me._clcuiGCDAct_1 = New System.Windows.Forms.Button
        Me._clcuiGCAct_0 = New System.Windows.Forms.Button
        Me._clcuiGCVoid_11 = New System.Windows.Forms.Button
        Me._clcuiGCTip_10 = New System.Windows.Forms.Button
        Me._clcuiGCCredit_9 = New System.Windows.Forms.Button
        Me._clcuiGCSale_7 = New System.Windows.Forms.Button
        Me._clcuiGCAuth_6 = New System.Windows.Forms.Button
        Me.CLCUI = New System.Windows.Forms.GroupBox
        Me._clcuiCCVoid_5 = New System.Windows.Forms.Button
        Me._clcuiCCTip_4 = New System.Windows.Forms.Button
        Me._clcuiCCCredit_3 = New System.Windows.Forms.Button
        Me._Command1_2 = New System.Windows.Forms.Button
        Me._clcuiccSale_1 = New System.Windows.Forms.Button
        Me._clcuiCCAuth_0 = New System.Windows.Forms.Button
        Me.GetCardCode = New System.Windows.Forms.Button
        Me.MonerisDebit = New System.Windows.Forms.Button
        Me.TestDebit = New System.Windows.Forms.Button
        Me.JournalInfo = New System.Windows.Forms.GroupBox
        Me.GetFinalizedTotal = New System.Windows.Forms.Button
        Me.GetFinalizedCount = New System.Windows.Forms.Button
        Me.GetFinalizedTrans = New System.Windows.Forms.Button
        Me.GetUnFinalizedCount = New System.Windows.Forms.Button
        Me.GetUnFinalizedTotal = New System.Windows.Forms.Button
        Me.GetUnFinalizedTrans = New System.Windows.Forms.Button
        Me.TestSetBatchNum = New System.Windows.Forms.Button
        Me.TestAccount = New System.Windows.Forms.Button
        Me.TestMode = New System.Windows.Forms.Button
        Me.cmdVoid = New System.Windows.Forms.Button
        Me.cmdAddTip = New System.Windows.Forms.Button
        Me.cmdCredit = New System.Windows.Forms.Button
        Me.cmdForce = New System.Windows.Forms.Button
        Me.cmdSale = New System.Windows.Forms.Button
        Me.cmdAuth = New System.Windows.Forms.Button
        Me.InputInfo = New System.Windows.Forms.GroupBox
        Me.CommercialCardFlag = New System.Windows.Forms.CheckBox
        Me.NonTaxable = New System.Windows.Forms.CheckBox
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.txtAccountNum = New System.Windows.Forms.TextBox
        Me.txtExpMonth = New System.Windows.Forms.TextBox
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.txtTip = New System.Windows.Forms.TextBox
        Me.txtExpYear = New System.Windows.Forms.TextBox
        Me.txtAuthCode = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Other = New System.Windows.Forms.GroupBox
        Me.cmdTestPrepaid = New System.Windows.Forms.Button
        Me.SaleWithTag = New System.Windows.Forms.Button
        Me.StoreCardWithTag = New System.Windows.Forms.Button
        Me.CC = New System.Windows.Forms.GroupBox
        Me.CLClient1 = New AxCLCLIENTLib.AxCLClient
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiCCAuth = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiCCCredit = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiCCTip = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiCCVoid = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCACCAct = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCAct = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCAuth = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCCredit = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCDAct = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCInquire = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCSale = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCTip = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiGCVoid = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiStore = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.clcuiccSale = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.CLCUI2.SuspendLayout()
        Me.CLCUI.SuspendLayout()
        Me.JournalInfo.SuspendLayout()
        Me.InputInfo.SuspendLayout()
        Me.Other.SuspendLayout()
        CType(Me.CLClient1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiCCAuth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiCCCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiCCTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiCCVoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCACCAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCAuth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCDAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCInquire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCSale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiGCVoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiStore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clcuiccSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_clcuiStore_0
        '
        Me._clcuiStore_0.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiStore_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiStore_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiStore.SetIndex(Me._clcuiStore_0, CType(0, Short))
        Me._clcuiStore_0.Location = New System.Drawing.Point(464, 280)
        Me._clcuiStore_0.Name = "_clcuiStore_0"
        Me._clcuiStore_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiStore_0.Size = New System.Drawing.Size(73, 25)
        Me._clcuiStore_0.TabIndex = 58
        Me._clcuiStore_0.Text = "StoreCard"
        Me._clcuiStore_0.UseVisualStyleBackColor = False
        '
        'CLCUI2
        '
        Me.CLCUI2.BackColor = System.Drawing.SystemColors.Control
        Me.CLCUI2.Controls.Add(Me._clcuiGCACCAct_3)
        Me.CLCUI2.Controls.Add(Me._clcuiGCInquire_2)
        Me.CLCUI2.Controls.Add(Me._clcuiGCDAct_1)
        Me.CLCUI2.Controls.Add(Me._clcuiGCAct_0)
        Me.CLCUI2.Controls.Add(Me._clcuiGCVoid_11)
        Me.CLCUI2.Controls.Add(Me._clcuiGCTip_10)
        Me.CLCUI2.Controls.Add(Me._clcuiGCCredit_9)
        Me.CLCUI2.Controls.Add(Me._clcuiGCSale_7)
        Me.CLCUI2.Controls.Add(Me._clcuiGCAuth_6)
        Me.CLCUI2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CLCUI2.Location = New System.Drawing.Point(552, 0)
        Me.CLCUI2.Name = "CLCUI2"
        Me.CLCUI2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CLCUI2.Size = New System.Drawing.Size(89, 321)
        Me.CLCUI2.TabIndex = 43
        Me.CLCUI2.TabStop = False
        Me.CLCUI2.Text = "CLCUI GC"
        '
        '_clcuiGCACCAct_3
        '
        Me._clcuiGCACCAct_3.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCACCAct_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCACCAct_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCACCAct.SetIndex(Me._clcuiGCACCAct_3, CType(3, Short))
        Me._clcuiGCACCAct_3.Location = New System.Drawing.Point(8, 290)
        Me._clcuiGCACCAct_3.Name = "_clcuiGCACCAct_3"
        Me._clcuiGCACCAct_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCACCAct_3.Size = New System.Drawing.Size(73, 25)
        Me._clcuiGCACCAct_3.TabIndex = 57
        Me._clcuiGCACCAct_3.Text = "Acc-Activity"
        Me._clcuiGCACCAct_3.UseVisualStyleBackColor = False
        '
        '_clcuiGCInquire_2
        '
        Me._clcuiGCInquire_2.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCInquire_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCInquire_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCInquire.SetIndex(Me._clcuiGCInquire_2, CType(2, Short))
        Me._clcuiGCInquire_2.Location = New System.Drawing.Point(8, 259)
        Me._clcuiGCInquire_2.Name = "_clcuiGCInquire_2"
        Me._clcuiGCInquire_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCInquire_2.Size = New System.Drawing.Size(73, 25)
        Me._clcuiGCInquire_2.TabIndex = 56
        Me._clcuiGCInquire_2.Text = "Inquire"
        Me._clcuiGCInquire_2.UseVisualStyleBackColor = False
        '
        '_clcuiGCDAct_1
        '
        Me._clcuiGCDAct_1.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCDAct_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCDAct_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCDAct.SetIndex(Me._clcuiGCDAct_1, CType(1, Short))
        Me._clcuiGCDAct_1.Location = New System.Drawing.Point(8, 216)
        Me._clcuiGCDAct_1.Name = "_clcuiGCDAct_1"
        Me._clcuiGCDAct_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCDAct_1.Size = New System.Drawing.Size(73, 37)
        Me._clcuiGCDAct_1.TabIndex = 55
        Me._clcuiGCDAct_1.Text = "De-Activation"
        Me._clcuiGCDAct_1.UseVisualStyleBackColor = False
        '
        '_clcuiGCAct_0
        '
        Me._clcuiGCAct_0.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCAct_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCAct_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCAct.SetIndex(Me._clcuiGCAct_0, CType(0, Short))
        Me._clcuiGCAct_0.Location = New System.Drawing.Point(8, 184)
        Me._clcuiGCAct_0.Name = "_clcuiGCAct_0"
        Me._clcuiGCAct_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCAct_0.Size = New System.Drawing.Size(73, 25)
        Me._clcuiGCAct_0.TabIndex = 54
        Me._clcuiGCAct_0.Text = "Activation"
        Me._clcuiGCAct_0.UseVisualStyleBackColor = False
        '
        '_clcuiGCVoid_11
        '
        Me._clcuiGCVoid_11.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCVoid_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCVoid_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCVoid.SetIndex(Me._clcuiGCVoid_11, CType(11, Short))
        Me._clcuiGCVoid_11.Location = New System.Drawing.Point(8, 152)
        Me._clcuiGCVoid_11.Name = "_clcuiGCVoid_11"
        Me._clcuiGCVoid_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCVoid_11.Size = New System.Drawing.Size(73, 25)
        Me._clcuiGCVoid_11.TabIndex = 53
        Me._clcuiGCVoid_11.Text = "Void"
        Me._clcuiGCVoid_11.UseVisualStyleBackColor = False
        '
        '_clcuiGCTip_10
        '
        Me._clcuiGCTip_10.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCTip_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCTip_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCTip.SetIndex(Me._clcuiGCTip_10, CType(10, Short))
        Me._clcuiGCTip_10.Location = New System.Drawing.Point(8, 120)
        Me._clcuiGCTip_10.Name = "_clcuiGCTip_10"
        Me._clcuiGCTip_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCTip_10.Size = New System.Drawing.Size(73, 25)
        Me._clcuiGCTip_10.TabIndex = 52
        Me._clcuiGCTip_10.Text = "AddTip"
        Me._clcuiGCTip_10.UseVisualStyleBackColor = False
        '
        '_clcuiGCCredit_9
        '
        Me._clcuiGCCredit_9.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCCredit_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCCredit_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCCredit.SetIndex(Me._clcuiGCCredit_9, CType(9, Short))
        Me._clcuiGCCredit_9.Location = New System.Drawing.Point(8, 88)
        Me._clcuiGCCredit_9.Name = "_clcuiGCCredit_9"
        Me._clcuiGCCredit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCCredit_9.Size = New System.Drawing.Size(73, 25)
        Me._clcuiGCCredit_9.TabIndex = 51
        Me._clcuiGCCredit_9.Text = "Credit"
        Me._clcuiGCCredit_9.UseVisualStyleBackColor = False
        '
        '_clcuiGCSale_7
        '
        Me._clcuiGCSale_7.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCSale_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCSale_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCSale.SetIndex(Me._clcuiGCSale_7, CType(7, Short))
        Me._clcuiGCSale_7.Location = New System.Drawing.Point(8, 56)
        Me._clcuiGCSale_7.Name = "_clcuiGCSale_7"
        Me._clcuiGCSale_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCSale_7.Size = New System.Drawing.Size(73, 25)
        Me._clcuiGCSale_7.TabIndex = 50
        Me._clcuiGCSale_7.Text = "Sale"
        Me._clcuiGCSale_7.UseVisualStyleBackColor = False
        '
        '_clcuiGCAuth_6
        '
        Me._clcuiGCAuth_6.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiGCAuth_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiGCAuth_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiGCAuth.SetIndex(Me._clcuiGCAuth_6, CType(6, Short))
        Me._clcuiGCAuth_6.Location = New System.Drawing.Point(8, 24)
        Me._clcuiGCAuth_6.Name = "_clcuiGCAuth_6"
        Me._clcuiGCAuth_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiGCAuth_6.Size = New System.Drawing.Size(73, 25)
        Me._clcuiGCAuth_6.TabIndex = 49
        Me._clcuiGCAuth_6.Text = "Auth"
        Me._clcuiGCAuth_6.UseVisualStyleBackColor = False
        '
        'CLCUI
        '
        Me.CLCUI.BackColor = System.Drawing.SystemColors.Control
        Me.CLCUI.Controls.Add(Me._clcuiCCVoid_5)
        Me.CLCUI.Controls.Add(Me._clcuiCCTip_4)
        Me.CLCUI.Controls.Add(Me._clcuiCCCredit_3)
        Me.CLCUI.Controls.Add(Me._Command1_2)
        Me.CLCUI.Controls.Add(Me._clcuiccSale_1)
        Me.CLCUI.Controls.Add(Me._clcuiCCAuth_0)
        Me.CLCUI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CLCUI.Location = New System.Drawing.Point(456, 0)
        Me.CLCUI.Name = "CLCUI"
        Me.CLCUI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CLCUI.Size = New System.Drawing.Size(89, 273)
        Me.CLCUI.TabIndex = 41
        Me.CLCUI.TabStop = False
        Me.CLCUI.Text = "CLCUI CC"
        '
        '_clcuiCCVoid_5
        '
        Me._clcuiCCVoid_5.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiCCVoid_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiCCVoid_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiCCVoid.SetIndex(Me._clcuiCCVoid_5, CType(5, Short))
        Me._clcuiCCVoid_5.Location = New System.Drawing.Point(8, 152)
        Me._clcuiCCVoid_5.Name = "_clcuiCCVoid_5"
        Me._clcuiCCVoid_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiCCVoid_5.Size = New System.Drawing.Size(73, 25)
        Me._clcuiCCVoid_5.TabIndex = 48
        Me._clcuiCCVoid_5.Text = "Void"
        Me._clcuiCCVoid_5.UseVisualStyleBackColor = False
        '
        '_clcuiCCTip_4
        '
        Me._clcuiCCTip_4.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiCCTip_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiCCTip_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiCCTip.SetIndex(Me._clcuiCCTip_4, CType(4, Short))
        Me._clcuiCCTip_4.Location = New System.Drawing.Point(8, 120)
        Me._clcuiCCTip_4.Name = "_clcuiCCTip_4"
        Me._clcuiCCTip_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiCCTip_4.Size = New System.Drawing.Size(73, 25)
        Me._clcuiCCTip_4.TabIndex = 47
        Me._clcuiCCTip_4.Text = "AddTip"
        Me._clcuiCCTip_4.UseVisualStyleBackColor = False
        '
        '_clcuiCCCredit_3
        '
        Me._clcuiCCCredit_3.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiCCCredit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiCCCredit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiCCCredit.SetIndex(Me._clcuiCCCredit_3, CType(3, Short))
        Me._clcuiCCCredit_3.Location = New System.Drawing.Point(8, 88)
        Me._clcuiCCCredit_3.Name = "_clcuiCCCredit_3"
        Me._clcuiCCCredit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiCCCredit_3.Size = New System.Drawing.Size(73, 25)
        Me._clcuiCCCredit_3.TabIndex = 46
        Me._clcuiCCCredit_3.Text = "Credit"
        Me._clcuiCCCredit_3.UseVisualStyleBackColor = False
        '
        '_Command1_2
        '
        Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_2.Enabled = False
        Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.SetIndex(Me._Command1_2, CType(2, Short))
        Me._Command1_2.Location = New System.Drawing.Point(8, 184)
        Me._Command1_2.Name = "_Command1_2"
        Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_2.Size = New System.Drawing.Size(73, 25)
        Me._Command1_2.TabIndex = 45
        Me._Command1_2.Text = "Force"
        Me._Command1_2.UseVisualStyleBackColor = False
        '
        '_clcuiccSale_1
        '
        Me._clcuiccSale_1.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiccSale_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiccSale_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiccSale.SetIndex(Me._clcuiccSale_1, CType(1, Short))
        Me._clcuiccSale_1.Location = New System.Drawing.Point(8, 56)
        Me._clcuiccSale_1.Name = "_clcuiccSale_1"
        Me._clcuiccSale_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiccSale_1.Size = New System.Drawing.Size(73, 25)
        Me._clcuiccSale_1.TabIndex = 44
        Me._clcuiccSale_1.Text = "Sale"
        Me._clcuiccSale_1.UseVisualStyleBackColor = False
        '
        '_clcuiCCAuth_0
        '
        Me._clcuiCCAuth_0.BackColor = System.Drawing.SystemColors.Control
        Me._clcuiCCAuth_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._clcuiCCAuth_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clcuiCCAuth.SetIndex(Me._clcuiCCAuth_0, CType(0, Short))
        Me._clcuiCCAuth_0.Location = New System.Drawing.Point(8, 24)
        Me._clcuiCCAuth_0.Name = "_clcuiCCAuth_0"
        Me._clcuiCCAuth_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._clcuiCCAuth_0.Size = New System.Drawing.Size(73, 25)
        Me._clcuiCCAuth_0.TabIndex = 42
        Me._clcuiCCAuth_0.Text = "Auth"
        Me._clcuiCCAuth_0.UseVisualStyleBackColor = False
        '
        'GetCardCode
        '
        Me.GetCardCode.BackColor = System.Drawing.SystemColors.Control
        Me.GetCardCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetCardCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetCardCode.Location = New System.Drawing.Point(184, 448)
        Me.GetCardCode.Name = "GetCardCode"
        Me.GetCardCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetCardCode.Size = New System.Drawing.Size(105, 25)
        Me.GetCardCode.TabIndex = 38
        Me.GetCardCode.Text = "GetCardCode"
        Me.GetCardCode.UseVisualStyleBackColor = False
        '
        'MonerisDebit
        '
        Me.MonerisDebit.BackColor = System.Drawing.SystemColors.Control
        Me.MonerisDebit.Cursor = System.Windows.Forms.Cursors.Default
        Me.MonerisDebit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MonerisDebit.Location = New System.Drawing.Point(256, 280)
        Me.MonerisDebit.Name = "MonerisDebit"
        Me.MonerisDebit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MonerisDebit.Size = New System.Drawing.Size(81, 25)
        Me.MonerisDebit.TabIndex = 9
        Me.MonerisDebit.Text = "MonerisDebit"
        Me.MonerisDebit.UseVisualStyleBackColor = False
        '
        'TestDebit
        '
        Me.TestDebit.BackColor = System.Drawing.SystemColors.Control
        Me.TestDebit.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestDebit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TestDebit.Location = New System.Drawing.Point(168, 280)
        Me.TestDebit.Name = "TestDebit"
        Me.TestDebit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestDebit.Size = New System.Drawing.Size(81, 25)
        Me.TestDebit.TabIndex = 14
        Me.TestDebit.Text = "Debit"
        Me.TestDebit.UseVisualStyleBackColor = False
        '
        'JournalInfo
        '
        Me.JournalInfo.BackColor = System.Drawing.SystemColors.Control
        Me.JournalInfo.Controls.Add(Me.GetFinalizedTotal)
        Me.JournalInfo.Controls.Add(Me.GetFinalizedCount)
        Me.JournalInfo.Controls.Add(Me.GetFinalizedTrans)
        Me.JournalInfo.Controls.Add(Me.GetUnFinalizedCount)
        Me.JournalInfo.Controls.Add(Me.GetUnFinalizedTotal)
        Me.JournalInfo.Controls.Add(Me.GetUnFinalizedTrans)
        Me.JournalInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JournalInfo.Location = New System.Drawing.Point(8, 280)
        Me.JournalInfo.Name = "JournalInfo"
        Me.JournalInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JournalInfo.Size = New System.Drawing.Size(153, 217)
        Me.JournalInfo.TabIndex = 10
        Me.JournalInfo.TabStop = False
        Me.JournalInfo.Text = "JournalInfo"
        '
        'GetFinalizedTotal
        '
        Me.GetFinalizedTotal.BackColor = System.Drawing.SystemColors.Control
        Me.GetFinalizedTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetFinalizedTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetFinalizedTotal.Location = New System.Drawing.Point(16, 184)
        Me.GetFinalizedTotal.Name = "GetFinalizedTotal"
        Me.GetFinalizedTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetFinalizedTotal.Size = New System.Drawing.Size(121, 25)
        Me.GetFinalizedTotal.TabIndex = 37
        Me.GetFinalizedTotal.Text = "GetFinalizedTotal"
        Me.GetFinalizedTotal.UseVisualStyleBackColor = False
        '
        'GetFinalizedCount
        '
        Me.GetFinalizedCount.BackColor = System.Drawing.SystemColors.Control
        Me.GetFinalizedCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetFinalizedCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetFinalizedCount.Location = New System.Drawing.Point(16, 152)
        Me.GetFinalizedCount.Name = "GetFinalizedCount"
        Me.GetFinalizedCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetFinalizedCount.Size = New System.Drawing.Size(121, 25)
        Me.GetFinalizedCount.TabIndex = 36
        Me.GetFinalizedCount.Text = "GetFinalizedCount"
        Me.GetFinalizedCount.UseVisualStyleBackColor = False
        '
        'GetFinalizedTrans
        '
        Me.GetFinalizedTrans.BackColor = System.Drawing.SystemColors.Control
        Me.GetFinalizedTrans.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetFinalizedTrans.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetFinalizedTrans.Location = New System.Drawing.Point(16, 120)
        Me.GetFinalizedTrans.Name = "GetFinalizedTrans"
        Me.GetFinalizedTrans.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetFinalizedTrans.Size = New System.Drawing.Size(121, 25)
        Me.GetFinalizedTrans.TabIndex = 35
        Me.GetFinalizedTrans.Text = "GetFinalizedTrans"
        Me.GetFinalizedTrans.UseVisualStyleBackColor = False
        '
        'GetUnFinalizedCount
        '
        Me.GetUnFinalizedCount.BackColor = System.Drawing.SystemColors.Control
        Me.GetUnFinalizedCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetUnFinalizedCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetUnFinalizedCount.Location = New System.Drawing.Point(16, 56)
        Me.GetUnFinalizedCount.Name = "GetUnFinalizedCount"
        Me.GetUnFinalizedCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetUnFinalizedCount.Size = New System.Drawing.Size(121, 25)
        Me.GetUnFinalizedCount.TabIndex = 13
        Me.GetUnFinalizedCount.Text = "GetUnFinalizedCount"
        Me.GetUnFinalizedCount.UseVisualStyleBackColor = False
        '
        'GetUnFinalizedTotal
        '
        Me.GetUnFinalizedTotal.BackColor = System.Drawing.SystemColors.Control
        Me.GetUnFinalizedTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetUnFinalizedTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetUnFinalizedTotal.Location = New System.Drawing.Point(16, 88)
        Me.GetUnFinalizedTotal.Name = "GetUnFinalizedTotal"
        Me.GetUnFinalizedTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetUnFinalizedTotal.Size = New System.Drawing.Size(121, 25)
        Me.GetUnFinalizedTotal.TabIndex = 12
        Me.GetUnFinalizedTotal.Text = "GetUnFinalizedTotal"
        Me.GetUnFinalizedTotal.UseVisualStyleBackColor = False
        '
        'GetUnFinalizedTrans
        '
        Me.GetUnFinalizedTrans.BackColor = System.Drawing.SystemColors.Control
        Me.GetUnFinalizedTrans.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetUnFinalizedTrans.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetUnFinalizedTrans.Location = New System.Drawing.Point(16, 24)
        Me.GetUnFinalizedTrans.Name = "GetUnFinalizedTrans"
        Me.GetUnFinalizedTrans.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetUnFinalizedTrans.Size = New System.Drawing.Size(121, 25)
        Me.GetUnFinalizedTrans.TabIndex = 11
        Me.GetUnFinalizedTrans.Text = "GetUnFinalizedTrans"
        Me.GetUnFinalizedTrans.UseVisualStyleBackColor = False
        '
        'TestSetBatchNum
        '
        Me.TestSetBatchNum.BackColor = System.Drawing.SystemColors.Control
        Me.TestSetBatchNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestSetBatchNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TestSetBatchNum.Location = New System.Drawing.Point(184, 347)
        Me.TestSetBatchNum.Name = "TestSetBatchNum"
        Me.TestSetBatchNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestSetBatchNum.Size = New System.Drawing.Size(105, 30)
        Me.TestSetBatchNum.TabIndex = 8
        Me.TestSetBatchNum.Text = "TestSetBatchNum"
        Me.TestSetBatchNum.UseVisualStyleBackColor = False
        '
        'TestAccount
        '
        Me.TestAccount.BackColor = System.Drawing.SystemColors.Control
        Me.TestAccount.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestAccount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TestAccount.Location = New System.Drawing.Point(184, 416)
        Me.TestAccount.Name = "TestAccount"
        Me.TestAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestAccount.Size = New System.Drawing.Size(105, 25)
        Me.TestAccount.TabIndex = 7
        Me.TestAccount.Text = "TestAccount"
        Me.TestAccount.UseVisualStyleBackColor = False
        '
        'TestMode
        '
        Me.TestMode.BackColor = System.Drawing.SystemColors.Control
        Me.TestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TestMode.Location = New System.Drawing.Point(184, 384)
        Me.TestMode.Name = "TestMode"
        Me.TestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestMode.Size = New System.Drawing.Size(105, 25)
        Me.TestMode.TabIndex = 6
        Me.TestMode.Text = "TestMode"
        Me.TestMode.UseVisualStyleBackColor = False
        '
        'cmdVoid
        '
        Me.cmdVoid.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVoid.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVoid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVoid.Location = New System.Drawing.Point(368, 152)
        Me.cmdVoid.Name = "cmdVoid"
        Me.cmdVoid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVoid.Size = New System.Drawing.Size(73, 25)
        Me.cmdVoid.TabIndex = 5
        Me.cmdVoid.Text = "Void"
        Me.cmdVoid.UseVisualStyleBackColor = False
        '
        'cmdAddTip
        '
        Me.cmdAddTip.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddTip.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddTip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddTip.Location = New System.Drawing.Point(368, 120)
        Me.cmdAddTip.Name = "cmdAddTip"
        Me.cmdAddTip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddTip.Size = New System.Drawing.Size(73, 25)
        Me.cmdAddTip.TabIndex = 4
        Me.cmdAddTip.Text = "Add Tip"
        Me.cmdAddTip.UseVisualStyleBackColor = False
        '
        'cmdCredit
        '
        Me.cmdCredit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCredit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCredit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCredit.Location = New System.Drawing.Point(368, 88)
        Me.cmdCredit.Name = "cmdCredit"
        Me.cmdCredit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCredit.Size = New System.Drawing.Size(73, 25)
        Me.cmdCredit.TabIndex = 3
        Me.cmdCredit.Text = "Credit"
        Me.cmdCredit.UseVisualStyleBackColor = False
        '
        'cmdForce
        '
        Me.cmdForce.BackColor = System.Drawing.SystemColors.Control
        Me.cmdForce.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdForce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdForce.Location = New System.Drawing.Point(368, 184)
        Me.cmdForce.Name = "cmdForce"
        Me.cmdForce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdForce.Size = New System.Drawing.Size(73, 25)
        Me.cmdForce.TabIndex = 2
        Me.cmdForce.Text = "Force"
        Me.cmdForce.UseVisualStyleBackColor = False
        '
        'cmdSale
        '
        Me.cmdSale.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSale.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSale.Location = New System.Drawing.Point(368, 56)
        Me.cmdSale.Name = "cmdSale"
        Me.cmdSale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSale.Size = New System.Drawing.Size(73, 25)
        Me.cmdSale.TabIndex = 1
        Me.cmdSale.Text = "Sale"
        Me.cmdSale.UseVisualStyleBackColor = False
        '
        'cmdAuth
        '
        Me.cmdAuth.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAuth.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAuth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAuth.Location = New System.Drawing.Point(368, 24)
        Me.cmdAuth.Name = "cmdAuth"
        Me.cmdAuth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAuth.Size = New System.Drawing.Size(73, 25)
        Me.cmdAuth.TabIndex = 0
        Me.cmdAuth.Text = "Auth"
        Me.cmdAuth.UseVisualStyleBackColor = False
        '
        'InputInfo
        '
        Me.InputInfo.BackColor = System.Drawing.SystemColors.Control
        Me.InputInfo.Controls.Add(Me.CommercialCardFlag)
        Me.InputInfo.Controls.Add(Me.NonTaxable)
        Me.InputInfo.Controls.Add(Me.txtMessage)
        Me.InputInfo.Controls.Add(Me.txtAccountNum)
        Me.InputInfo.Controls.Add(Me.txtExpMonth)
        Me.InputInfo.Controls.Add(Me.txtAmount)
        Me.InputInfo.Controls.Add(Me.txtTip)
        Me.InputInfo.Controls.Add(Me.txtExpYear)
        Me.InputInfo.Controls.Add(Me.txtAuthCode)
        Me.InputInfo.Controls.Add(Me.Label6)
        Me.InputInfo.Controls.Add(Me.Label2)
        Me.InputInfo.Controls.Add(Me.Label1)
        Me.InputInfo.Controls.Add(Me.Label3)
        Me.InputInfo.Controls.Add(Me.Label4)
        Me.InputInfo.Controls.Add(Me.Label7)
        Me.InputInfo.Controls.Add(Me.Label5)
        Me.InputInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InputInfo.Location = New System.Drawing.Point(8, 0)
        Me.InputInfo.Name = "InputInfo"
        Me.InputInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputInfo.Size = New System.Drawing.Size(345, 273)
        Me.InputInfo.TabIndex = 15
        Me.InputInfo.TabStop = False
        Me.InputInfo.Text = "InputInfo"
        '
        'CommercialCardFlag
        '
        Me.CommercialCardFlag.BackColor = System.Drawing.SystemColors.Control
        Me.CommercialCardFlag.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommercialCardFlag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommercialCardFlag.Location = New System.Drawing.Point(232, 80)
        Me.CommercialCardFlag.Name = "CommercialCardFlag"
        Me.CommercialCardFlag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommercialCardFlag.Size = New System.Drawing.Size(97, 25)
        Me.CommercialCardFlag.TabIndex = 40
        Me.CommercialCardFlag.Text = "CommercialCard"
        Me.CommercialCardFlag.UseVisualStyleBackColor = False
        '
        'NonTaxable
        '
        Me.NonTaxable.BackColor = System.Drawing.SystemColors.Control
        Me.NonTaxable.Cursor = System.Windows.Forms.Cursors.Default
        Me.NonTaxable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NonTaxable.Location = New System.Drawing.Point(232, 104)
        Me.NonTaxable.Name = "NonTaxable"
        Me.NonTaxable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NonTaxable.Size = New System.Drawing.Size(89, 25)
        Me.NonTaxable.TabIndex = 39
        Me.NonTaxable.Text = "NonTaxable"
        Me.NonTaxable.UseVisualStyleBackColor = False
        '
        'txtMessage
        '
        Me.txtMessage.AcceptsReturn = True
        Me.txtMessage.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMessage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMessage.Location = New System.Drawing.Point(112, 184)
        Me.txtMessage.MaxLength = 0
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMessage.Size = New System.Drawing.Size(217, 25)
        Me.txtMessage.TabIndex = 22
        '
        'txtAccountNum
        '
        Me.txtAccountNum.AcceptsReturn = True
        Me.txtAccountNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtAccountNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAccountNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAccountNum.Location = New System.Drawing.Point(112, 24)
        Me.txtAccountNum.MaxLength = 0
        Me.txtAccountNum.Name = "txtAccountNum"
        Me.txtAccountNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAccountNum.Size = New System.Drawing.Size(217, 27)
        Me.txtAccountNum.TabIndex = 21
        Me.txtAccountNum.Text = "4111111111111111"
        '
        'txtExpMonth
        '
        Me.txtExpMonth.AcceptsReturn = True
        Me.txtExpMonth.BackColor = System.Drawing.SystemColors.Window
        Me.txtExpMonth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtExpMonth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtExpMonth.Location = New System.Drawing.Point(112, 56)
        Me.txtExpMonth.MaxLength = 0
        Me.txtExpMonth.Name = "txtExpMonth"
        Me.txtExpMonth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExpMonth.Size = New System.Drawing.Size(41, 25)
        Me.txtExpMonth.TabIndex = 20
        Me.txtExpMonth.Text = "12"
        '
        'txtAmount
        '
        Me.txtAmount.AcceptsReturn = True
        Me.txtAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmount.Location = New System.Drawing.Point(112, 88)
        Me.txtAmount.MaxLength = 0
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmount.Size = New System.Drawing.Size(73, 25)
        Me.txtAmount.TabIndex = 19
        Me.txtAmount.Text = "100.00"
        '
        'txtTip
        '
        Me.txtTip.AcceptsReturn = True
        Me.txtTip.BackColor = System.Drawing.SystemColors.Window
        Me.txtTip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTip.Location = New System.Drawing.Point(112, 120)
        Me.txtTip.MaxLength = 0
        Me.txtTip.Name = "txtTip"
        Me.txtTip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTip.Size = New System.Drawing.Size(73, 27)
        Me.txtTip.TabIndex = 18
        Me.txtTip.Text = "0.00"
        '
        'txtExpYear
        '
        Me.txtExpYear.AcceptsReturn = True
        Me.txtExpYear.BackColor = System.Drawing.SystemColors.Window
        Me.txtExpYear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtExpYear.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtExpYear.Location = New System.Drawing.Point(176, 56)
        Me.txtExpYear.MaxLength = 0
        Me.txtExpYear.Name = "txtExpYear"
        Me.txtExpYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExpYear.Size = New System.Drawing.Size(41, 25)
        Me.txtExpYear.TabIndex = 17
        Me.txtExpYear.Text = "11"
        '
        'txtAuthCode
        '
        Me.txtAuthCode.AcceptsReturn = True
        Me.txtAuthCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtAuthCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAuthCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAuthCode.Location = New System.Drawing.Point(112, 152)
        Me.txtAuthCode.MaxLength = 0
        Me.txtAuthCode.Name = "txtAuthCode"
        Me.txtAuthCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAuthCode.Size = New System.Drawing.Size(73, 27)
        Me.txtAuthCode.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(160, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(9, 25)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "/"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(99, 25)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Exp Date(mm/yy):"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(90, 25)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Account Number:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Amount:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(57, 25)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Tip:"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(16, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(89, 25)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Auth Code:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(99, 25)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Output Message:"
        '
        'Other
        '
        Me.Other.BackColor = System.Drawing.SystemColors.Control
        Me.Other.Controls.Add(Me.cmdTestPrepaid)
        Me.Other.Controls.Add(Me.SaleWithTag)
        Me.Other.Controls.Add(Me.StoreCardWithTag)
        Me.Other.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Other.Location = New System.Drawing.Point(168, 328)
        Me.Other.Name = "Other"
        Me.Other.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Other.Size = New System.Drawing.Size(473, 169)
        Me.Other.TabIndex = 30
        Me.Other.TabStop = False
        Me.Other.Text = "Other"
        '
        'cmdTestPrepaid
        '
        Me.cmdTestPrepaid.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTestPrepaid.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestPrepaid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestPrepaid.Location = New System.Drawing.Point(128, 88)
        Me.cmdTestPrepaid.Name = "cmdTestPrepaid"
        Me.cmdTestPrepaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestPrepaid.Size = New System.Drawing.Size(125, 25)
        Me.cmdTestPrepaid.TabIndex = 33
        Me.cmdTestPrepaid.Text = "TestPrepaid"
        Me.cmdTestPrepaid.UseVisualStyleBackColor = False
        '
        'SaleWithTag
        '
        Me.SaleWithTag.BackColor = System.Drawing.SystemColors.Control
        Me.SaleWithTag.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaleWithTag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaleWithTag.Location = New System.Drawing.Point(128, 56)
        Me.SaleWithTag.Name = "SaleWithTag"
        Me.SaleWithTag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SaleWithTag.Size = New System.Drawing.Size(125, 25)
        Me.SaleWithTag.TabIndex = 32
        Me.SaleWithTag.Text = "SaleWithTag"
        Me.SaleWithTag.UseVisualStyleBackColor = False
        '
        'StoreCardWithTag
        '
        Me.StoreCardWithTag.BackColor = System.Drawing.SystemColors.Control
        Me.StoreCardWithTag.Cursor = System.Windows.Forms.Cursors.Default
        Me.StoreCardWithTag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StoreCardWithTag.Location = New System.Drawing.Point(128, 19)
        Me.StoreCardWithTag.Name = "StoreCardWithTag"
        Me.StoreCardWithTag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StoreCardWithTag.Size = New System.Drawing.Size(125, 30)
        Me.StoreCardWithTag.TabIndex = 31
        Me.StoreCardWithTag.Text = "StoreCardAfterTrans"
        Me.StoreCardWithTag.UseVisualStyleBackColor = False
        '
        'CC
        '
        Me.CC.BackColor = System.Drawing.SystemColors.Control
        Me.CC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CC.Location = New System.Drawing.Point(360, 0)
        Me.CC.Name = "CC"
        Me.CC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CC.Size = New System.Drawing.Size(89, 273)
        Me.CC.TabIndex = 59
        Me.CC.TabStop = False
        '
        'CLClient1
        '
        Me.CLClient1.Enabled = True
        Me.CLClient1.Location = New System.Drawing.Point(384, 0)
        Me.CLClient1.Name = "CLClient1"
        Me.CLClient1.OcxState = CType(resources.GetObject("CLClient1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CLClient1.Size = New System.Drawing.Size(25, 17)
        Me.CLClient1.TabIndex = 34
        '
        'Command1
        '
        '
        'clcuiCCAuth
        '
        '
        'clcuiCCCredit
        '
        '
        'clcuiCCTip
        '
        '
        'clcuiCCVoid
        '
        '
        'clcuiGCACCAct
        '
        '
        'clcuiGCAct
        '
        '
        'clcuiGCAuth
        '
        '
        'clcuiGCCredit
        '
        '
        'clcuiGCDAct
        '
        '
        'clcuiGCInquire
        '
        '
        'clcuiGCSale
        '
        '
        'clcuiGCTip
        '
        '
        'clcuiGCVoid
        '
        '
        'clcuiStore
        '
        '
        'clcuiccSale
        '
        '
        'frmClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(645, 501)
        Me.Controls.Add(Me._clcuiStore_0)
        Me.Controls.Add(Me.CLCUI2)
        Me.Controls.Add(Me.CLCUI)
        Me.Controls.Add(Me.GetCardCode)
        Me.Controls.Add(Me.MonerisDebit)
        Me.Controls.Add(Me.TestDebit)
        Me.Controls.Add(Me.JournalInfo)
        Me.Controls.Add(Me.TestSetBatchNum)
        Me.Controls.Add(Me.TestAccount)
        Me.Controls.Add(Me.TestMode)
        Me.Controls.Add(Me.cmdVoid)
        Me.Controls.Add(Me.cmdAddTip)
        Me.Controls.Add(Me.cmdCredit)
        Me.Controls.Add(Me.cmdForce)
        Me.Controls.Add(Me.cmdSale)
        Me.Controls.Add(Me.cmdAuth)
        Me.Controls.Add(Me.InputInfo)
        Me.Controls.Add(Me.Other)
        Me.Controls.Add(Me.CC)
        Me.Controls.Add(Me.CLClient1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmClient"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Client Demo"
        Me.CLCUI2.ResumeLayout(False)
        Me.CLCUI.ResumeLayout(False)
        Me.JournalInfo.ResumeLayout(False)
        Me.InputInfo.ResumeLayout(False)
        Me.Other.ResumeLayout(False)
        CType(Me.CLClient1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiCCAuth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiCCCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiCCTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiCCVoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCACCAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCAuth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCDAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCInquire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCSale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiGCVoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiStore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clcuiccSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
