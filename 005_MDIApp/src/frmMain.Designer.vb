<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMain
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
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFileNew As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFileDialog As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents tbToolBar As AxMSComctlLib.AxToolbar
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuFileNew = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuFileDialog = New System.Windows.Forms.ToolStripMenuItem()
		Me.tbToolBar = New AxMSComctlLib.AxToolbar()
		Me.MainMenu1.SuspendLayout()
		Me.tbToolBar.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile})
		Me.MainMenu1.Name = "MainMenu1"
		'
		'mnuFile
		'
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNew, Me.mnuFileDialog})
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Text = "&File"
		'
		'mnuFileNew
		'
		Me.mnuFileNew.Name = "mnuFileNew"
		Me.mnuFileNew.Text = "&New"
		'
		'mnuFileDialog
		'
		Me.mnuFileDialog.Name = "mnuFileDialog"
		Me.mnuFileDialog.Text = "&Dialog..."
		'
		'tbToolBar
		'
		Me.tbToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {New MSComctlLib.Button("Bold"), New MSComctlLib.Button("Italic"), New MSComctlLib.Button("Underline"), New MSComctlLib.Button("Align Left"), New MSComctlLib.Button("Center"), New MSComctlLib.Button("Align Right")})
		Me.tbToolBar.Name = "tbToolBar"
		'
		'frmMain
		'
		Me.ClientSize = New System.Drawing.Size(480, 360)
		Me.Controls.Add(Me.tbToolBar)
		Me.Controls.Add(Me.MainMenu1)
		Me.IsMdiContainer = True
		Me.MainMenuStrip = Me.MainMenu1
		Me.Name = "frmMain"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "MDIApp"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.tbToolBar.ResumeLayout(False)
		Me.tbToolBar.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
