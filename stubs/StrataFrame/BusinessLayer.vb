' Stand-in for the outside framework's business-object base class: a component that holds one
' DataTable and fills it in place from a database command, so that bindings made before the fill
' show the rows.
Namespace MicroFour.StrataFrame.Business
Public Class BusinessLayer
    Inherits Component

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Property ParentContainer As ContainerControl
    Public Property SynchronizingObject As ISynchronizeInvoke
    Public ReadOnly Property CurrentDataTable As New DataTable()

    Protected Sub FillDataTable(ByVal command As System.Data.Common.DbCommand)
        Using reader = command.ExecuteReader()
            CurrentDataTable.Clear()
            CurrentDataTable.Load(reader)
        End Using
    End Sub
End Class
End Namespace
