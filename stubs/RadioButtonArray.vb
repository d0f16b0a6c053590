' Stand-in for the VB6 compatibility library's RadioButtonArray, which is not to be had here. It
' holds only what frmMain calls: SetIndex gives a radio button its index in the array, GetIndex
' reads it back, and each member's CheckedChanged is raised again as the array's CheckedChanged,
' with the member as sender.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Class RadioButtonArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Event CheckedChanged As System.EventHandler

        Private ReadOnly Indexes As New System.Collections.Generic.Dictionary(Of RadioButton, Short)

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub SetIndex(ByVal o As RadioButton, ByVal Index As Short)
            If Not Indexes.ContainsKey(o) Then AddHandler o.CheckedChanged, AddressOf Member_CheckedChanged
            Indexes(o) = Index
        End Sub

        Public Function GetIndex(ByVal o As RadioButton) As Short
            Return Indexes(o)
        End Function

        Private Sub Member_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class
End Namespace
