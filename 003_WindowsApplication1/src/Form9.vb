' Stand-in: Form9 is absent. Form6 ("Notes on Declensions") and Form5 (verbs ending in "eo")
' only show it: a plain empty form.
Public Class Form9
    Inherits System.Windows.Forms.Form
End Class
