' Drives frmMain, frmDocument and frmDialog through their menus, toolbar and controls, and checks
' what a user would see. MessagesOf catches each message box a step raises, so no test blocks on
' one. Each test closes the forms it opened in its Finally. That disposes them, so the next test's
' default instances start fresh.
Imports MDIApp
Imports MSComctlLib.ValueConstants
Imports Xunit

''' <summary>
''' Drives the forms as a user does; the tests share the forms' default instances, so they run in
''' one class, one after another.
''' </summary>
Public Class MDIAppTests

    ''' <summary>
    ''' Runs action while a timer closes every message box that it opens, and returns their texts.
    ''' </summary>
    Private Shared Function MessagesOf(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        ' This Tick runs only while messages are pumped, and a modal message box pumps them. So
        ' each box is read and closed from inside its own loop, and action then carries on.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    ' ToList copies the matches first, because closing a form
                                    ' changes Application.OpenForms while it is being walked.
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            ' Disposing stops the timer, so it cannot close boxes raised later by another test.
            closer.Dispose()
        End Try
        Return texts
    End Function

    Private Shared Function OpenMain() As frmMain
        ' The previous main window was closed and disposed, so frmMain's constructor also makes
        ' this one the default instance.
        g_fMainForm = New frmMain
        g_fMainForm.Show()
        Return g_fMainForm
    End Function

    Private Shared Function OpenDialog() As frmDialog
        ' Shown modeless rather than with ShowDialog as the menu does, so the test keeps running
        ' while the dialog is open.
        frmDialog.DefInstance.Show()
        Return frmDialog.DefInstance
    End Function

    <Fact>
    Public Sub StartFillsSplashThenGivesWayToMainWindow()
        Dim splash As frmSplash = Nothing
        Dim mainVisible As Boolean
        ' Idle fires once Main's message loop waits, after the splash and main window are up. The
        ' Nothing check makes the handler act once, since Idle repeats. Closing the main window
        ' lets Main return.
        Dim onIdle As EventHandler = Sub()
                                         If splash Is Nothing Then
                                             splash = g_fSplash
                                             mainVisible = g_fMainForm.Visible
                                             g_fMainForm.Close()
                                         End If
                                     End Sub
        AddHandler Application.Idle, onIdle
        Try
            Assert.Empty(MessagesOf(AddressOf modMain.Main))
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.Equal(g_strVersion, splash.lblVersion.Text)
        Assert.Equal(g_strWarning, splash.lblWarning.Text)
        ' frmMain_Load closes the splash, so by the time Main returns it is disposed.
        Assert.True(splash.IsDisposed)
        Assert.True(mainVisible)
    End Sub

    <Fact>
    Public Sub NewOpensTheDocumentInsideMainWindowUntilItCloses()
        Dim main As frmMain = OpenMain()
        Try
            main.mnuFileNew.PerformClick()
            Dim document As frmDocument = frmDocument.DefInstance
            Assert.Same(main, document.MdiParent)
            Assert.True(document.Visible)
            Assert.False(main.mnuFileNew.Enabled)
            document.Close()
            Assert.True(main.mnuFileNew.Enabled)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ToolbarStylesTheSelectionAndFollowsIt()
        Dim main As frmMain = OpenMain()
        Try
            ' With no document open a button does nothing, and opens none.
            main.tbToolBar.Buttons("Bold").PerformClick()
            Assert.Empty(main.MdiChildren)

            main.mnuFileNew.PerformClick()
            Dim rtfText As AxRichTextLib.AxRichTextBox = frmDocument.DefInstance.rtfText
            rtfText.Text = "Hello world"
            rtfText.SelectAll()
            ' "Hello world" starts plain, so SelBold reads False and one click sets it to True.
            main.tbToolBar.Buttons("Bold").PerformClick()
            main.tbToolBar.Buttons("Center").PerformClick()
            Assert.True(rtfText.SelBold)
            Assert.Equal(RichTextLib.SelAlignmentConstants.rtfCenter, rtfText.SelAlignment)

            ' Start 6, length 5 selects "world" inside the bold, centered text.
            rtfText.Select(6, 5)
            Assert.Equal(tbrPressed, main.tbToolBar.Buttons("Bold").Value)
            Assert.Equal(tbrUnpressed, main.tbToolBar.Buttons("Italic").Value)
            Assert.Equal(tbrPressed, main.tbToolBar.Buttons("Center").Value)
            Assert.Equal(tbrUnpressed, main.tbToolBar.Buttons("Align Left").Value)

            ' A selection over bold and plain text is not bold, and Bold makes all of it bold.
            rtfText.Select(0, 5)
            ' Clicking Bold on "Hello" (0, 5) makes it plain again. "llo wo" (2, 6) then spans
            ' plain and bold text, reads as not bold, and the next click sets bold on all of it.
            main.tbToolBar.Buttons("Bold").PerformClick()
            rtfText.Select(2, 6)
            main.tbToolBar.Buttons("Bold").PerformClick()
            Assert.True(rtfText.SelBold)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CallTestFunctionShowsTheByRefUpdateAndTrapsBadEntries()
        Dim dialog As frmDialog = OpenDialog()
        Try
            ' With the text box left as it is, the message reports 32767, the largest value of the
            ' Short that MyIntegerProperty is.
            Assert.Equal({"MyIntegerProperty = 32767" & vbCrLf & "lngMyLong passed byref updated to MyIntegerProperty =32767"},
                         MessagesOf(AddressOf dialog.cmdCallTestFunction.PerformClick))
            ' "40000" is above the Short range and "" is not a number. Each is expected to end in
            ' the form's own error trap rather than escape the click.
            For Each entry As String In {"40000", ""}
                dialog.txtMyIntegerProperty.Text = entry
                Assert.StartsWith("Code fell through to error trap", Assert.Single(MessagesOf(AddressOf dialog.cmdCallTestFunction.PerformClick)))
            Next
        Finally
            dialog.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingAnOptionNamesItOnce()
        Dim dialog As frmDialog = OpenDialog()
        Try
            ' Checking one option unchecks the other, and both raise CheckedChanged through the
            ' array. Exactly one message means only the newly checked button is named.
            Assert.Equal({"You chose option button 'Choice 3'"}, MessagesOf(Sub() dialog._optChoice_1.Checked = True))
            Assert.Equal({"You chose option button 'Choice 1'"}, MessagesOf(Sub() dialog._optChoice_0.Checked = True))
        Finally
            dialog.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SwitchingRadioButtonsShowsOnlyTheCheckedOne()
        Dim dialog As frmDialog = OpenDialog()
        Try
            ' These two buttons are not in the array, yet the same rule holds: one message, naming
            ' the checked button.
            Assert.Equal({"RadioButton1"}, MessagesOf(Sub() dialog.RadioButton1.Checked = True))
            Assert.Equal({"RadioButton2"}, MessagesOf(Sub() dialog.RadioButton2.Checked = True))
        Finally
            dialog.Close()
        End Try
    End Sub
End Class
