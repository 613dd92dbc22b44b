' Stand-in: Form3 is absent. Form6 (page two, F9, quiz answers ending in "a" or "i"), Form2
' (nominals ending in "e/u") and Form4 (its first-declension form) only show it: a plain empty form.
Public Class Form3
    Inherits System.Windows.Forms.Form
End Class
