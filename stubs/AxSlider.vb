' Stand-in for the Common Controls slider (AxMSComctlLib.AxSlider), an ActiveX control that
' cannot be hosted here: a TrackBar does the slider's work.
Namespace AxMSComctlLib
    Public Class AxSlider
        Inherits System.Windows.Forms.TrackBar

        ' Raised when the user releases the mouse on the slider, as the slider's Click.
        Public Event ClickEvent As System.EventHandler

        Public Sub New()
            Orientation = System.Windows.Forms.Orientation.Vertical
            TickStyle = System.Windows.Forms.TickStyle.None
        End Sub

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property Max As Integer
            Get
                Return Maximum
            End Get
            Set(ByVal value As Integer)
                Maximum = value
            End Set
        End Property

        Public Property Min As Integer
            Get
                Return Minimum
            End Get
            Set(ByVal value As Integer)
                Minimum = value
            End Set
        End Property

        Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseUp(e)
            RaiseEvent ClickEvent(Me, System.EventArgs.Empty)
        End Sub
    End Class
End Namespace
