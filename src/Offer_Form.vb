''' <summary>
''' Puts products on offer with a discount and takes them off again, working on two tables:
''' Product_Offer_no holds products without an offer and Product_Offer_yes holds those with one. The
''' checked list is built by walking the no-offer binding source from its first row and reading the
''' name shown in the bound text box at each step. Changes are written through text boxes bound to
''' the current row and saved. Both tables are then refilled and the list rebuilt, so each product
''' appears under its new status.
''' </summary>
Public Class Offer_Form

    Private Sub Offer_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Product_Offer_yesTableAdapter.Fill(Me.MainDataSet.Product_Offer_yes)
        Me.Product_Offer_noTableAdapter.Fill(Me.MainDataSet.Product_Offer_no)
        Product_Offer_noBindingSource.MoveFirst()
        Dim sI1 As Integer
        ' Each MoveNext changes the current row, so the bound Product_NameTextBox shows the next
        ' name; three no-offer rows add three names in table order.
        For sI1 = 0 To Product_Offer_noBindingSource.Count - 1
            CheckedListBox1.Items.Add(Product_NameTextBox.Text)
            Product_Offer_noBindingSource.MoveNext()
        Next
    End Sub

    Private Sub Product_Offer_noBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Product_Offer_noBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MainDataSet)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If ProductIDTextBox.Text = "" Then
            MsgBox("No item on list!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        If TextBox1.Text = "" Then
            MsgBox("Discount Value is empty!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        If TextBox1.Text = "0" Then
            MsgBox("Discount Value is 0!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        If IsNumeric(TextBox1.Text) = True Then
        Else
            MsgBox("Discount Value: input numeric text only!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        Dim I1 As Integer
        For I1 = 0 To CheckedListBox1.CheckedItems.Count - 1
            ' Refilling with the rows matching the checked name makes the first match the current
            ' row, so the bound boxes below edit that product; the list is cleared only after the
            ' loop, so the checked items stay readable.
            Product_Offer_noTableAdapter.FillBy_Find_Product(MainDataSet.Product_Offer_no, CStr(CheckedListBox1.CheckedItems(I1)))
            Offer_StatusTextBox.Text = "yes"
            Offer_ValueTextBox.Text = TextBox1.Text

            Me.Validate()
            Me.Product_Offer_noBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MainDataSet)
        Next
        ' Refilling moves the updated products out of the no-offer table before the list is
        ' rebuilt.
        Product_Offer_yesTableAdapter.Fill(Me.MainDataSet.Product_Offer_yes)
        Product_Offer_noTableAdapter.Fill(Me.MainDataSet.Product_Offer_no)
        CheckedListBox1.Items.Clear()
        Product_Offer_noBindingSource.MoveFirst()
        Dim sI1 As Integer
        For sI1 = 0 To Product_Offer_noBindingSource.Count - 1
            CheckedListBox1.Items.Add(Product_NameTextBox.Text)
            Product_Offer_noBindingSource.MoveNext()
        Next
        TextBox1.Text = ""

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ProductIDTextBox1.Text = "" Then
            MsgBox("No item on list!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            ' Only the current Product_Offer_yes row is edited, and only that table is saved
            ' before both are refilled.
            Offer_StatusTextBox1.Text = "no"
            Offer_ValueTextBox1.Text = "0"
            Me.Validate()
            Me.Product_Offer_yesBindingSource.EndEdit()
            Me.Product_Offer_yesTableAdapter.Update(Me.MainDataSet.Product_Offer_yes)
            Product_Offer_yesTableAdapter.Fill(Me.MainDataSet.Product_Offer_yes)
            Product_Offer_noTableAdapter.Fill(Me.MainDataSet.Product_Offer_no)
            CheckedListBox1.Items.Clear()
            Product_Offer_noBindingSource.MoveFirst()
            Dim sI1 As Integer
            For sI1 = 0 To Product_Offer_noBindingSource.Count - 1
                CheckedListBox1.Items.Add(Product_NameTextBox.Text)
                Product_Offer_noBindingSource.MoveNext()
            Next

        End If

    End Sub
End Class
