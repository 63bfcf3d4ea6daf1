' Stand-in for VB6.LabelArray of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
' which is not to be had here: a control array of labels that indexes them, gives a label's index back
' and raises MouseDown for a click on any of them, with that label as sender.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_Labels As New Dictionary(Of Short, Label)

        Public Event MouseDown As MouseEventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As Label
            Get
                Return m_Labels(index)
            End Get
        End Property

        Public Sub SetIndex(ByVal label As Label, ByVal index As Short)
            m_Labels(index) = label
            AddHandler label.MouseDown, AddressOf Label_MouseDown
        End Sub

        Public Function GetIndex(ByVal label As Label) As Short
            Return m_Labels.First(Function(entry) entry.Value Is label).Key
        End Function

        Private Sub Label_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent MouseDown(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
