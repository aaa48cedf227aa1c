' Stand-in for the VB6 compatibility library's RadioButtonArray: radio buttons addressed by index,
' whose CheckedChanged events reach one handler.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class RadioButtonArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly m_Buttons As New System.Collections.Generic.Dictionary(Of Short, System.Windows.Forms.RadioButton)

        Public Event CheckedChanged As System.EventHandler

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As System.Windows.Forms.RadioButton
            Get
                Return m_Buttons(Index)
            End Get
        End Property

        Public Sub SetIndex(ByVal o As System.Windows.Forms.RadioButton, ByVal Index As Short)
            m_Buttons(Index) = o
            AddHandler o.CheckedChanged, AddressOf Button_CheckedChanged
        End Sub

        Public Function GetIndex(ByVal o As System.Windows.Forms.RadioButton) As Short
            Return m_Buttons.First(Function(pair) pair.Value Is o).Key
        End Function

        Private Sub Button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
