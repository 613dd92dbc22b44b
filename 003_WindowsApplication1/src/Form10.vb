' Stand-in: Form10 is absent. Form5 (verbs ending in "o") only shows it: a plain empty form.
Public Class Form10
    Inherits System.Windows.Forms.Form
End Class
