''' <summary>Form4, the third-declension nouns, reached from the start form's third page button.</summary>
Public Class Form4Tests
    ''' <summary>
    ''' Button1 to Button12 in expected order. The first six pair the third word in its singular
    ''' (rosa), and the last six pair it in its plural (rosae).
    ''' </summary>
    Private Shared ReadOnly Cases As String() = {"Button1", "Button2", "Button3", "Button4", "Button5", "Button6",
                                                 "Button7", "Button8", "Button9", "Button10", "Button11", "Button12"}

    ''' <summary>The word and the stem plus ending that a case message ends with.</summary>
    Private Shared Function Tail(message As String) As String
        ' Splits on CRLF and keeps the fourth and fifth lines, stripping the recap label from the
        ' fourth. A message with fewer than five lines throws IndexOutOfRangeException.
        Dim lines = message.Split({vbCrLf}, StringSplitOptions.None)
        Return lines(3).Replace("Basic Information Recap:", "") & "|" & lines(4)
    End Function

    <Fact>
    Sub PictureClickWithAllNounsShowsTheCaseButtonsAndEachShowsItsForm()
        OnUi(Sub()
                 Dim f = Reach("PageThreeButton")
                 ' With pater and patris, every case builds on patr, which is patris without its
                 ' last two letters. Only the ending varies: er, r, Am or nothing.
                 Fill(f, "TextBox1", "pater", "TextBox2", "patris", "TextBox3", "rosa")
                 Assert.Equal({"You Entered a Correct Noun!" & vbCrLf & "Read Directions"}, Boxes(f, "PictureBox1"))
                 Assert.False(Find(f, "Panel2").Visible)
                 Assert.Equal({"rosa|pater", "rosa|patror", "rosa|patrr", "rosa|patrr", "rosa|patrr", "rosa|patrr",
                               "rosae|patrAm", "rosae|patr", "rosae|patr", "rosae|patrAm", "rosae|patr", "rosae|patr"},
                              Cases.Select(Function(b) Tail(Boxes(f, b).Single())))
             End Sub)
    End Sub

    ''' <summary>
    ''' Only Button2 and Button8 are read. A first word ending in er gives patror, while amor gives
    ''' amor unchanged. The rex row shows no message at all, so the join is empty.
    ''' </summary>
    <Theory>
    <InlineData("pater", "patris", "flos", "flos|patror,flosae|patr")>
    <InlineData("amor", "amoris", "rosa", "rosa|amor,rosae|amor")>
    <InlineData("rex", "regis", "rosa", "")>
    Sub FirstWordEndingDecidesTheCaseForms(first As String, second As String, third As String, expected As String)
        OnUi(Sub()
                 Dim f = Reach("PageThreeButton")
                 Fill(f, "TextBox1", first, "TextBox2", second, "TextBox3", third)
                 Boxes(f, "F5")
                 Assert.Equal(expected, String.Join(",", {"Button2", "Button8"}.SelectMany(Function(b) Boxes(f, b)).Select(AddressOf Tail)))
             End Sub)
    End Sub

    <Fact>
    Sub EachEmptyBoxIsNamedAndTheButtonsStayHidden()
        OnUi(Sub()
                 Dim f = Reach("PageThreeButton")
                 ' With all three boxes empty, F5 warns about each word box in turn.
                 Assert.Equal({"First", "Second", "Third"}.Select(Function(b) "Make sure to have something on the " & b & " Word Box?"), Boxes(f, "F5"))
                 Assert.True(Find(f, "Panel2").Visible)
             End Sub)
    End Sub

    ''' <summary>
    ''' The second word's ending picks the form: us masculine, en feminine, a or ae the first
    ''' declension, um neuter. Each row also expects its message.
    ''' </summary>
    <Theory>
    <InlineData("dominus", "MasculineNounForm", "Masculine Noun")>
    <InlineData("nomen", "FeminineNounForm", "Feminine Noun")>
    <InlineData("rosa", "Form3", "1st Declension Noun")>
    <InlineData("rosae", "Form3", "1st Declension Noun")>
    <InlineData("templum", "NeuterNounForm", "Neuter Noun")>
    Sub SecondWordEndingRoutesToItsNounForm(second As String, screen As String, message As String)
        OnUi(Sub()
                 Dim f = Reach("PageThreeButton")
                 Fill(f, "TextBox1", "pater", "TextBox2", second, "TextBox3", "rosa")
                 Assert.Contains(message, Boxes(f, "F5").Single())
                 Assert.Equal(screen, Shown())
             End Sub)
    End Sub

    <Theory>
    <InlineData("Button15")>
    <InlineData("F3")>
    Sub DeclinedAndF3GoBackToTheMainForm(trigger As String)
        OnUi(Sub()
                 Act(Reach("PageThreeButton"), trigger)
                 Assert.Equal("Form6", Shown())
             End Sub)
    End Sub

    <Theory>
    <InlineData("Button13", "Basic Instructions:")>
    <InlineData("F1", "Basic Instructions:")>
    <InlineData("Button14", "Instructions:")>
    <InlineData("F6", "F6 - Title:Ablative")>
    <InlineData("F7", "F7 - Title:Dative")>
    <InlineData("F11", "F11 - Title:Genetive")>
    <InlineData("F12", "F12 - Title:Nominative")>
    Sub InstructionsAndGlossaryKeys(trigger As String, text As String)
        ' Each trigger shows exactly one message, beginning with the given text.
        OnUi(Sub() Assert.StartsWith(text, Boxes(Reach("PageThreeButton"), trigger).Single()))
    End Sub

    <Theory>
    <InlineData("F8", "TextBox3")>
    <InlineData("F9", "TextBox1")>
    <InlineData("F10", "TextBox2")>
    Sub FocusKeys(key As String, box As String)
        OnUi(Sub()
                 Dim f = Reach("PageThreeButton")
                 Act(f, key)
                 Assert.Same(Find(f, box), f.ActiveControl)
             End Sub)
    End Sub
End Class
