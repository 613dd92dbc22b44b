' Stand-in: Form14 is absent. Form5 (verbs ending in "bo") only shows it: a plain empty form.
Public Class Form14
    Inherits System.Windows.Forms.Form
End Class
