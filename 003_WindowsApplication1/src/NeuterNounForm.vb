' Stand-in: NeuterNounForm is absent. Form4 (nouns ending in "um") only shows it: a plain
' empty form.
Public Class NeuterNounForm
    Inherits System.Windows.Forms.Form
End Class
