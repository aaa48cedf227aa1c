Option Strict Off
Option Explicit On
''' <summary>
''' Document child window whose default instance is tracked in two shared fields and whose load,
''' close and selection events call into g_fMainForm.
''' </summary>
Friend Class frmDocument
    Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		' Only the first instance becomes the default one, and the DefInstance getter sets
		' m_InitializingDefInstance just long enough for the instance it builds to claim that
		' role.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any failure while looking up the entry point is swallowed, which leaves the
				' default instance unset.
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
        ' The parent is set before Show so the window opens inside the main window, and the main
        ' window is shown first so the child has a visible container.
        Me.MdiParent = frmMain.DefInstance
        frmMain.DefInstance.Show()
		Me.Show()
	End Sub
	
	'UPGRADE_NOTE: DefInstance de Form se actualizó a una propiedad con un método Get y Set. Haga clic aquí para obtener más información: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
	Public Shared Property DefInstance() As frmDocument
		Get
			' A closed and disposed default is replaced by a new form, so callers get a usable
			' instance, and building it also shows it because the constructor calls Show.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmDocument()
                m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmDocument)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	'UPGRADE_NOTE: Difundir se actualizó al código del diseñador de Windows Forms.. Haga clic aquí para obtener más información: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="87CE2C4A-D132-46E7-BBE6-34BE02F3AD2E"'
    'UPGRADE_NOTE: Se actualizó DefInstance a m_vb6FormDefInstance. Haga clic para obtener más información: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
    Private Shared m_vb6FormDefInstance As frmDocument
	Private Shared m_InitializingDefInstance As Boolean

    Private Sub frmDocument_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' This False call pairs with the True call in Closing, so each document window switches
        ' the options once when it opens and once when it closes.
        Call g_fMainForm.EnableDocRelatedOptions(False)
    End Sub

    Private Sub frmDocument_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Call g_fMainForm.EnableDocRelatedOptions(True)
    End Sub

    ''' <summary>
    ''' Runs on every caret or selection move and reads the style of the current selection.
    ''' </summary>
    Private Sub rtfText_SelChange(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rtfText.SelChange
        With g_fMainForm.tbToolBar
            .Buttons("Bold").Value = IIf(CBool(rtfText.SelBold), _
                                         MSComctlLib.ValueConstants.tbrPressed, _
                                         MSComctlLib.ValueConstants.tbrUnpressed)
            .Buttons("Italic").Value = IIf(CBool(rtfText.SelItalic), _
                                           MSComctlLib.ValueConstants.tbrPressed, _
                                           MSComctlLib.ValueConstants.tbrUnpressed)
            .Buttons("Underline").Value = IIf(CBool(rtfText.SelUnderline), _
                                              MSComctlLib.ValueConstants.tbrPressed, _
                                              MSComctlLib.ValueConstants.tbrUnpressed)
            ' Each alignment button compares against one exact constant, so at most one is
            ' pressed: a centred paragraph presses Center and releases Align Left and Align Right.
            .Buttons("Align Left").Value = IIf(rtfText.SelAlignment = _
                                               RichTextLib.SelAlignmentConstants.rtfLeft, _
                                               MSComctlLib.ValueConstants.tbrPressed, _
                                               MSComctlLib.ValueConstants.tbrUnpressed)
            .Buttons("Center").Value = IIf(rtfText.SelAlignment = _
                                           RichTextLib.SelAlignmentConstants.rtfCenter, _
                                           MSComctlLib.ValueConstants.tbrPressed, _
                                           MSComctlLib.ValueConstants.tbrUnpressed)
            .Buttons("Align Right").Value = IIf(rtfText.SelAlignment = _
                                                RichTextLib.SelAlignmentConstants.rtfRight, _
                                                MSComctlLib.ValueConstants.tbrPressed, _
                                                MSComctlLib.ValueConstants.tbrUnpressed)
        End With
    End Sub

    ''' <summary>
    ''' rtfText is docked Fill in the designer, so it follows the form's size without code here.
    ''' </summary>
    Private Sub frmDocument_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
        On Error Resume Next
	End Sub

    Private Sub rtfText_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtfText.Change

    End Sub
End Class
