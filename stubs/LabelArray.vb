' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.LabelArray, of the VB6 compatibility
' library, which is not to be had here: only what DirectCommForm calls. No label is ever put in
' the array, so it holds none.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Class LabelArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
