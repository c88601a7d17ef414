Partial Class CustomControl1
    Inherits Control

End Class
