' Seventeen summary handlers build a message box from the form's current Category and
' SelectedSubcategory, and two link handlers switch which panels and links are visible. Each
' summary handler tests Category against six lookup keys and SelectedSubcategory against one,
' writes Detail and Heading for the case that matches, then shows its own lookup prefix followed
' by Heading, Description and Detail under a caption that all seventeen share. Detail, Heading,
' Description, BaseValue, Category and SelectedSubcategory are not declared in these methods, so
' their values persist between calls and every handler here reads and overwrites the same ones.
' The two link handlers are opposites: one brings Panel1 and LinkLabel3 forward, the other
' ContentPanel02 and LinkLabel01.
Partial Public Class Form11
    Inherits Form

    ''' <summary>
    ''' Each If below is tested on its own rather than through ElseIf, so when more than one
    ''' condition holds, the last matching block decides Detail and Heading. Category and
    ''' SelectedSubcategory are separate values, so the subcategory test can match alongside a
    ''' Category test. With Category equal to ac(-351173416) and SelectedSubcategory equal to
    ''' ac(-351173437), the second block overwrites the first, and Detail loses its BaseValue
    ''' prefix.
    ''' </summary>
    Private Sub ShowSummaryOne(ByVal sender As Object, ByVal e As EventArgs)
        ' Category is compared with the VB = operator, which follows the project's Option Compare
        ' setting, so whether letter case matters here depends on that setting and not on this
        ' code.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351170227)
            Heading = StringLookup.ac(-351171985)
        End If
        ' This is the only branch that assigns Detail without putting BaseValue in front, so a
        ' subcategory match shows just the looked-up text as the detail, whatever BaseValue holds.
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351168837)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351168037)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351168866)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351168884)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351168772)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351168788)
            Heading = StringLookup.ac(-351171622)
        End If
        ' If no block matched, Detail and Heading still hold whatever was last stored in them, for
        ' example by an earlier summary handler, so the message can repeat stale values. MsgBox
        ' with the Buttons argument omitted shows only an OK button and blocks until the user
        ' dismisses it.
        MsgBox(StringLookup.ac(-351164161) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Runs the same seven checks as ShowSummaryOne and uses its Heading keys branch for branch.
    ''' Only the Detail suffixes and the message prefix differ, so a Heading change meant for this
    ''' whole family has to be repeated here and in each of its siblings.
    ''' </summary>
    Private Sub ShowSummaryTwo(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351168051)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351168197)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351168213)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351168226)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351168244)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351168132)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351168148)
            Heading = StringLookup.ac(-351171622)
        End If
        ' Description is only read in this file, never assigned; whatever text it holds sits
        ' between Heading and Detail in every summary message, including this one.
        MsgBox(StringLookup.ac(-351164394) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Same Heading keys as ShowSummaryOne for every branch; the Detail suffixes and the prefix
    ''' ac(-351164338) are the only things that make this message different.
    ''' </summary>
    Private Sub ShowSummaryThree(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351168164)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351168182)
            Heading = StringLookup.ac(-351171985)
        End If
        ' Category can hold only one string at a time, so at most one of the Category blocks from
        ' here down matches, unless two keys return equal text. Their order therefore matters
        ' mainly against the earlier subcategory block, which any of them would overwrite.
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351166790)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351166803)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351166821)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351166837)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351166725)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351164338) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Same Heading keys as ShowSummaryOne. Each Category branch builds Detail as BaseValue
    ''' followed by a handler-specific suffix; when both are strings, + joins them, so a BaseValue
    ''' of "A" and a suffix of "B" give Detail "AB".
    ''' </summary>
    Private Sub ShowSummaryFour(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351166741)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351166759)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351166775)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351166916)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351166934)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351166950)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351166966)
            Heading = StringLookup.ac(-351171622)
        End If
        ' The prefix ac(-351163928) is the only part of the prompt unique to this handler;
        ' Heading, Description and Detail come from the shared values just set, and the caption is
        ' the same for all summary handlers.
        MsgBox(StringLookup.ac(-351163928) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Follows the ShowSummaryOne pattern exactly, with the same Heading keys and its own Detail
    ''' suffixes and prefix.
    ''' </summary>
    Private Sub ShowSummaryFive(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351166854)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351166870)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351166884)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351166543)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351166559)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351166573)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351166587)
            Heading = StringLookup.ac(-351171622)
        End If
        ' The caption key -351156700 is used by all seventeen summary handlers, so changing that
        ' lookup changes the title of every one of these message boxes at once.
        MsgBox(StringLookup.ac(-351164145) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Another handler in the ShowSummaryOne pattern; the Heading keys match branch for branch, and
    ''' only the Detail suffixes and the prefix ac(-351162712) are its own.
    ''' </summary>
    Private Sub ShowSummarySix(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351166473)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351166489)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351166503)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351166514)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351166658)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351166704)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351166718)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351162712) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Departs from the ShowSummaryOne pattern only in its first branch, which empties Heading. For
    ''' that Category the message therefore runs from the prefix straight into Description, unless
    ''' SelectedSubcategory also matches and the next block restores the heading ac(-351171985).
    ''' </summary>
    Private Sub ShowSummarySeven(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351166604)
            Heading = ""
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351166621)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351166636)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351166648)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167305)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351167320)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167335)
            Heading = StringLookup.ac(-351171622)
        End If
        ' Because Heading may be empty here, the prompt can begin with the prefix directly
        ' followed by Description and Detail.
        MsgBox(StringLookup.ac(-351162687) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Shows Panel1 and LinkLabel3 and hides LinkLabel01 and both content panels. This undoes
    ''' what ShowAlternatePanelLink shows, apart from LinkLabel4, which stays visible in both
    ''' states.
    ''' </summary>
    Private Sub ShowMainPanelLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ' Each control is set exactly once, so the order of these calls does not change the final
        ' layout; only the resulting visibility of each control matters.
        Panel1.Show()
        LinkLabel4.Show()
        LinkLabel01.Hide()
        LinkLabel3.Show()
        ContentPanel02.Hide()
        ContentPanel01.Hide()
    End Sub
    ''' <summary>
    ''' This is the mirror of ShowMainPanelLink. LinkLabel3 and LinkLabel01 are always set
    ''' opposite to each other, so after either handler runs exactly one of them is visible.
    ''' ContentPanel01 is hidden by both handlers, and LinkLabel4 is shown by both.
    ''' </summary>
    Private Sub ShowAlternatePanelLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ' Panel1 and ContentPanel02 swap here compared with ShowMainPanelLink, so neither handler
        ' leaves both of those areas visible at the same time.
        Panel1.Hide()
        LinkLabel4.Show()
        LinkLabel01.Show()
        LinkLabel3.Hide()
        ContentPanel01.Hide()
        ContentPanel02.Show()
    End Sub
    ''' <summary>
    ''' Each Category branch here appends the very lookup it compared against, so Detail ends with
    ''' the Category value itself. With Category equal to ac(-351165601), Detail becomes BaseValue +
    ''' ac(-351165601), which is the same as BaseValue + Category. Headings come from their own set
    ''' of keys, three of which ShowSummaryNine shares.
    ''' </summary>
    Private Sub ShowSummaryEight(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351173416)
            Heading = StringLookup.ac(-351172500)
        End If
        ' Unlike the Category branches in this handler, the subcategory branch does not echo the
        ' value it compared; it uses a separate lookup and drops BaseValue.
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351167350)
            Heading = StringLookup.ac(-351172500)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351173579)
            Heading = StringLookup.ac(-351172543)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351166302)
            Heading = StringLookup.ac(-351172166)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351165601)
            Heading = StringLookup.ac(-351173632)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351166282)
            Heading = StringLookup.ac(-351172222)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351165592)
            Heading = StringLookup.ac(-351173534)
        End If
        MsgBox(StringLookup.ac(-351160521) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' The first four branches reuse ShowSummaryEight's Heading keys. The last three Category
    ''' branches assign the identical pair ac(-351167425) and ac(-351167447), so the message cannot
    ''' tell those three categories apart; to give one of them its own text, change only that block.
    ''' </summary>
    Private Sub ShowSummaryNine(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351167242)
            Heading = StringLookup.ac(-351172500)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351167255)
            Heading = StringLookup.ac(-351172500)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351167268)
            Heading = StringLookup.ac(-351172543)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351167283)
            Heading = StringLookup.ac(-351172166)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        MsgBox(StringLookup.ac(-351160460) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Uses its own six Heading keys, none of which any other summary handler in this file shares,
    ''' so editing these headings affects only this message.
    ''' </summary>
    Private Sub ShowSummaryTen(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351167468)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351167487)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351167376)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351167390)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167377)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351167394)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167411)
            Heading = StringLookup.ac(-351170680)
        End If
        ' As in every summary handler, the prefix comes first and the caption key is the shared
        ' -351156700.
        MsgBox(StringLookup.ac(-351160503) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Mixes the recurring pair ac(-351167425)/ac(-351167447) for three Category keys with
    ''' ShowSummaryOne's headings for the others. When Category equals ac(-351173416) and
    ''' SelectedSubcategory also matches, Heading switches from ac(-351167447) to ac(-351171985),
    ''' and Detail drops BaseValue, because the subcategory block runs second.
    ''' </summary>
    Private Sub ShowSummaryEleven(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351167044)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351167063)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351167084)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167103)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351161237) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Both the first Category branch and the subcategory branch empty Heading, so either match
    ''' leaves the message without a heading. The Heading ac(-351172023) used for the ac(-351173579)
    ''' case appears nowhere else in this file.
    ''' </summary>
    Private Sub ShowSummaryTwelve(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351167090)
            Heading = ""
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351166980)
            Heading = ""
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351166998)
            Heading = StringLookup.ac(-351172023)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351167014)
            Heading = StringLookup.ac(-351171680)
        End If
        ' These last three Category branches give identical output, as in ShowSummaryNine, so the
        ' message shows the same Detail suffix and Heading for all three categories.
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        MsgBox(StringLookup.ac(-351161267) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Starts the group ShowSummaryThirteen to ShowSummarySeventeen, whose headings come from
    ''' ac(-351167033), ac(-351167209) and ac(-351167117) for the same cases in each. The heading
    ''' ac(-351167193) is used only here and in ShowSummaryFourteen; the other handlers in the group
    ''' give that case the recurring pair instead.
    ''' </summary>
    Private Sub ShowSummaryThirteen(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351164444)
            Heading = StringLookup.ac(-351167033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351167182)
            Heading = StringLookup.ac(-351167033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351167170)
            Heading = StringLookup.ac(-351167193)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351156204)
            Heading = StringLookup.ac(-351167209)
        End If
        ' The two Category keys ac(-351165601) and ac(-351165592) get the recurring pair in every
        ' handler of this group, so their messages are the same across the group apart from the
        ' prefix.
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351167224)
            Heading = StringLookup.ac(-351167117)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        MsgBox(StringLookup.ac(-351167128) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Same structure and Heading keys as ShowSummaryThirteen. Every Detail suffix differs from
    ''' that handler except in the two branches that use the recurring pair, so the messages overlap
    ''' only for those categories.
    ''' </summary>
    Private Sub ShowSummaryFourteen(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351182173)
            Heading = StringLookup.ac(-351167033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351182162)
            Heading = StringLookup.ac(-351167033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351182180)
            Heading = StringLookup.ac(-351167193)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351182201)
            Heading = StringLookup.ac(-351167209)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351182095)
            Heading = StringLookup.ac(-351167117)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        MsgBox(StringLookup.ac(-351182082) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' ShowSummaryFifteen and ShowSummarySeventeen assign exactly the same Detail and Heading in
    ''' every branch and differ only in the message prefix. An edit to a branch in one has to be
    ''' copied to the other to keep them matching.
    ''' </summary>
    Private Sub ShowSummaryFifteen(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351182277)
            Heading = StringLookup.ac(-351167033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351182298)
            Heading = StringLookup.ac(-351167033)
        End If
        ' Here the ac(-351173579) case gets the recurring pair, where ShowSummaryThirteen and
        ' ShowSummaryFourteen give it its own detail and the heading ac(-351167193).
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351182316)
            Heading = StringLookup.ac(-351167209)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351182306)
            Heading = StringLookup.ac(-351167117)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        MsgBox(StringLookup.ac(-351182325) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Matches ShowSummaryFifteen in its Heading keys for the first six branches and uses its own
    ''' Detail suffixes; the last branch is the only one in this file that appends nothing to
    ''' BaseValue.
    ''' </summary>
    Private Sub ShowSummarySixteen(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351182262)
            Heading = StringLookup.ac(-351167033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351181897)
            Heading = StringLookup.ac(-351167033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351181913)
            Heading = StringLookup.ac(-351167209)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351181933)
            Heading = StringLookup.ac(-351167117)
        End If
        ' For Category ac(-351165592), Detail becomes BaseValue with nothing appended and Heading
        ' is emptied, so the message carries only the prefix, Description and the bare BaseValue.
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + ""
            Heading = ""
        End If
        MsgBox(StringLookup.ac(-351181950) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' Mirrors ShowSummaryFifteen branch for branch; only the prefix ac(-351181885) tells the two
    ''' messages apart.
    ''' </summary>
    Private Sub ShowSummarySeventeen(ByVal sender As Object, ByVal e As EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue + StringLookup.ac(-351182277)
            Heading = StringLookup.ac(-351167033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351182298)
            Heading = StringLookup.ac(-351167033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue + StringLookup.ac(-351182316)
            Heading = StringLookup.ac(-351167209)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue + StringLookup.ac(-351182306)
            Heading = StringLookup.ac(-351167117)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue + StringLookup.ac(-351167425)
            Heading = StringLookup.ac(-351167447)
        End If
        ' With the caption shared and the branches copied from ShowSummaryFifteen, this prefix is
        ' the only text unique to this handler's message box.
        MsgBox(StringLookup.ac(-351181885) + Heading + Description + Detail, , StringLookup.ac(-351156700))
    End Sub
End Class
