' Stand-in for the RichTextBox ActiveX control (AxRichTextLib, RichTextLib): hands the work on to
' Windows Forms' RichTextBox.
Namespace RichTextLib
    Public Enum SelAlignmentConstants
        rtfLeft = 0
        rtfRight = 1
        rtfCenter = 2
    End Enum
End Namespace

Namespace AxRichTextLib
    Public Class AxRichTextBox
        Inherits System.Windows.Forms.RichTextBox
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>The selection moved.</summary>
        Public Event SelChange As System.EventHandler
        ''' <summary>The text changed.</summary>
        Public Event Change As System.EventHandler

        ''' <summary>
        ''' This stub only stores the state, whereas AxHost applies the saved state to the control.
        ''' </summary>
        Public Property OcxState() As System.Windows.Forms.AxHost.State

        Public Property SelBold() As Boolean
            Get
                ' A selection mixing bold and plain text reads False in this stub. In the ActiveX
                ' RichTextBox, SelBold, SelItalic and SelUnderline return Null for a mixed
                ' selection.
                Return SelectionFont IsNot Nothing AndAlso SelectionFont.Bold
            End Get
            Set(ByVal Value As Boolean)
                SetSelStyle(System.Drawing.FontStyle.Bold, Value)
            End Set
        End Property

        Public Property SelItalic() As Boolean
            Get
                Return SelectionFont IsNot Nothing AndAlso SelectionFont.Italic
            End Get
            Set(ByVal Value As Boolean)
                SetSelStyle(System.Drawing.FontStyle.Italic, Value)
            End Set
        End Property

        Public Property SelUnderline() As Boolean
            Get
                Return SelectionFont IsNot Nothing AndAlso SelectionFont.Underline
            End Get
            Set(ByVal Value As Boolean)
                SetSelStyle(System.Drawing.FontStyle.Underline, Value)
            End Set
        End Property

        Public Property SelAlignment() As RichTextLib.SelAlignmentConstants
            Get
                ' Mixed paragraph alignments read as rtfLeft in this stub, unlike the ActiveX
                ' control, which gives Null.
                Select Case SelectionAlignment
                    Case System.Windows.Forms.HorizontalAlignment.Center
                        Return RichTextLib.SelAlignmentConstants.rtfCenter
                    Case System.Windows.Forms.HorizontalAlignment.Right
                        Return RichTextLib.SelAlignmentConstants.rtfRight
                    Case Else
                        Return RichTextLib.SelAlignmentConstants.rtfLeft
                End Select
            End Get
            Set(ByVal Value As RichTextLib.SelAlignmentConstants)
                Select Case Value
                    Case RichTextLib.SelAlignmentConstants.rtfCenter
                        SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Center
                    Case RichTextLib.SelAlignmentConstants.rtfRight
                        SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Right
                    Case Else
                        SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Left
                End Select
            End Set
        End Property

        Private Sub SetSelStyle(ByVal style As System.Drawing.FontStyle, ByVal isOn As Boolean)
            ' A selection of mixed fonts has no SelectionFont, so it takes the control's font.
            Dim font As System.Drawing.Font = If(SelectionFont, Me.Font)
            If isOn Then
                SelectionFont = New System.Drawing.Font(font, font.Style Or style)
            Else
                SelectionFont = New System.Drawing.Font(font, font.Style And Not style)
            End If
        End Sub

        Protected Overrides Sub OnSelectionChanged(ByVal e As System.EventArgs)
            MyBase.OnSelectionChanged(e)
            RaiseEvent SelChange(Me, e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent Change(Me, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
