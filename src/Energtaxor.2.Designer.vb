Partial Class Energtaxor
    Inherits System.Windows.Forms.Form

End Class
