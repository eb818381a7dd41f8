' Stand-in for ButtonArray of the VB6 compatibility library, which Mono doesn't have: it keeps
' the index of each button given to SetIndex and raises Click, with that button as sender,
' whenever one of them is clicked.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class ButtonArray
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Event Click As EventHandler

        Private ReadOnly m_Indexes As New Dictionary(Of Button, Short)

        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Button As Button, ByVal Index As Short)
            If Not m_Indexes.ContainsKey(Button) Then AddHandler Button.Click, AddressOf Button_Click
            m_Indexes(Button) = Index
        End Sub

        Public Function GetIndex(ByVal Button As Button) As Short
            Return m_Indexes(Button)
        End Function

        Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
