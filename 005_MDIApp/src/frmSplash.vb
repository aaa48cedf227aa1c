Option Strict Off
Option Explicit On
Imports System.Reflection
Imports System.Windows.Forms

Friend Class frmSplash
	Inherits System.Windows.Forms.Form
	
	Private Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
	
	''' <summary>
	''' SWP_NOMOVE and SWP_NOSIZE make SetWindowPos keep the window's current position and size, and
	''' HWND_TOPMOST passed as hWndInsertAfter lifts it above all non-topmost windows.
	''' </summary>
	Const SWP_NOMOVE As Short = &H2s
	Const SWP_NOSIZE As Short = &H1s
	Const FLAGS As Short = SWP_NOMOVE Or SWP_NOSIZE
	Const HWND_TOPMOST As Short = -1

	''' <summary>
	''' Shared default instance with its guard flag; the flag is True only while DefInstance is
	''' building a new form, so the constructor knows to adopt that form.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmSplash
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception from the entry-point lookup, such as a missing entry point, is
				' swallowed and leaves no default instance set.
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

	Public Shared Property DefInstance() As frmSplash
		Get
			' A disposed form counts as missing, so a closed splash is rebuilt on the next read.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmSplash()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmSplash)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
    Private Sub frmSplash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        lblLicenseTo.Text = "License To: VB Developers"
        lblProductName.Text = Assembly.GetExecutingAssembly.GetName.Name
        lblPlatform.Text = "Platform: Windows 98, ME, NT, 2000"
        ' The version and warning strings come from modMain.Main, which fills them before creating
        ' this form.
        lblVersion.Text = g_strVersion
        lblCompany.Text = "Contoso Software"
        lblCopyright.Text = "Copyright 08/2000"

        ' Keeps the splash above other windows, including the main form shown after it.
        Me.TopMost = True
        With lblWarning
            .AutoSize = True
            .Text = g_strWarning
        End With
    End Sub
End Class
