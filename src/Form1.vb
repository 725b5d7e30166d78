' Builds the form's controls, then calls FillTop100 on CustomersBO1 and CustomersBO2.
Namespace GridTest
Public Class Form1

    Public Sub New()
        InitializeComponent()
        CustomersBO1.FillTop100()
        CustomersBO2.FillTop100()
    End Sub

End Class
End Namespace
