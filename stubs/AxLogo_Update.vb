' Stand-in for AxLogo_UpdateLib.AxLogo_Update, the ActiveX wrapper of the printer maker's
' logo-upload control (there is no COM here): a plain control that shows the port it was given.
Namespace Global.AxLogo_UpdateLib
    Public Class AxLogo_Update
        Inherits System.Windows.Forms.Label
        Implements System.ComponentModel.ISupportInitialize

        Private _portName As String

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property PortName As String
            Get
                Return _portName
            End Get
            Set(ByVal value As String)
                _portName = value
                Text = "Puerto: " & value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
