Partial Class Temp_Inv_Form
    Inherits System.Windows.Forms.Form

End Class
