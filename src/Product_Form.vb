''' <summary>
''' The products the sale screens sell: code, name and sell price. A new product starts without an
''' offer (Offer_Status "no", Offer_Value 0), as Offer_Form and Product_Sell_View expect.
''' </summary>
Public Class Product_Form

    Private Sub Product_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.MainDataSet.Product_Table.Columns("Offer_Status").DefaultValue = "no"
            Me.MainDataSet.Product_Table.Columns("Offer_Value").DefaultValue = 0D
            Me.MainDataSet.Product_Table.Columns("Sell_Price").DefaultValue = 0D
            Me.Product_TableTableAdapter.Fill(Me.MainDataSet.Product_Table)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Product_TableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Product_TableBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.Product_TableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
            MsgBox("Save Successfully!", MsgBoxStyle.Information, "Save")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
