Partial Class fQUARETRA12
    Inherits System.Windows.Forms.Form


End Class
