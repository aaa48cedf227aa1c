<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDialog
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
        'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents optChoice As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cmdCallTestFunction As System.Windows.Forms.Button
    Public WithEvents txtMyIntegerProperty As System.Windows.Forms.TextBox
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents txtByRefParameter As System.Windows.Forms.TextBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents _optChoice_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optChoice_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optChoice_0 As System.Windows.Forms.RadioButton
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me._optChoice_1 = New System.Windows.Forms.RadioButton()
        Me._optChoice_2 = New System.Windows.Forms.RadioButton()
        Me._optChoice_0 = New System.Windows.Forms.RadioButton()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.txtByRefParameter = New System.Windows.Forms.TextBox()
        Me.txtMyIntegerProperty = New System.Windows.Forms.TextBox()
        Me.cmdCallTestFunction = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.optChoice = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Frame1.SuspendLayout()
        CType(Me.optChoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me._optChoice_1, Me._optChoice_2, Me._optChoice_0})
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 104)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(296, 49)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Frame1"
        '
        '_optChoice_1
        '
        Me._optChoice_1.BackColor = System.Drawing.SystemColors.Control
        Me._optChoice_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optChoice_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optChoice_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optChoice.SetIndex(Me._optChoice_1, CType(1, Short))
        Me._optChoice_1.Location = New System.Drawing.Point(210, 16)
        Me._optChoice_1.Name = "_optChoice_1"
        Me._optChoice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optChoice_1.Size = New System.Drawing.Size(77, 25)
        Me._optChoice_1.TabIndex = 9
        Me._optChoice_1.TabStop = True
        Me._optChoice_1.Text = "Choice 3"
        '
        '_optChoice_2
        '
        Me._optChoice_2.BackColor = System.Drawing.SystemColors.Control
        Me._optChoice_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optChoice_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optChoice_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optChoice.SetIndex(Me._optChoice_2, CType(2, Short))
        Me._optChoice_2.Location = New System.Drawing.Point(107, 16)
        Me._optChoice_2.Name = "_optChoice_2"
        Me._optChoice_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optChoice_2.Size = New System.Drawing.Size(89, 25)
        Me._optChoice_2.TabIndex = 8
        Me._optChoice_2.TabStop = True
        Me._optChoice_2.Text = "Choice 2"
        '
        '_optChoice_0
        '
        Me._optChoice_0.BackColor = System.Drawing.SystemColors.Control
        Me._optChoice_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optChoice_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optChoice_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optChoice.SetIndex(Me._optChoice_0, CType(0, Short))
        Me._optChoice_0.Location = New System.Drawing.Point(8, 16)
        Me._optChoice_0.Name = "_optChoice_0"
        Me._optChoice_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optChoice_0.Size = New System.Drawing.Size(89, 25)
        Me._optChoice_0.TabIndex = 7
        Me._optChoice_0.TabStop = True
        Me._optChoice_0.Text = "Choice 1"
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(120, 184)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(61, 21)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Text = "OK"
        '
        'txtByRefParameter
        '
        Me.txtByRefParameter.AcceptsReturn = True
        Me.txtByRefParameter.AutoSize = False
        Me.txtByRefParameter.BackColor = System.Drawing.SystemColors.Control
        Me.txtByRefParameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtByRefParameter.Enabled = False
        Me.txtByRefParameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtByRefParameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtByRefParameter.Location = New System.Drawing.Point(133, 76)
        Me.txtByRefParameter.MaxLength = 0
        Me.txtByRefParameter.Name = "txtByRefParameter"
        Me.txtByRefParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtByRefParameter.Size = New System.Drawing.Size(169, 21)
        Me.txtByRefParameter.TabIndex = 4
        Me.txtByRefParameter.Text = "40,000"
        '
        'txtMyIntegerProperty
        '
        Me.txtMyIntegerProperty.AcceptsReturn = True
        Me.txtMyIntegerProperty.AutoSize = False
        Me.txtMyIntegerProperty.BackColor = System.Drawing.SystemColors.Window
        Me.txtMyIntegerProperty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMyIntegerProperty.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMyIntegerProperty.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMyIntegerProperty.Location = New System.Drawing.Point(134, 48)
        Me.txtMyIntegerProperty.MaxLength = 0
        Me.txtMyIntegerProperty.Name = "txtMyIntegerProperty"
        Me.txtMyIntegerProperty.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMyIntegerProperty.Size = New System.Drawing.Size(167, 21)
        Me.txtMyIntegerProperty.TabIndex = 0
        Me.txtMyIntegerProperty.Text = ""
        '
        'cmdCallTestFunction
        '
        Me.cmdCallTestFunction.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCallTestFunction.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCallTestFunction.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCallTestFunction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCallTestFunction.Location = New System.Drawing.Point(112, 8)
        Me.cmdCallTestFunction.Name = "cmdCallTestFunction"
        Me.cmdCallTestFunction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCallTestFunction.Size = New System.Drawing.Size(93, 21)
        Me.cmdCallTestFunction.TabIndex = 1
        Me.cmdCallTestFunction.Text = "&Call TestFunction"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(4, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(123, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "ByRef Parameter (Long)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(4, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "MyProperty (Integer):"
        '
        'optChoice
        '
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(64, 160)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton1.TabIndex = 7
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(173, 158)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(112, 24)
        Me.RadioButton2.TabIndex = 8
        Me.RadioButton2.Text = "RadioButton2"
        '
        'frmDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 216)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton2, Me.RadioButton1, Me.Frame1, Me.cmdOK, Me.txtByRefParameter, Me.txtMyIntegerProperty, Me.cmdCallTestFunction, Me.Label2, Me.Label1})
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "frmDialog"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.Frame1.ResumeLayout(False)
        CType(Me.optChoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
