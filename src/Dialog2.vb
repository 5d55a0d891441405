'Plain window; no control of the menu opens it yet.
Public Class Dialog2
    Inherits System.Windows.Forms.Form
End Class
