' Stand-in for the outside framework's binding source: a BindingSource over the rows of its
' business object's DataTable.
Namespace MicroFour.StrataFrame.Business
Public Class BusinessBindingSource
    Inherits BindingSource

    Private _businessObject As BusinessLayer

    Public Sub New(ByVal container As IContainer)
        MyBase.New(container)
    End Sub

    Public Property ParentForm As Form

    Public Property BusinessObject As BusinessLayer
        Get
            Return _businessObject
        End Get
        Set(ByVal value As BusinessLayer)
            _businessObject = value
            DataSource = value.CurrentDataTable
        End Set
    End Property
End Class
End Namespace
