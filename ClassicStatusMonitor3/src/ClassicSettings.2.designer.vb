Partial Class ClassicSettings
    Inherits System.Windows.Forms.Form

End Class
