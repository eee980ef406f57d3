' Stand-in for DevExpress.Data.RealTimeSource (DevExpress WinForms suite): hands a grid the rows of the data source
' it wraps, so that the grid follows the source's changes.

Namespace DevExpress.Data

    Public Class RealTimeSource
        Inherits Component
        Implements IListSource

        Public Property DataSource As Object

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property

        Public Function GetList() As IList Implements IListSource.GetList
            Return TryCast(ListBindingHelper.GetList(DataSource), IList)
        End Function
    End Class
End Namespace
