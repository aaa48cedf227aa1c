Partial Class frmDocument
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
    Public WithEvents rtfText As AxRichTextLib.AxRichTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDocument))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.rtfText = New AxRichTextLib.AxRichTextBox
		CType(Me.rtfText, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.rtfText.Dock = System.Windows.Forms.DockStyle.Fill
		Me.rtfText.Name = "rtfText"
		Me.rtfText.OcxState = CType(resources.GetObject("rtfText.OcxState"), System.Windows.Forms.AxHost.State)
		Me.rtfText.Size = New System.Drawing.Size(312, 213)
		Me.rtfText.TabIndex = 0
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 213)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.rtfText})
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmDocument"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "frmDocument"
        CType(Me.rtfText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
