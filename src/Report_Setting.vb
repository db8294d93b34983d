''' <summary>
''' Lets the user pick a title font and type sizes, then applies them on save to a preview panel,
''' the title label and the info label below it. The width and height handlers reset non-numeric
''' text to 0, so the Val calls in Save read a number.
''' </summary>
Public Class Report_Setting

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FontDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Txt_Title_Font_Name.Text = FontDialog1.Font.Name
            ' The font size is a Single and is converted to text implicitly.
            Txt_Title_Font_Size.Text = FontDialog1.Font.Size
        End If
    End Sub

    Private Sub Btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Save.Click
        '-------- Doc Doc Preveiw SETTING --------

        Panel1.Size = New Point(Val(Txt_Doc_Width.Text), Panel1.Size.Height)

        '----*****HEADER INFO
        Lbl_Title.Size = New Point(Val(Txt_Title_Width.Text), Val(Txt_Title_Height.Text))
        ' An empty or non-numeric size keeps the title's current size.
        Lbl_Title.Font = New Font(Txt_Title_Font_Name.Text, If(Val(Txt_Title_Font_Size.Text) > 0, Val(Txt_Title_Font_Size.Text), Lbl_Title.Font.Size))

        '-- info
        Lbl_Cont_Info.Size = New Point(Val(Txt_Title_Width.Text), Val(TextBox1.Text))
        ' The info label goes 10 pixels below the title's new height, so this must follow the
        ' title sizing: a height of 40 gives y = 50.
        Lbl_Cont_Info.Location = New Point(9, Lbl_Title.Size.Height + 10)

    End Sub

    Private Sub Txt_Title_Width_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Title_Width.TextChanged
        If Not IsNumeric(Txt_Title_Width.Text) Then
            ' Setting "0" raises TextChanged again, but "0" is numeric, so this does not loop.
            ' Clearing the box also turns it into 0.
            Txt_Title_Width.Text = 0
        End If
    End Sub

    Private Sub Txt_Title_Height_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Title_Height.TextChanged
        If Not IsNumeric(Txt_Title_Height.Text) Then
            Txt_Title_Height.Text = 0
        End If
    End Sub
End Class
