Imports System.Data

Public Class frmDatabaseManager

    Private Sub btnExecuteQuery_Click(sender As Object, e As EventArgs) Handles btnExecuteQuery.Click
        Dim query As String = txtQueryBox.Text
        ' Blank input stops here, and the grid keeps its previous result.
        If String.IsNullOrWhiteSpace(query) Then
            lblStatus.Text = "يرجى إدخال استعلام SQL."
            lblStatus.ForeColor = Color.Red
            Exit Sub
        End If

        ' Query errors are caught below and shown in the status line instead of being raised from
        ' the handler.
        Try
            ' Execute the multi-query and get the list of DataTables
            Dim results As List(Of DataTable) = DatabaseManager.ExecuteMultiQuery(query)

            ' Check if there are any results to display
            If results.Count > 0 Then
                ' Display the first DataTable in the DataGridView
                DataGridResult.DataSource = results(0)

                ' Show a status message indicating the number of results
                lblStatus.Text = String.Format("تم تنفيذ الاستعلام بنجاح. عدد النتائج: {0}", results.Count)
            Else
                ' If no results, clear the DataGridView and show success message
                DataGridResult.DataSource = Nothing
                lblStatus.Text = "تم تنفيذ الاستعلام بنجاح. لا توجد بيانات لعرضها."
            End If

            ' Reached only when the query returned without throwing.
            lblStatus.ForeColor = Color.Green
        Catch ex As Exception
            ' Display error message in case of exception
            lblStatus.Text = String.Format("خطأ: {0}", ex.Message)
            lblStatus.ForeColor = Color.Red
        End Try
    End Sub

    Private Sub lblStatus_Click(sender As Object, e As EventArgs) Handles lblStatus.Click
        ' Clipboard.SetText rejects an empty string, so clicking the label before any query has
        ' run shows the error box.
        Try
            ' Copy the text of lblStatus to the clipboard
            Clipboard.SetText(lblStatus.Text)
        Catch ex As Exception
            ' Handle any errors that might occur while copying to clipboard
            MessageBox.Show("حدث خطأ أثناء النسخ: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
