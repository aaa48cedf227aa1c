Option Strict Off
Option Explicit On
''' <summary>
''' MDI main window: its menu opens the document and the dialog, and its toolbar styles the open
''' document's selection. modMain.Main builds it, and frmDocument opens inside DefInstance.
''' </summary>
Friend Class frmMain
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		' The entry point is modMain, not this form, so the window that modMain builds becomes the
		' default instance itself and DefInstance never builds a second main window beside it.
		If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
			m_vb6FormDefInstance = Me
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	
	Public Shared Property DefInstance() As frmMain
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_vb6FormDefInstance = New frmMain()
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmMain)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	Private Shared m_vb6FormDefInstance As frmMain
	
	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The splash is TopMost, so it would stay over this window if it were not closed here.
		If Not g_fSplash Is Nothing Then g_fSplash.Close()
	End Sub
	
	''' <summary>
	''' A document window passes False when it opens and True when it closes; there is one default
	''' document, so New is offered only while it is closed.
	''' </summary>
	Public Sub EnableDocRelatedOptions(ByVal bEnable As Boolean)
		mnuFileNew.Enabled = bEnable
	End Sub
	
	Private Sub mnuFileNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileNew.Click
		' Building the default document also shows it inside this window.
		frmDocument.DefInstance.Show()
	End Sub
	
	Private Sub mnuFileDialog_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileDialog.Click
		frmDialog.DefInstance.ShowDialog()
	End Sub
	
	Private Sub tbToolBar_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As AxMSComctlLib.IToolbarEvents_ButtonClickEvent) Handles tbToolBar.ButtonClick
		Dim Button As MSComctlLib.Button = eventArgs.Button
		' With no document open there is no selection to style.
		If Me.ActiveMdiChild Is Nothing Then Exit Sub
		With frmDocument.DefInstance.rtfText
			Select Case Button.Key
				Case "Bold"
					.SelBold = Not .SelBold
					Button.Value = IIf(.SelBold, MSComctlLib.ValueConstants.tbrPressed, MSComctlLib.ValueConstants.tbrUnpressed)
				Case "Italic"
					.SelItalic = Not .SelItalic
					Button.Value = IIf(.SelItalic, MSComctlLib.ValueConstants.tbrPressed, MSComctlLib.ValueConstants.tbrUnpressed)
				Case "Underline"
					.SelUnderline = Not .SelUnderline
					Button.Value = IIf(.SelUnderline, MSComctlLib.ValueConstants.tbrPressed, MSComctlLib.ValueConstants.tbrUnpressed)
				Case "Align Left"
					.SelAlignment = RichTextLib.SelAlignmentConstants.rtfLeft
				Case "Center"
					.SelAlignment = RichTextLib.SelAlignmentConstants.rtfCenter
				Case "Align Right"
					.SelAlignment = RichTextLib.SelAlignmentConstants.rtfRight
			End Select
		End With
	End Sub
End Class
