''' <summary>
''' A BindingSource over the child rows, by a relation, of another BindingSource's current row:
''' for the relations that hang below a relation (a student behavior's goals, objectives and
''' interventions), which Mono's BindingSource loses, or fails on while its parent moves, and for
''' those below a table that was empty when it was bound (a behavior's goals, objectives and
''' interventions), whose rows Mono's BindingSource then shows without their columns. This one
''' follows the parent's current row itself.
''' </summary>
Public Class RelationBindingSource
    Inherits BindingSource

    Private _parent As BindingSource
    Private _relation As DataRelation

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    Public Sub Follow(ByVal parent As BindingSource, ByVal relation As DataRelation)
        _parent = parent
        _relation = relation
        AddHandler parent.CurrentChanged, AddressOf ParentCurrentChanged
        ParentCurrentChanged(parent, EventArgs.Empty)
    End Sub

    Private Sub ParentCurrentChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim parentRow As DataRowView = TryCast(_parent.Current, DataRowView)
        If parentRow IsNot Nothing AndAlso parentRow.Row.RowState <> DataRowState.Detached Then
            DataSource = parentRow.CreateChildView(_relation)
        Else
            DataSource = New DataView(_relation.ChildTable, "1 = 0", "", DataViewRowState.CurrentRows)
        End If
    End Sub
End Class
