' Receives a data-table column change event and checks by name whether the column involved is the
' selected-port column.
Partial Class dsInstruments


    Partial Class dtCustomDataTable

        Private Sub OnPortColumnChanging(sender As System.Object, e As System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.cmbSelectedPortColumn.ColumnName) Then
            End If
        End Sub
    End Class

End Class
