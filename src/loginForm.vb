Public Class loginForm
    Inherits System.Windows.Forms.Form
End Class
