' Form7 did not ship: the menu and the special-entry routes of Form1, 2, 3, 4 and 6 only show it, so it is a plain empty form.
Public Class Form7
    Inherits System.Windows.Forms.Form
End Class
