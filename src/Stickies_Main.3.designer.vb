Partial Class Stickies_Main
    Inherits System.Windows.Forms.Form

End Class
