''' <summary>
''' Windows form that records product purchases. On load it fills the product table, the purchase
''' table and the purchase view in a shared dataset. Its handlers add or remove purchase rows
''' through the purchase binding source, save them with the table adapter, then refill the view so
''' the grid shows the saved rows.
''' </summary>
Public Class Purchase_Form

    Private Sub Purchase_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Product_TableTableAdapter.Fill(Me.DataSet1.Product_Table)
        Me.Purchase_Product_TableTableAdapter.Fill(Me.DataSet1.Purchase_Product_Table)
        Me.Purchase_Product_ViewTableAdapter.Fill(Me.DataSet1.Purchase_Product_View)

    End Sub

    Private Sub Btn_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Remove.Click


        If PPIDTextBox1.Text = "" Then
            Exit Sub
        End If
        If Purchase_Product_ViewDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        Try
            ' Reloads the purchase table with only the row matching PPIDTextBox1, so RemoveCurrent
            ' deletes that row.
            Purchase_Product_TableTableAdapter.FillBy_PPID(Me.DataSet1.Purchase_Product_Table, PPIDTextBox1.Text)
            If MsgBox("Do you want to remove the current item?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Remove") = MsgBoxResult.Yes Then
                Purchase_Product_TableBindingSource.RemoveCurrent()

                ' Validate and EndEdit commit pending edits, so Update sends the deletion to the
                ' database.
                Me.Validate()
                Purchase_Product_TableBindingSource.EndEdit()
                Purchase_Product_TableTableAdapter.Update(Me.DataSet1.Purchase_Product_Table)
                ' The grid is bound to the view, which reflects the change only after this refill.
                Purchase_Product_ViewTableAdapter.Fill(Me.DataSet1.Purchase_Product_View)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Txt_Qty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Qty.TextChanged
        Try
            If IsNumeric(Txt_Qty.Text) Then

            Else
                ' Any non-numeric text, such as "5a", clears the whole box.
                Txt_Qty.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            If ProductIDTextBox.Text = "" Then
                Exit Sub
            End If

            If Txt_Qty.Text = "" Then
                MsgBox("Product Quantity is empty", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The text is converted for a numeric comparison, so "0" and "0.0" both stop here.
            If Txt_Qty.Text = 0 Then
                MsgBox("Product Quantity is empty", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            If IsNumeric(Txt_Qty.Text) Then

            Else
                MsgBox("Product Quantity: Input Numeric Value Only", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' AddNew makes the new row current, so the bound PP_ text boxes below fill that row.
            Purchase_Product_TableBindingSource.AddNew()
            PP_ProIDTextBox.Text = ProductIDTextBox.Text
            PP_QtyTextBox.Text = Txt_Qty.Text
            ' Stores today's date with no time part.
            PP_DateTextBox.Text = Date.Today

            Me.Validate()
            Purchase_Product_TableBindingSource.EndEdit()
            Purchase_Product_TableTableAdapter.Update(Me.DataSet1.Purchase_Product_Table)
            Purchase_Product_ViewTableAdapter.Fill(Me.DataSet1.Purchase_Product_View)
            MsgBox("Submit Successfully!", MsgBoxStyle.Information, "Save")

            ' The quantity is cleared only after a successful save.
            Txt_Qty.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


End Class
