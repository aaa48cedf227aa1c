Partial Class frmSplash
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	Public WithEvents lblCompanyProduct As System.Windows.Forms.Label
	Public WithEvents lblWarning As System.Windows.Forms.Label
	Public WithEvents lblCompany As System.Windows.Forms.Label
	Public WithEvents lblProductName As System.Windows.Forms.Label
	Public WithEvents lblVersion As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents lblLicenseTo As System.Windows.Forms.Label
	Public WithEvents fraMainFrame As System.Windows.Forms.GroupBox
    Public WithEvents picLogo As System.Windows.Forms.PictureBox
    Public WithEvents lblPlatform As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraMainFrame = New System.Windows.Forms.GroupBox()
		Me.picLogo = New System.Windows.Forms.PictureBox()
		Me.lblLicenseTo = New System.Windows.Forms.Label()
		Me.lblCompanyProduct = New System.Windows.Forms.Label()
		Me.lblProductName = New System.Windows.Forms.Label()
		Me.lblPlatform = New System.Windows.Forms.Label()
		Me.lblVersion = New System.Windows.Forms.Label()
		Me.lblWarning = New System.Windows.Forms.Label()
		Me.lblCompany = New System.Windows.Forms.Label()
		Me.lblCopyright = New System.Windows.Forms.Label()
		Me.fraMainFrame.SuspendLayout()
		Me.SuspendLayout()
		'
		'fraMainFrame
		'
		Me.fraMainFrame.Controls.AddRange(New System.Windows.Forms.Control() {Me.picLogo, Me.lblLicenseTo, Me.lblCompanyProduct, Me.lblProductName, Me.lblPlatform, Me.lblVersion, Me.lblWarning, Me.lblCompany, Me.lblCopyright})
		Me.fraMainFrame.Location = New System.Drawing.Point(6, 0)
		Me.fraMainFrame.Name = "fraMainFrame"
		Me.fraMainFrame.Size = New System.Drawing.Size(468, 274)
		Me.fraMainFrame.TabIndex = 0
		Me.fraMainFrame.TabStop = False
		'
		'picLogo
		'
		Me.picLogo.Location = New System.Drawing.Point(16, 52)
		Me.picLogo.Name = "picLogo"
		Me.picLogo.Size = New System.Drawing.Size(112, 120)
		Me.picLogo.TabIndex = 1
		Me.picLogo.TabStop = False
		'
		'lblLicenseTo
		'
		Me.lblLicenseTo.Location = New System.Drawing.Point(8, 14)
		Me.lblLicenseTo.Name = "lblLicenseTo"
		Me.lblLicenseTo.Size = New System.Drawing.Size(452, 16)
		Me.lblLicenseTo.TabIndex = 2
		Me.lblLicenseTo.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblCompanyProduct
		'
		Me.lblCompanyProduct.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCompanyProduct.Location = New System.Drawing.Point(140, 40)
		Me.lblCompanyProduct.Name = "lblCompanyProduct"
		Me.lblCompanyProduct.Size = New System.Drawing.Size(320, 30)
		Me.lblCompanyProduct.TabIndex = 3
		'
		'lblProductName
		'
		Me.lblProductName.Font = New System.Drawing.Font("Arial", 26.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProductName.Location = New System.Drawing.Point(140, 74)
		Me.lblProductName.Name = "lblProductName"
		Me.lblProductName.Size = New System.Drawing.Size(320, 44)
		Me.lblProductName.TabIndex = 4
		'
		'lblPlatform
		'
		Me.lblPlatform.Location = New System.Drawing.Point(140, 124)
		Me.lblPlatform.Name = "lblPlatform"
		Me.lblPlatform.Size = New System.Drawing.Size(320, 18)
		Me.lblPlatform.TabIndex = 5
		Me.lblPlatform.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblVersion
		'
		Me.lblVersion.Location = New System.Drawing.Point(140, 144)
		Me.lblVersion.Name = "lblVersion"
		Me.lblVersion.Size = New System.Drawing.Size(320, 18)
		Me.lblVersion.TabIndex = 6
		Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblWarning
		'
		Me.lblWarning.Location = New System.Drawing.Point(8, 188)
		Me.lblWarning.Name = "lblWarning"
		Me.lblWarning.Size = New System.Drawing.Size(300, 30)
		Me.lblWarning.TabIndex = 7
		'
		'lblCompany
		'
		Me.lblCompany.Location = New System.Drawing.Point(310, 228)
		Me.lblCompany.Name = "lblCompany"
		Me.lblCompany.Size = New System.Drawing.Size(150, 16)
		Me.lblCompany.TabIndex = 8
		'
		'lblCopyright
		'
		Me.lblCopyright.Location = New System.Drawing.Point(310, 248)
		Me.lblCopyright.Name = "lblCopyright"
		Me.lblCopyright.Size = New System.Drawing.Size(150, 16)
		Me.lblCopyright.TabIndex = 9
		'
		'frmSplash
		'
		Me.ClientSize = New System.Drawing.Size(480, 280)
		Me.ControlBox = False
		Me.Controls.Add(Me.fraMainFrame)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Name = "frmSplash"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.fraMainFrame.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
