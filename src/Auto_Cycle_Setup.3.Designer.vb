Partial Class Auto_Cycle_Setup
    Inherits System.Windows.Forms.Form

End Class
