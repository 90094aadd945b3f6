Partial Class StakeSaver
    Inherits System.Windows.Forms.Form

End Class
