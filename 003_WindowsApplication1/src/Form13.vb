' Stand-in: Form13 is absent. Form5 (verbs ending in "ao") only shows it: a plain empty form.
Public Class Form13
    Inherits System.Windows.Forms.Form
End Class
