' Builds a line of text from a fixed prefix, a heading word, a description and a suffixed stem,
' and shows it in a message box titled "Future Passive Participle". All eighteen handlers share
' the event-handler signature and one layout. Each compares the Category field against six names
' (Nominative, Vocative, Locative, Ablative, Genitive and Dative), sets Heading to a literal and
' Detail to BaseValue plus an ending chosen for that handler and case, then displays the result.
' All state lives in six String fields, so Category, SelectedSubcategory, Description and
' BaseValue must hold values before a handler runs, and Detail, Heading and BaseValue carry over
' between calls. Handlers 13 to 18 add a separate SelectedSubcategory test that can replace Detail
' with a fixed word.
Partial Public Class Form11
    Inherits Form

    ''' <summary>
    ''' Appended after Description in the message and rebuilt as BaseValue plus an ending; because
    ''' it is a field, a call whose Category matches none of the six names shows the Detail left by
    ''' the previous call.
    ''' </summary>
    Private Detail As String
    ''' <summary>
    ''' Placed right after the "Punnare " prefix; like Detail, it keeps its last value when no
    ''' Category block matches.
    ''' </summary>
    Private Heading As String
    ''' <summary>
    ''' Chooses which block runs; the handlers only read it and compare it with = against six case
    ''' names, so any other text leaves Detail and Heading untouched.
    ''' </summary>
    Private Category As String
    ''' <summary>
    ''' In handlers 01 to 12 the value "Nominative" resets BaseValue inside the Nominative branch,
    ''' while in 13 to 18 it is tested on its own and swaps Detail for a fixed word.
    ''' </summary>
    Private SelectedSubcategory As String
    ''' <summary>
    ''' Inserted between Heading and Detail with no separator added, so any spacing must come from
    ''' this text itself.
    ''' </summary>
    Private Description As String
    ''' <summary>
    ''' Stem that each ending is appended to; handlers 01 to 12 overwrite it with "Punnatus" on the
    ''' Nominative/Nominative path, and that value stays for later calls of any handler.
    ''' </summary>
    Private BaseValue As String

    ''' <summary>
    ''' Example: Category "Nominative" with SelectedSubcategory "Nominative" sets BaseValue to
    ''' "Punnatus", Detail to "Punnatuster" and Heading to "Punnatu", so the box reads "Punnare
    ''' Punnatu", then Description, then "Punnatuster".
    ''' </summary>
    Private Sub ShowSummary01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' These are separate If statements rather than ElseIf, but because the six names differ,
        ' at most one of them can match a given Category.
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            ' Detail is built after the optional reset, so the reset stem is the one appended to;
            ' with any other SelectedSubcategory the existing BaseValue is kept.
            Detail = BaseValue + "ter"
            Heading = "Punnatu"
        End If

        ' Outside the Nominative branch BaseValue is used as it stands, which may still be
        ' "Punnatus" from an earlier Nominative call.
        If Category = "Vocative" Then
Detail = BaseValue + "te"
Heading = "Punnata"
End If

        If Category = "Locative" Then
Detail = BaseValue + "tus"
Heading = "Punnato"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "to"
Heading = "Punnato"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "tus"
Heading = "Punnatus"
End If
        If Category = "Dative" Then
Detail = BaseValue + "to"
Heading = "Punnato"
End If
        ' Joins prefix, Heading, Description and Detail in that order; the box offers only an OK
        ' button, and its return value is discarded.
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")
    End Sub
    ''' <summary>
    ''' Same layout as ShowSummary01 with different endings; for example, Category "Locative" with
    ''' BaseValue "Punnatus" gives Detail "Punnatusae" and Heading "Punnato".
    ''' </summary>
    Private Sub ShowSummary02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "a"
            Heading = "Punnatu"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "o"
Heading = "Punnata"
End If

        If Category = "Locative" Then
Detail = BaseValue + "ae"
Heading = "Punnato"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "a"
Heading = "Punnato"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "ae"
Heading = "Punnatus"
End If
        If Category = "Dative" Then
Detail = BaseValue + "o"
Heading = "Punnato"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub
    ''' <summary>
    ''' Locative and Genitive share the ending "trae" here, so only their Heading tells the two
    ''' cases apart.
    ''' </summary>
    Private Sub ShowSummary03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "ter"
            Heading = "Punnatu"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "tera"
Heading = "Punnata"
End If

        If Category = "Locative" Then
Detail = BaseValue + "trae"
Heading = "Punnato"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "tra"
Heading = "Punnato"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "trae"
Heading = "Punnatus"
End If
        If Category = "Dative" Then
Detail = BaseValue + "tro"
Heading = "Punnato"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Locative, Ablative and Dative all produce BaseValue + "o" with Heading "Punnato", so those
    ''' three Category values show identical messages.
    ''' </summary>
    Private Sub ShowSummary04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "a"
            Heading = "Punnatu"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "um"
Heading = "Punnata"
End If

        If Category = "Locative" Then
Detail = BaseValue + "o"
Heading = "Punnato"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "o"
Heading = "Punnato"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "i"
Heading = "Punnatus"
End If
        If Category = "Dative" Then
