' Stands in for Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray (Microsoft.VisualBasic.Compatibility.dll),
' the VB6 control array of check boxes used by frmResultQuestionnaire (chkQ). Only the members the program
' calls: New(IContainer), ISupportInitialize, SetIndex, the default Item(index) and the CheckStateChanged event,
' which is raised with the individual CheckBox as sender.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Class CheckBoxArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly boxes As New Dictionary(Of Short, CheckBox)

        ''' <summary>Raised when any check box of the array changes state; the sender is that check box.</summary>
        Public Event CheckStateChanged As EventHandler

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        ''' <summary>Makes the check box the element at index, forwarding its CheckStateChanged event.</summary>
        Public Sub SetIndex(ByVal box As CheckBox, ByVal Index As Short)
            boxes(Index) = box
            AddHandler box.CheckStateChanged, AddressOf OnBoxCheckStateChanged
        End Sub

        ''' <summary>The check box registered at index.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Short) As CheckBox
            Get
                Return boxes(Index)
            End Get
        End Property

        Private Sub OnBoxCheckStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckStateChanged(sender, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
