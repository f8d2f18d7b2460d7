Partial Class frmBattle
    Inherits System.Windows.Forms.Form

End Class
