Partial Class CT424_Utility
    Inherits System.Windows.Forms.Form

End Class
