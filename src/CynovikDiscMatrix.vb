' Adds to the nested DiscountMatrixDataTable partial class two handlers, attached through Handles
' Me, for its own row-changing and initialization events.
Partial Class CynovikDiscMatrix
    Partial Class DiscountMatrixDataTable

        ''' <summary>
        ''' Raised as a DiscountMatrix row is about to change, before the change is applied.
        ''' </summary>
        Private Sub DiscountMatrixDataTable_DiscountMatrixRowChanging(ByVal sender As System.Object, ByVal e As DiscountMatrixRowChangeEvent) Handles Me.DiscountMatrixRowChanging

        End Sub

        ''' <summary>
        ''' DataTable raises Initialized when EndInit completes.
        ''' </summary>
        Private Sub DiscountMatrixDataTable_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

        End Sub

    End Class
End Class
