' Intercepts each pending column change on the orders table and singles out edits to the price
' column.
Partial Class DsXmlDbDemo
    Partial Class OrdersDataTable
        Private Sub OrdersDataTable_ColumnChanging(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' Only a change whose column name equals the price column's name enters this branch.
            If e.Column.ColumnName = PriceColumn.ColumnName Then
            End If
        End Sub

    End Class
End Class
