Partial Class mynotepad
    Inherits System.Windows.Forms.Form

End Class
