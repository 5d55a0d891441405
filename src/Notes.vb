'Plain window; no control of the menu opens it yet.
Public Class Notes
    Inherits System.Windows.Forms.Form
End Class
