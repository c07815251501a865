Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

End Class
