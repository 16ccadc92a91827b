' Plain stand-in for the Shockwave Flash player control (AxShockwaveFlashObjects, a renderer that is
' not rebuilt): it keeps the clip it is given in Movie and shows the clip's file name.
Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits Label
        Implements ComponentModel.ISupportInitialize

        Private movieValue As String

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            TextAlign = ContentAlignment.MiddleCenter
        End Sub

        Public Property OcxState As AxHost.State

        Public Property Movie As String
            Get
                Return movieValue
            End Get
            Set(ByVal value As String)
                movieValue = value
                Text = value.Substring(value.LastIndexOfAny("\/".ToCharArray) + 1)
            End Set
        End Property

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
