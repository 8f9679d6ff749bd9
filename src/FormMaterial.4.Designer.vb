Partial Class FormMaterial
    Inherits System.Windows.Forms.Form

End Class
