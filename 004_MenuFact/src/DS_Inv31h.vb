' Hooks the nested data table's ColumnChanging event, raised before each column value is stored;
' the empty handler leaves every proposed value unchanged.
Partial Public Class DS_Inv31h
    Partial Public Class Inv32MovDataTable
        Private Sub Inv32MovDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
        End Sub
    End Class
End Class
