Partial Class FRM09_RAPOR
    Inherits System.Windows.Forms.Form

End Class
