''' <summary>
''' Loads the sales table into DataSet1 when the form opens, then deletes the current row after a
''' Yes/No prompt and saves it to the database; any exception is shown in a message box.
''' </summary>
Public Class Database_Form
    Private Sub Database_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Sales_TableTableAdapter.Fill(Me.DataSet1.Sales_Table)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            If MsgBox("You are sure!", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Remove") = vbYes Then
                Sales_TableBindingSource.RemoveCurrent()
                ' Validate and EndEdit commit unfinished edits first, so UpdateAll saves them
                ' along with the removal.
                Me.Validate()
                Me.Sales_TableBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataSet1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
