' Stops a departure date being set on an edited row whose permission level is above zero.
Partial Class Ds人事

    Partial Class X01人事DataTable

        ''' <summary>
        ''' Runs on ColumnChanging, before the new value is stored.
        ''' </summary>
        Private Sub X01人事DataTable_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            '這解決三種形況:
            '1.未改權限等級: 離職日期 此時等級權限需為0,否則不會改離職日期
            '2.新增時離職日期 此時等級權限需為未解除帳號會跳錯,實用於第一次建立帳號時已經離職.
            ' OK! 若是在新增時已有離職日期,則當建立使用者會出現權限不足
            '3. 刪除離職日期(不可能)
            If e.Column.ColumnName = Me.離職日期Column.ColumnName Then
                ' Rows in any other state skip the check.
                If e.Row.RowState = DataRowState.Modified Then
                    If e.Row.Item(Me.權限Column) > 0 Then
                        If Not IsDBNull(e.ProposedValue) Then
                            ' Reverts all the row's pending edits, not only this column, before
                            ' throwing.
                            e.Row.RejectChanges()
                            Throw New System.ApplicationException("權限等級未解除，無法設為離職")
                        End If
                    End If
                End If
            End If
        End Sub

    End Class

End Class
