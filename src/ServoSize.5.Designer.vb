Partial Class ServoSize
    Inherits System.Windows.Forms.Form

End Class
