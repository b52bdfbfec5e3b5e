Partial Class InputForm
    Inherits System.Windows.Forms.Form

End Class
