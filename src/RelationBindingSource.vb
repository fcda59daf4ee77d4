Imports System.ComponentModel

''' <summary>
''' A BindingSource over a relation of another BindingSource's current row, for the relations
''' that hang below a relation. Mono's BindingSource drops such a DataMember whenever its parent
''' has no current row (as when there are no students); this one takes it up again as soon as the
''' parent's rows offer the relation once more.
''' </summary>
Public Class RelationBindingSource
    Inherits BindingSource

    Private _relation As String = ""

    Public Sub New(ByVal container As IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub OnDataMemberChanged(ByVal e As EventArgs)
        If DataMember <> "" Then _relation = DataMember
        MyBase.OnDataMemberChanged(e)
    End Sub

    Protected Overrides Sub OnListChanged(ByVal e As ListChangedEventArgs)
        If DataMember = "" AndAlso _relation <> "" AndAlso DataSource IsNot Nothing AndAlso _
                ListBindingHelper.GetListItemProperties(DataSource).Find(_relation, False) IsNot Nothing Then
            DataMember = _relation
        Else
            MyBase.OnListChanged(e)
        End If
    End Sub
End Class
