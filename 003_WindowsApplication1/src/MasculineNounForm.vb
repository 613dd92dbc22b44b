' Stand-in: MasculineNounForm is absent. Form4 (nouns ending in "us") only shows it: a plain
' empty form.
Public Class MasculineNounForm
    Inherits System.Windows.Forms.Form
End Class
