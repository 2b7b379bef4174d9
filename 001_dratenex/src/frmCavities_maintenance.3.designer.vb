Partial Class frmCavities_maintenance
    Inherits System.Windows.Forms.Form

End Class
