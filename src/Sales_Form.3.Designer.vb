Partial Class Sales_Form
    Inherits System.Windows.Forms.Form

End Class
