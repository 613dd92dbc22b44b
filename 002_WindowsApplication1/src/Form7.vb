' Form7 did not ship: the menu only shows it, so it is a plain empty form.
Public Class Form7
    Inherits System.Windows.Forms.Form
End Class
