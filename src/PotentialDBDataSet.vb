' Hooks the IdolPotential table's row-changing event through a handler that leaves each proposed
' change untouched.
Partial Class PotentialDBDataSet
    Partial Class IdolPotentialDataTable

        Private Sub IdolPotentialDataTable_IdolPotentialRowChanging(ByVal sender As System.Object, ByVal e As IdolPotentialRowChangeEvent) Handles Me.IdolPotentialRowChanging

        End Sub

    End Class
End Class
