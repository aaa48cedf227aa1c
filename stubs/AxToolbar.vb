' Stand-in for the common-controls Toolbar ActiveX control (AxMSComctlLib, MSComctlLib): hands
' the work on to Windows Forms' ToolStrip; a pressed button shows checked.
Namespace MSComctlLib
    Public Enum ValueConstants
        tbrUnpressed = 0
        tbrPressed = 1
    End Enum

    Public Class Button
        Inherits System.Windows.Forms.ToolStripButton

        Public Sub New(ByVal Key As String)
            MyBase.New(Key)
            Name = Key
        End Sub

        Public ReadOnly Property Key() As String
            Get
                Return Name
            End Get
        End Property

        ' Raised from the button's Click, which both a mouse click and PerformClick reach.
        Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
            MyBase.OnClick(e)
            CType(Owner, AxMSComctlLib.AxToolbar).OnButtonClick(Me)
        End Sub

        Public Property Value() As ValueConstants
            Get
                Return If(Checked, ValueConstants.tbrPressed, ValueConstants.tbrUnpressed)
            End Get
            Set(ByVal Value As ValueConstants)
                Checked = (Value = ValueConstants.tbrPressed)
            End Set
        End Property
    End Class
End Namespace

Namespace AxMSComctlLib
    Public Class IToolbarEvents_ButtonClickEvent
        Inherits System.EventArgs
        Public Button As MSComctlLib.Button

        Public Sub New(ByVal Button As MSComctlLib.Button)
            Me.Button = Button
        End Sub
    End Class

    Public Delegate Sub IToolbarEvents_ButtonClickEventHandler(ByVal sender As Object, ByVal e As IToolbarEvents_ButtonClickEvent)

    Public Class AxToolbar
        Inherits System.Windows.Forms.ToolStrip

        Public Event ButtonClick As IToolbarEvents_ButtonClickEventHandler

        Public Sub New()
            MyBase.New()
        End Sub

        Public ReadOnly Property Buttons(ByVal Key As String) As MSComctlLib.Button
            Get
                ' An unknown key gives Nothing in this stub, unlike the ActiveX Toolbar, whose
                ' Buttons collection raises an error.
                Return CType(Items(Key), MSComctlLib.Button)
            End Get
        End Property

        Friend Sub OnButtonClick(ByVal Button As MSComctlLib.Button)
            RaiseEvent ButtonClick(Me, New IToolbarEvents_ButtonClickEvent(Button))
        End Sub
    End Class
End Namespace
