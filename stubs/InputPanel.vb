' Stand-in for Microsoft.WindowsCE.Forms.InputPanel, the Pocket PC soft keyboard (a device):
' it only keeps the Enabled state, raises EnabledChanged and reports the keyboard's place.
Namespace Microsoft.WindowsCE.Forms

    Public Class InputPanel
        Inherits System.ComponentModel.Component

        Private _enabled As Boolean

        Public Event EnabledChanged As EventHandler

        Public Property Enabled() As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                If value <> _enabled Then
                    _enabled = value
                    RaiseEvent EnabledChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        ' The keyboard's rectangle on a 240 x 320 screen: 80 high, just above the menu bar.
        Public ReadOnly Property Bounds() As Rectangle
            Get
                Return New Rectangle(0, 188, 240, 80)
            End Get
        End Property

    End Class

End Namespace
