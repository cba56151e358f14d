''' <summary>
''' Fills one shared dataset with employees, customers and orders when the form loads, and on save
''' pushes pending order edits back through the table adapter manager.
''' </summary>
Public Class Form1

    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the in-progress row edit so UpdateAll sees it as a pending change.
        Me.OrdersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.NorthwindCEDataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.EmployeesTableAdapter.Fill(Me.NorthwindCEDataSet.Employees)
        Me.CustomersTableAdapter.Fill(Me.NorthwindCEDataSet.Customers)
        Me.OrdersTableAdapter.Fill(Me.NorthwindCEDataSet.Orders)

    End Sub
End Class
