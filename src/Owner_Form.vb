' Loads the Owner_Table rows of DataSet1 when the form opens, lets the user pick a file whose path
' fills TextBox1 and shows as the logo image, and saves edits back through the table adapter
' manager. Each step reports errors in a message box instead of letting them propagate.
Imports System.IO

Public Class Owner_Form

    Private Sub Owner_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Owner_TableTableAdapter.Fill(Me.DataSet1.Owner_Table)

        Catch mye As Exception
            MessageBox.Show(mye.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim myStream As Stream = Nothing
        OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"

        ' FilterIndex is 1-based, so 2 preselects "All files".
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                ' The stream only confirms the file can be opened; the picture box reads the image
                ' itself from the path.
                myStream = OpenFileDialog1.OpenFile()
                If (myStream IsNot Nothing) Then
                    TextBox1.Text = OpenFileDialog1.FileName
                    OW_LogoPictureBox.ImageLocation = OpenFileDialog1.FileName
                End If
            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' An empty OW_Ins_NameTextBox skips the save silently, with no message.
            If OW_Ins_NameTextBox.Text = "" Then
                Return
            Else
                ' Validate and EndEdit commit values still pending in bound controls to the row,
                ' so UpdateAll writes the latest edit.
                Me.Validate()
                Me.Owner_TableBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DataSet1)

                MsgBox("Save Successfully!", vbInformation, "Save")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