Detail = BaseValue + "o"
Heading = "Punnato"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub

    ''' <summary>
    ''' Vocative, Ablative, Genitive and Dative all append "tra", so among them only Heading varies,
    ''' and Ablative and Dative give the same message.
    ''' </summary>
    Private Sub ShowSummary05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "ter"
            Heading = "Punnatu"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "tra"
Heading = "Punnata"
End If

        If Category = "Locative" Then
Detail = BaseValue + "trum"
Heading = "Punnato"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "tra"
Heading = "Punnato"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "tra"
Heading = "Punnatus"
End If
        If Category = "Dative" Then
Detail = BaseValue + "tra"
Heading = "Punnato"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Example: BaseValue "Punnatus" with Category "Genitive" yields Detail "Punnatusorum" and
    ''' Heading "Punnatus".
    ''' </summary>
    Private Sub ShowSummary06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "a"
            Heading = "Punnatu"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "i"
Heading = "Punnata"
End If

        If Category = "Locative" Then
Detail = BaseValue + "is"
Heading = "Punnato"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "ibus"
Heading = "Punnato"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "orum"
Heading = "Punnatus"
End If
        If Category = "Dative" Then
Detail = BaseValue + "is"
Heading = "Punnato"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub

    ''' <summary>
    ''' From here through ShowSummary12 the headings become "Punnati", "Punnatrices" and
    ''' "Punnatici", with "Punnatici" shared by Locative, Ablative, Genitive and Dative.
    ''' </summary>
    Private Sub ShowSummary07(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "ter"
            Heading = "Punnati"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "trix"
Heading = "Punnatrices"
End If

        If Category = "Locative" Then
Detail = BaseValue + "tricibus"
Heading = "Punnatici"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "trices"
Heading = "Punnatici"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "tricium"
Heading = "Punnatici"
End If
        If Category = "Dative" Then
Detail = BaseValue + "tricibus"
Heading = "Punnatici"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Locative, Ablative and Genitive give the same message; Vocative differs from them only in
    ''' Heading, and Dative only in its ending "i".
    ''' </summary>
    Private Sub ShowSummary08(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "x"
            Heading = "Punnati"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "is"
Heading = "Punnatrices"
End If

        If Category = "Locative" Then
Detail = BaseValue + "is"
Heading = "Punnatici"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "is"
Heading = "Punnatici"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "is"
Heading = "Punnatici"
End If
        If Category = "Dative" Then
Detail = BaseValue + "i"
Heading = "Punnatici"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Example: BaseValue "Punnatus" with Category "Genitive" gives Detail "Punnatuscium" and
    ''' Heading "Punnatici".
    ''' </summary>
    Private Sub ShowSummary09(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "x"
            Heading = "Punnati"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "cis"
Heading = "Punnatrices"
End If

        If Category = "Locative" Then
Detail = BaseValue + "cibus"
Heading = "Punnatici"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "cibus"
Heading = "Punnatici"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "cium"
Heading = "Punnatici"
End If
        If Category = "Dative" Then
Detail = BaseValue + "cibus"
Heading = "Punnatici"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Each ending here starts with "y", so whenever a Category matches, Detail is BaseValue
    ''' followed by a "y" form.
    ''' </summary>
    Private Sub ShowSummary10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "ys"
            Heading = "Punnati"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "yos"
Heading = "Punnatrices"
End If

        If Category = "Locative" Then
Detail = BaseValue + "yis"
Heading = "Punnatici"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "yis"
Heading = "Punnatici"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "yis"
Heading = "Punnatici"
End If
        If Category = "Dative" Then
Detail = BaseValue + "yi"
Heading = "Punnatici"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Uses the same Locative, Ablative, Genitive and Dative endings as ShowSummary04; the two
    ''' handlers differ in Heading and in their Nominative and Vocative endings.
    ''' </summary>
    Private Sub ShowSummary11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "um"
            Heading = "Punnati"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "a"
Heading = "Punnatrices"
End If

        If Category = "Locative" Then
Detail = BaseValue + "o"
Heading = "Punnatici"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "o"
Heading = "Punnatici"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "i"
Heading = "Punnatici"
End If
        If Category = "Dative" Then
Detail = BaseValue + "o"
Heading = "Punnatici"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Example: Category "Dative" with BaseValue "Punnatus" shows Detail "Punnatusuro"; Locative
    ''' and Ablative produce the same message.
    ''' </summary>
    Private Sub ShowSummary12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            If SelectedSubcategory = "Nominative" Then
                BaseValue = "Punnatus"
            End If
            Detail = BaseValue + "urus"
            Heading = "Punnati"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "ura"
Heading = "Punnatrices"
End If

        If Category = "Locative" Then
Detail = BaseValue + "uro"
Heading = "Punnatici"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "uro"
Heading = "Punnatici"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "uri"
Heading = "Punnatici"
End If
        If Category = "Dative" Then
Detail = BaseValue + "uro"
Heading = "Punnatici"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' This handler and the five after it never change BaseValue, and their SelectedSubcategory
    ''' test stands apart from the Category tests, so the steps run top to bottom and the last
    ''' matching assignment wins.
    ''' </summary>
    Private Sub ShowSummary13(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            ' Example: Category "Nominative" with BaseValue "Punnatus" first sets Detail to
            ' "Punnatusrus"; if SelectedSubcategory is also "Nominative", the next block replaces
            ' it with "Punnandus".
            Detail = BaseValue + "rus"
            Heading = "Punnatrus"
        End If

        ' Checked for every Category, not only Nominative. With Category "Vocative", this block
        ' runs first and the Vocative block then overwrites Detail and Heading, so the fixed word
        ' survives only for Nominative or an unmatched Category.
        If SelectedSubcategory = "Nominative" Then
            Detail = "Punnandus"
            Heading = "Punnatrus"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "ra"
Heading = "Punnaturae"
End If

        If Category = "Locative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturo"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturo"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "i"
Heading = "Punnaturi"
End If
        If Category = "Dative" Then
Detail = BaseValue + "o"
Heading = "Punnaturo"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Same order of steps as ShowSummary13; here the subcategory word is "Puandum", and Locative,
    ''' Ablative, Genitive and Dative all append "rae".
    ''' </summary>
    Private Sub ShowSummary14(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            Detail = BaseValue + "ra"
            Heading = "Punnatrus"
        End If

        If SelectedSubcategory = "Nominative" Then
            Detail = "Puandum"
            Heading = "Punnatrus"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "rum"
Heading = "Punnaturae"
End If

        If Category = "Locative" Then
Detail = BaseValue + "rae"
Heading = "Punnaturo"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "rae"
Heading = "Punnaturo"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "rae"
Heading = "Punnaturi"
End If
        If Category = "Dative" Then
Detail = BaseValue + "rae"
Heading = "Punnaturo"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Locative, Ablative and Dative append "ro" with Heading "Punnaturo" and so give the same
    ''' message.
    ''' </summary>
    Private Sub ShowSummary15(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            Detail = BaseValue + "rum"
            Heading = "Punnatrus"
        End If

        If SelectedSubcategory = "Nominative" Then
            Detail = "Puandum"
            Heading = "Punnatrus"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "ra"
Heading = "Punnaturae"
End If

        If Category = "Locative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturo"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturo"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "ri"
Heading = "Punnaturi"
End If
        If Category = "Dative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturo"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Locative and Dative both produce BaseValue + "rus", the same Detail the Nominative block
    ''' builds, but with Heading "Punnaturo" instead of "Punnatrus".
    ''' </summary>
    Private Sub ShowSummary16(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            Detail = BaseValue + "rus"
            Heading = "Punnatrus"
        End If

        If SelectedSubcategory = "Nominative" Then
            Detail = "Puandus"
            Heading = "Punnatrus"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "rum"
Heading = "Punnaturae"
End If

        If Category = "Locative" Then
Detail = BaseValue + "rus"
Heading = "Punnaturo"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "ri"
Heading = "Punnaturo"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "ro"
Heading = "Punnaturi"
End If
        If Category = "Dative" Then
Detail = BaseValue + "rus"
Heading = "Punnaturo"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Matches ShowSummary15 for Vocative through Dative; the two differ only in the Nominative
    ''' ending ("ra" against "rum") and the subcategory word "Puanda".
    ''' </summary>
    Private Sub ShowSummary17(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            Detail = BaseValue + "ra"
            Heading = "Punnatrus"
        End If

        If SelectedSubcategory = "Nominative" Then
            Detail = "Puanda"
            Heading = "Punnatrus"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "ra"
Heading = "Punnaturae"
End If

        If Category = "Locative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturo"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturo"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "ri"
Heading = "Punnaturi"
End If
        If Category = "Dative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturo"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


    ''' <summary>
    ''' Example: Category "Dative" with BaseValue "Punnatus" gives Detail "Punnatusras" and Heading
    ''' "Punnaturo", overwriting whatever the subcategory block set.
    ''' </summary>
    Private Sub ShowSummary18(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = "Nominative" Then
            Detail = BaseValue + "rum"
            Heading = "Punnatrus"
        End If

        If SelectedSubcategory = "Nominative" Then
            Detail = "Puandum"
            Heading = "Punnatrus"
        End If

        If Category = "Vocative" Then
Detail = BaseValue + "ro"
Heading = "Punnaturae"
End If

        If Category = "Locative" Then
Detail = BaseValue + "rum"
Heading = "Punnaturo"
End If
        If Category = "Ablative" Then
Detail = BaseValue + "rum"
Heading = "Punnaturo"
End If
        If Category = "Genitive" Then
Detail = BaseValue + "rum"
Heading = "Punnaturi"
End If
        If Category = "Dative" Then
Detail = BaseValue + "ras"
Heading = "Punnaturo"
End If
        MsgBox("Punnare " + Heading + Description + Detail, MsgBoxStyle.OkOnly, "Future Passive Participle")

    End Sub


End Class
