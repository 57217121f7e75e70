Partial Class SearchStars_Dialog
    Inherits System.Windows.Forms.Form

End Class
