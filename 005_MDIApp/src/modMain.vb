Option Strict Off
Option Explicit On 
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Module modMain

    Public g_fMainForm As frmMain
    Public g_fSplash As frmSplash
    Public g_strVersion As String
    Public g_strWarning As String

	<STAThread()> _
	Public Sub Main()
        ' These are set before the splash is created, because its Load handler copies them into
        ' labels.
        g_strVersion = "Version: " & Application.ProductVersion
        g_strWarning = "Warning: This code comes with no implicit warranty." _
                     & vbCrLf & "It is purely for demonstration purposes only."
        g_fSplash = New frmSplash
        g_fSplash.Show()
        ' Forces an immediate paint, because no message loop runs until Application.Run.
        g_fSplash.Refresh()

		g_fMainForm = New frmMain
        Try
            ' Blocks until the main form closes; an exception escaping the loop is shown in a
            ' message box, and Finally clears the globals either way.
            Application.Run(g_fMainForm)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            GlobalCleanup()
        End Try
	End Sub

    Public Sub GlobalCleanup()
        g_fMainForm = Nothing
        g_fSplash = Nothing
    End Sub
End Module
