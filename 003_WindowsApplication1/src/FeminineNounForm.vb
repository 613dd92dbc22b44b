' Stand-in: FeminineNounForm is absent. Form4 (nouns ending in "en") only shows it: a plain
' empty form.
Public Class FeminineNounForm
    Inherits System.Windows.Forms.Form
End Class
