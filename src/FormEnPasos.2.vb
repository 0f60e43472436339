Option Explicit On

Partial Public Class FormEnPasos
    Inherits System.Windows.Forms.Form

End Class
