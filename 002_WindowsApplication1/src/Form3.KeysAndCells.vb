' Handles the form's function keys and builds the result messages the form shows in message boxes.
' HandleFunctionKeys sends each key to help or credit text, to opening a web address, to switching
' to form4, to ValidateAndProceed, or to focusing one of five text boxes. The message methods
' share one shape. Most first store an ending in the shared Result field. Each then joins a lead
' text from StringLookup, fields such as Branch, Stem, DetailText, PieceAfterTextBox01, Selection
' or the live TextBox01 contents, and an ending, and shows them in a modal box. None of those
' fields is assigned here, so each message shows whatever they hold at the moment it runs.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Dim Suffix As String


    ''' <summary>
    ''' Each key is tested in its own If rather than in an ElseIf chain. A KeyEventArgs carries one
    ''' KeyCode, so at most one branch acts per press. KeyCode leaves out modifier keys, so Shift+F1
    ''' or Ctrl+F1 also shows the help. A Form's KeyDown reaches this handler while a text box has
    ''' focus only if the form's KeyPreview is on.
    ''' </summary>
    Private Sub HandleFunctionKeys(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' The help text is passed as the prompt with the default OK-only button, and
            ' "Brivelia" as the caption, as in every message box on this form.
            MsgBox("This is a conjugator for all the first conjugation verbs, even the impersonal ones like 'ninnat' and 'ninnatir'. As with all the others, it is always easier if you conjugate with the principal parts of the verb and there is a list of links at the bottom of the page for that. To elaborate on this verb; it is defective, meaning some of the conjugation isn't used. Neither in Finnish nor in Latin is this verb impersonal, but can be made to use the first person used with its conterparts. You may spell this verb with either 'v' or 'w'. The external passive parts of this verb is also defective. they look the same as normal passive forms, but only work in impersonal use. To find out what I mean with 'impersonal' or 'unpersonal'; just try to take away the 'on'-part from 'minun täytyy kärsiä' and replace the 'kärsiä' with 'kärsii' --> 'minun täytyy kärsii'. That is the unpersonal form. Now add the 'on' (again, not an 'is') to the sentence and you get: 'minun täytyy kärsiä', which means 'i must suffer'. Translate that directly into English; 'me it must suffer' (which is a sucky sentence) and into latin; 'mihi tolerandum est'. There is no 'ego tolle', only four parts to the active conjugation: 'tollit, tollet, tollimu ja tollitis'; 'tollit' = 'minun täytyy kärsiä', 'tollet' = 'sinun täytyy kärsiä', 'tollimu' = 'meidän täytyy kärsiä' and 'tollitis' = 'teidän täytyy kärsiä'. Only four, but they all have their own subjects ergo these subjects are used in the sentence. The verb itself does not express the subject, since it does not match up with any of the six persons. It is only used as an ending of the verb as though the verb was written in third person, and only the plural ending for those who are in third person plural. That is why we have no 'ego tolle' and only four endings. Another thing about this verb, is that it is only active perfect until you add 'se' to it and it becomes 'tollit' - 'tollit itsensä'. Then it is passive present and so on, but the participles can be formed from the active perfect, meaning that if you want to use the gerundum from 'tollo', you must first use its active perfect 'tollet' and form the gerundum form of it 'tollendus', and so on. When it comes to the English dojbling of the consonant, since the word in question is spelled with two 'l', you will confuse nobody if you merely add 'ed' to the word. In Latin, the conjugation will follow the norm, and only four forms will be attested, but the principle parts will be 'tollo', 'tollere', 'sustuli' and 'sublatus'.", , "Brivelia")
        End If

        If e.KeyCode = Keys.F2 Then
            ' Process.Start given an address rather than a program path passes it to the shell,
            ' which opens it with its default handler. The call returns at once and this form
            ' stays open.
            System.Diagnostics.Process.Start("http://www.news.bbc.co.uk")
        End If

        If e.KeyCode = Keys.F3 Then
            ' form4 is shown before this form closes. The remaining key tests still run after
            ' Close, but none of them can match F3, so nothing else happens on this press.
            form4.Show()
            Me.Close()
        End If

        If e.KeyCode = Keys.F4 Then
            ' Works the same way as F2, with a different address.
            System.Diagnostics.Process.Start("http://www.gmx.net")
        End If

        If e.KeyCode = Keys.F5 Then
            ' F5 calls ValidateAndProceed directly. It passes on this key's sender and a new,
            ' empty EventArgs, so the same code runs as for the event that normally drives it, but
            ' without that event's own data.
            ValidateAndProceed(sender, New System.EventArgs)
        End If

        If e.KeyCode = Keys.F6 Then
            MsgBox("made by Alex Sample. Written in the .NET-version of Visual Basic in Microsoft Office Visual STUPIO. 2012. Aboensis ogydigoo ab hoora Saturni.", , "Brivelia")
        End If

        If e.KeyCode = Keys.F7 Then
            MsgBox("This program, whether it is the freewareversion from the internet or a legal version you bought, is free from use forever. Read the license that came packaged with it.", , "Brivelia")
        End If

        If e.KeyCode = Keys.F8 Then
            ' F8 to F12 move focus to TextBox01, TextBox04, TextBox02, TextBox05 and TextBox03, in
            ' that order. This is not the numeric order of the boxes, so a change to the box
            ' layout means checking each of these five branches.
            TextBox01.Focus()
        End If

        If e.KeyCode = Keys.F9 Then
            TextBox04.Focus()
        End If

        If e.KeyCode = Keys.F10 Then
            TextBox02.Focus()
        End If

        If e.KeyCode = Keys.F11 Then
            TextBox05.Focus()
        End If

        If e.KeyCode = Keys.F12 Then
            TextBox03.Focus()
        End If
    End Sub

    Private Sub HandleIdleEvent(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HandlePlaceholderOne(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HandlePlaceholderTwo(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HandlePlaceholderThree(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Unlike the choice messages, this one ends with FirstInputText in place of Selection and a
    ''' lookup ending, and it never writes Result.
    ''' </summary>
    Private Sub ShowModeMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Category must equal one of the two lookup values; any other value, including Nothing,
        ' shows no message at all. Both branches here build the same text, so the category has no
        ' effect on what this method shows.
        If Category = StringLookup.GetString(-351181205) Then
            ' TextBox01.Text is read when the message is built, so it reflects the box as it is
            ' now rather than a copy taken during validation.
            MsgBox(StringLookup.GetString(-351156425) & TextBox01.Text & PieceAfterTextBox01 & FirstInputText, , "Brivelia")
        ElseIf Category = StringLookup.GetString(-351151023) Then
            MsgBox(StringLookup.GetString(-351156425) & TextBox01.Text & PieceAfterTextBox01 & FirstInputText, , "Brivelia")
        End If
    End Sub

    ''' <summary>
    ''' The choice messages share one pattern: a lead text, the live contents of TextBox01,
    ''' PieceAfterTextBox01, Selection, and an ending that depends on Category. Without a matching Category
    ''' nothing is shown.
    ''' </summary>
    Private Sub ShowChoiceMessageOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The first lookup value is fetched and compared first. The second is fetched and compared
        ' only when the first does not match. Only this branch stores its ending in Result before
        ' showing it.
        If Category = StringLookup.GetString(-351181205) Then
            Result = StringLookup.GetString(-351173187)
            MsgBox(StringLookup.GetString(-351156360) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
        ElseIf Category = StringLookup.GetString(-351151023) Then
            ' This branch passes its ending straight into MsgBox, so Result keeps whatever an
            ' earlier message stored. For example, after ShowStatusMessageOne runs, Result still
            ' holds that method's ending once this box closes.
            MsgBox(StringLookup.GetString(-351156360) & TextBox01.Text & PieceAfterTextBox01 & Selection & StringLookup.GetString(-351156368), , "Brivelia")
        End If
    End Sub

    Private Sub ShowChoiceMessageTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.GetString(-351181205) Then
            ' The ending stored here is the same lookup that ShowSectionMessageThree stores, so
            ' either method leaves identical text in Result.
            Result = StringLookup.GetString(-351155835)
            ' This active branch joins Kind, where the passive branch and the other choice
            ' messages join PieceAfterTextBox01. A change to either field therefore affects only one category
            ' here.
            MsgBox(StringLookup.GetString(-351157061) & TextBox01.Text & Kind & Selection & Result, , "Brivelia")
        ElseIf Category = StringLookup.GetString(-351151023) Then
            ' The ending here comes from a different lookup than the one stored in the first
            ' branch. The two categories therefore differ in both the middle field and the ending.
            MsgBox(StringLookup.GetString(-351157061) & TextBox01.Text & PieceAfterTextBox01 & Selection & StringLookup.GetString(-351157069), , "Brivelia")
        End If
    End Sub

    Private Sub ShowChoiceMessageThree(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.GetString(-351181205) Then
            ' The ending stored here is the same lookup that ShowSectionMessageFour stores in
            ' Result.
            Result = StringLookup.GetString(-351155912)
            MsgBox(StringLookup.GetString(-351157013) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
        ElseIf Category = StringLookup.GetString(-351151023) Then
            ' Both branches end with the same lookup text, so the box looks the same in either
            ' category. The only difference is that the first branch also leaves that text in
            ' Result.
            MsgBox(StringLookup.GetString(-351157013) & TextBox01.Text & PieceAfterTextBox01 & Selection & StringLookup.GetString(-351155912), , "Brivelia")
        End If
    End Sub

    Private Sub ShowChoiceMessageFour(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.GetString(-351181205) Then
            ' The first category stores this ending in Result and shows it. The second shows
            ' another ending and leaves Result unchanged.
            Result = StringLookup.GetString(-351171841)
            MsgBox(StringLookup.GetString(-351157203) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
        ElseIf Category = StringLookup.GetString(-351151023) Then
            MsgBox(StringLookup.GetString(-351157203) & TextBox01.Text & PieceAfterTextBox01 & Selection & StringLookup.GetString(-351157213), , "Brivelia")
        End If
    End Sub

    Private Sub ShowChoiceMessageFive(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.GetString(-351181205) Then
            ' As in ShowChoiceMessageThree, both branches end with one lookup.
            Result = StringLookup.GetString(-351181229)
            MsgBox(StringLookup.GetString(-351157137) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
        ElseIf Category = StringLookup.GetString(-351151023) Then
            ' The text shown equals the first branch's, but Result is not updated here.
            MsgBox(StringLookup.GetString(-351157137) & TextBox01.Text & PieceAfterTextBox01 & Selection & StringLookup.GetString(-351181229), , "Brivelia")
        End If
    End Sub

    ''' <summary>
    ''' Each status message joins Branch, Stem and Selection between its own lead text and ending.
    ''' It also overwrites Result, so the last message shown decides what Result holds afterwards.
    ''' </summary>
    Private Sub ShowStatusMessageOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Result is assigned before MsgBox so that the box shows the new ending. Reversing the two
        ' lines would show whatever Result held from the previous message. A Branch, Stem or
        ' Selection still holding Nothing adds no text, because & treats Nothing as an empty
        ' string.
        Result = StringLookup.GetString(-351181219)
        ' MsgBox is modal, so this method returns only after the user closes the box, and Result
        ' still holds the ending afterwards.
        MsgBox(StringLookup.GetString(-351156845) & Branch & Stem & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowStatusMessageTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same order as the first status message: the ending is stored first, then shown after the
        ' lead text and the three fields.
        Result = StringLookup.GetString(-351181240)
        MsgBox(StringLookup.GetString(-351156772) & Branch & Stem & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowStatusMessageThree(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351180877)
        MsgBox(StringLookup.GetString(-351156984) & Branch & Stem & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowStatusMessageFour(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only the lead and ending lookups set this message apart. The middle of the text is the
        ' same Branch, Stem and Selection sequence.
        Result = StringLookup.GetString(-351180866)
        MsgBox(StringLookup.GetString(-351155552) & Branch & Stem & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowStatusMessageFive(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351180885)
        MsgBox(StringLookup.GetString(-351155477) & Branch & Stem & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowStatusMessageSix(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The last status message. Whichever status method ran most recently decides the value
        ' left in Result.
        Result = StringLookup.GetString(-351180904)
        MsgBox(StringLookup.GetString(-351155690) & Branch & Stem & Selection & Result, , "Brivelia")
    End Sub

    ''' <summary>
    ''' The text messages take the live TextBox01 contents plus PieceAfterTextBox01 and Selection, unlike
    ''' the status messages, which use Branch and Stem. These run regardless of Category.
    ''' </summary>
    Private Sub ShowTextMessageOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' If TextBox01 is empty, the lead text runs straight into PieceAfterTextBox01, because no
        ' separator is inserted between parts.
        Result = StringLookup.GetString(-351180924)
        MsgBox(StringLookup.GetString(-351155648) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowTextMessageTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same shape as the first text message. The box content is read again on every call, so
        ' edits made between two messages show up in the second one.
        Result = StringLookup.GetString(-351164444)
        MsgBox(StringLookup.GetString(-351155321) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowTextMessageThree(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351164627)
        MsgBox(StringLookup.GetString(-351155408) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowTextMessageFour(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Result is overwritten here even if a status or section message set it a moment earlier.
        Result = StringLookup.GetString(-351164607)
        MsgBox(StringLookup.GetString(-351155354) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowTextMessageFive(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351165303)
        MsgBox(StringLookup.GetString(-351156050) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowTextMessageSix(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The last text message. Its lead and ending lookups are the only parts that differ from
        ' the other five.
        Result = StringLookup.GetString(-351165390)
        MsgBox(StringLookup.GetString(-351156010) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , "Brivelia")
    End Sub

    ''' <summary>
    ''' Section messages one to eighteen join Branch, DetailText and TextBox05Stem. Nineteen uses
    ''' FirstInputText instead of TextBox05Stem, and twenty to thirty-four use Selection. Moving a method
    ''' between these groups changes which field feeds its middle part.
    ''' </summary>
    Private Sub ShowSectionMessageOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' DetailText sits between Branch and TextBox05Stem with no separator added, so any spacing
        ' must already be inside those fields or the lookup texts.
        Result = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351156196) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351156134)
        MsgBox(StringLookup.GetString(-351156155) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageThree(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This ending is the same lookup that ShowChoiceMessageTwo stores, so both leave identical
        ' text in Result.
        Result = StringLookup.GetString(-351155835)
        MsgBox(StringLookup.GetString(-351155826) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageFour(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This ending is the same lookup used by ShowChoiceMessageThree, so both leave the same
        ' value in Result.
        Result = StringLookup.GetString(-351155912)
        MsgBox(StringLookup.GetString(-351155933) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageFive(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351155872)
        MsgBox(StringLookup.GetString(-351155860) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageSix(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each section message in this group differs only in its lead and ending lookups. The
        ' middle is always Branch, DetailText and TextBox05Stem.
        Result = StringLookup.GetString(-351154518)
        MsgBox(StringLookup.GetString(-351154538) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageSeven(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351154475)
        MsgBox(StringLookup.GetString(-351154496) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageEight(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351154688)
        MsgBox(StringLookup.GetString(-351154677) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageNine(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351154611)
        MsgBox(StringLookup.GetString(-351154248) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Result is replaced on every call, so it never accumulates text across several section
        ' messages.
        Result = StringLookup.GetString(-351154203)
        MsgBox(StringLookup.GetString(-351154222) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageEleven(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351154415)
        MsgBox(StringLookup.GetString(-351154402) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwelve(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351154338)
        MsgBox(StringLookup.GetString(-351154358) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageThirteen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351155061)
        MsgBox(StringLookup.GetString(-351154955) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageFourteen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This ending lookup is also used by ShowSectionMessageTwenty and
        ' ShowSectionMessageThirtyTwo, so editing that entry changes all three messages.
        Result = StringLookup.GetString(-351155137)
        MsgBox(StringLookup.GetString(-351155158) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageFifteen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351155114)
        MsgBox(StringLookup.GetString(-351155135) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageSixteen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351154696)
        MsgBox(StringLookup.GetString(-351154715) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageSeventeen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351154898)
        MsgBox(StringLookup.GetString(-351154917) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageEighteen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The last member of the TextBox05Stem group. The next message changes the third joined
        ' field.
        Result = StringLookup.GetString(-351154875)
        MsgBox(StringLookup.GetString(-351153487) & Branch & DetailText & TextBox05Stem & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageNineteen(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351153412)
        ' This is the only section message that uses FirstInputText in place of TextBox05Stem or
        ' Selection. If FirstInputText was never assigned, that part is empty.
        MsgBox(StringLookup.GetString(-351153436) & Branch & DetailText & FirstInputText & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwenty(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shares its ending with sections fourteen and thirty-two. It differs from fourteen in its
        ' lead text and in joining Selection rather than TextBox05Stem.
        Result = StringLookup.GetString(-351155137)
        MsgBox(StringLookup.GetString(-351153647) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentyOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351180915)
        ' From here on, Selection fills the third slot, so these messages depend on the same field
        ' as the choice, status and text messages.
        MsgBox(StringLookup.GetString(-351153599) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentyTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351180808)
        MsgBox(StringLookup.GetString(-351153157) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentyThree(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351180829)
        MsgBox(StringLookup.GetString(-351153367) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentyFour(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351180817)
        MsgBox(StringLookup.GetString(-351153320) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentyFive(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351180837)
        ' A Selection still holding Nothing leaves only Branch and DetailText between the lead and
        ' the ending.
        MsgBox(StringLookup.GetString(-351154041) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentySix(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351180858)
        MsgBox(StringLookup.GetString(-351154119) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentySeven(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351181005)
        MsgBox(StringLookup.GetString(-351154066) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentyEight(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351181024)
        MsgBox(StringLookup.GetString(-351153779) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageTwentyNine(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351181011)
        ' Same shape as the rest of this group. The value left in Result afterwards is this
        ' method's ending.
        MsgBox(StringLookup.GetString(-351153888) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageThirty(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351181029)
        MsgBox(StringLookup.GetString(-351153836) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageThirtyOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351181047)
        MsgBox(StringLookup.GetString(-351152506) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageThirtyTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The third use of the ending lookup shared with sections fourteen and twenty.
        Result = StringLookup.GetString(-351155137)
        MsgBox(StringLookup.GetString(-351152589) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageThirtyThree(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351162371)
        MsgBox(StringLookup.GetString(-351152542) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub

    Private Sub ShowSectionMessageThirtyFour(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = StringLookup.GetString(-351162601)
        ' The last of the Selection group. Like every section message, it leaves its own ending in
        ' Result after the box closes.
        MsgBox(StringLookup.GetString(-351152228) & Branch & DetailText & Selection & Result, , "Brivelia")
    End Sub
End Class
