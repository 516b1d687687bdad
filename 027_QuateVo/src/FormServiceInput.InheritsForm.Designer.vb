Partial Class FormServiceInput
    Inherits System.Windows.Forms.Form

End Class
