Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
'UPGRADE_WARNING: Event RadioButton.CheckedChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
Friend Class frmDialog
	Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
	''' <summary>
	''' Runs the demo dialog: a shared default instance stands in for a global form, the test button
	''' parses both text boxes into a new clsDemo, calls TestMethod and shows the results or the
	''' caught error, and radio-button handlers report each choice. The designer constructor adopts
	''' itself as default instance while m_InitializingDefInstance is True, so DefInstance must set
	''' that flag around its New call.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmDialog
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmDialog
		Get
			' A disposed form is replaced too, so reopening after Close gets a fresh dialog rather
			' than a dead one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmDialog()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmDialog)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub cmdCallTestFunction_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCallTestFunction.Click
		
		Dim lngMyLong As Integer
		Dim objMyClass As clsDemo ' object to test with
		
		Dim strMsg, varMyVariant As String
		
		Try
			objMyClass = New clsDemo ' create a new object
			
			' Methods of the class can be accessed like subroutines or
			' functions in any form or module in the project
			
			With objMyClass
				' use some properties from the class in the Dialog
				lngMyLong = CInt(txtByRefParameter.Text)
				' CShort throws OverflowException beyond 32767, so raising the preset value lands
				' in the Catch message.
				.MyIntegerProperty = CShort(txtMyIntegerProperty.Text)
				
				' call the function passexpression with ByRef and ByVal parameters,
				' so their values can be changed in the class
				Call .TestMethod(lngMyLong, varMyVariant)
				
				' the values of the class properties have been assigned to the properties
				strMsg = ("MyIntegerProperty = " & .MyIntegerProperty & vbCrLf & "lngMyLong passed byref updated to MyIntegerProperty =" & lngMyLong)
				
				' test assigning the modified variant from the class
				varMyVariant = strMsg
				
				MsgBox(varMyVariant)
			End With
			
		Catch ex As Exception
			' Err.Number and Err.Description are filled from the caught exception, so a bad or
			' out-of-range entry is reported here.
			MsgBox("Code fell through to error trap" & vbCrLf & "Err.Number = " & Err.Number & vbCrLf & "Err.Description = " & Err.Description)
		Finally
			objMyClass = Nothing ' destroy the object
		End Try
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Me.Close()
	End Sub
	
	Private Sub frmDialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The preset is the largest Short value, at the edge of what CShort accepts.
		Me.txtMyIntegerProperty.Text = "32,767"
		Me.txtByRefParameter.Text = "40,000"
		Me.Label1.Text = "MyIntegerProperty (Integer):"
		
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		
	End Sub
	
	
	Private Sub optChoice_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optChoice.CheckedChanged
		
		' CheckedChanged also fires on the button being cleared, so only the newly checked one
		' shows a message; the late-bound Checked call relies on Option Strict Off.
		If eventSender.Checked Then
			' the index of the radiobutton sending this event is passed by the
			' compatibility namespace function optChoice.getindex(event sender) and it
			' is the compatibility radio button array getIndex method.
			Dim Index As Short = optChoice.GetIndex(eventSender)
			' GetIndex returns the index given by SetIndex, so picking "Choice 3" yields 1.
			MsgBox("You chose option button '" & optChoice(Index).Text & "'")
		End If
		
	End Sub
	
	
	' this event procedure handles two .net namespace system.windows.forms.radiobuttons
    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged

        Dim rbSender As RadioButton
        rbSender = DirectCast(sender, RadioButton)

        ' CheckedChanged also fires on the button being cleared, so only the newly checked one
        ' shows its text.
        If rbSender.Checked Then
            MsgBox(rbSender.Text)
        End If

    End Sub
End Class
