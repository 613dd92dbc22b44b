Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once on Load, before the form is first shown, so every option, panel, link and result
    ''' label starts hidden and must be shown elsewhere before the user can pick one. A new option
    ''' control has to be added here too, or it will be visible on load.
    ''' </summary>
    Private Sub HideAllPanels(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hide sets Visible to False. Load fires before the form is first displayed, so these
        ' controls are never drawn in their designer state. Each call hides only one control, so
        ' the order of the calls does not matter.
        Panel1.Hide()
        ' Like Panel1, the two content panels are containers. In Windows Forms a hidden container
        ' also keeps all its child controls out of view, so anything placed inside these panels
        ' stays unseen until its panel is shown, even if it is not listed here.
        ContentPanel02.Hide()
        ContentPanel01.Hide()
        ' A hidden link label takes no clicks or focus, so its LinkClicked handler cannot run
        ' until other code makes the label visible.
        LinkLabel01.Hide()
        LinkLabel3.Hide()
        LinkLabel4.Hide()
        ' Hiding a radio button does not change its Checked state. A button checked in the
        ' designer stays checked while hidden and reads as checked to any code that tests it.
        OptionRadio10.Hide()
        OptionRadio12.Hide()
        OptionRadio11.Hide()
        OptionRadio9.Hide()
        OptionRadio8.Hide()
        OptionRadio7.Hide()
        OptionRadio6.Hide()
        ' ElesRadio does not follow the OptionRadio naming, but it is hidden the same way and so
        ' has the same show-before-use rule as its neighbours.
        ElesRadio.Hide()
        OptionRadio13.Hide()
        OptionRadio14.Hide()
        OptionRadio15.Hide()
        OptionRadio16.Hide()
        OptionRadio17.Hide()
        OptionRadio22.Hide()
        OptionRadio21.Hide()
        OptionRadio20.Hide()
        OptionRadio19.Hide()
        OptionRadio18.Hide()
        OptionRadio23.Hide()
        ' Text assigned to the result labels while they are hidden is kept and appears as soon as
        ' they are shown.
        ResultLabel1.Hide()
        ResultLabel2.Hide()
        ' Nothing in this handler sets Category, SelectedSubcategory, BaseValue, Heading, Detail
        ' or Description. The summary handlers therefore start from whatever values those fields
        ' hold before any option is chosen.
        HelpLink.Hide()
    End Sub

    ''' <summary>
    ''' Builds and shows one form for the current Category. There is no Handles clause, so this runs
    ''' only where it is attached to an event. Summaries 1 to 6 share this shape and differ only in
    ''' their ending keys and their message prefix key.
    ''' </summary>
    Private Sub ShowSelectionSummary1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The category blocks are separate If statements, not ElseIf, so each one is tested. If
        ' more than one matched, the last one to run would set Detail and Heading.
        If Category = StringLookup.ac(-351173416) Then
            ' This writes the BaseValue field, not a local. The new value stays after the handler
            ' returns, and every later summary uses it, including those for other categories,
            ' until something else assigns BaseValue.
            If SelectedSubcategory = StringLookup.ac(-351173437) Then
                ' This is assigned before Detail is built on the next line, so this same call
                ' already uses the new base.
                BaseValue = StringLookup.ac(-351159805)
            End If
            ' Detail is BaseValue with an ending appended. If BaseValue was never set, it adds
            ' nothing and Detail is just the ending.
            Detail = BaseValue & StringLookup.ac(-351169525)
            ' Heading is a fixed lookup and is never combined with BaseValue, so the subcategory
            ' can change this Detail but not this Heading.
            Heading = StringLookup.ac(-351172500)
        End If
        ' In summaries 1 to 6, each category key is always paired with the same heading key. A new
        ' category must be added to all seventeen handlers to work for every option.
        If Category = StringLookup.ac(-351173579) Then
            ' The = comparison on strings follows the project's Option Compare setting, which
            ' decides whether case matters in these Category matches. Example: if BaseValue holds
            ' "A" and this ending lookup returns "B", Detail becomes "AB".
            Detail = BaseValue & StringLookup.ac(-351172522)
            Heading = StringLookup.ac(-351172543)
        End If
        ' Each block assigns Detail and Heading together, so after any match both fields come from
        ' the same block.
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351169419)
            Heading = StringLookup.ac(-351172166)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169409)
            Heading = StringLookup.ac(-351173632)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169429)
            Heading = StringLookup.ac(-351172222)
        End If
        ' Every summary handler tests these same six category keys in this same order. A Category
        ' value that reaches a block here reaches the corresponding block in each of the other
        ' sixteen handlers.
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169449)
            Heading = StringLookup.ac(-351173534)
        End If
        ' If Category matches none of the blocks, Heading and Detail are left unchanged. The box
        ' then shows what the previous handler left, or empty parts on the first call. The title
        ' key is the same in every summary handler; only the prefix key changes.
        MsgBox(StringLookup.ac(-351164506) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Same structure as the first summary with its own ending keys. Its first-category branch also
    ''' overwrites the shared BaseValue.
    ''' </summary>
    Private Sub ShowSelectionSummary2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            If SelectedSubcategory = StringLookup.ac(-351173437) Then
                ' The first-category branch of each of summaries 1 to 6 rewrites BaseValue, so the
                ' order in which the user opens the summaries changes what later ones show.
                ' Example: open this summary with the first category and the subcategory set, then
                ' switch Category to the fourth key and open summary 10. Its Detail is the
                ' looked-up base followed by summary 10's own fourth ending.
                BaseValue = StringLookup.ac(-351159805)
            End If
            Detail = BaseValue & StringLookup.ac(-351169469)
            Heading = StringLookup.ac(-351172500)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351169459)
            Heading = StringLookup.ac(-351172543)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351169096)
            Heading = StringLookup.ac(-351172166)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169118)
            Heading = StringLookup.ac(-351173632)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169106)
            Heading = StringLookup.ac(-351172222)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169126)
            Heading = StringLookup.ac(-351173534)
        End If
        ' The message is built by plain concatenation with no separators, so any spacing or line
        ' breaks between the prefix, Heading, Description and Detail must be inside the looked-up
        ' strings. None of the summary handlers assigns Description; each one reads it as other
        ' code left it.
        MsgBox(StringLookup.ac(-351164435) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Third handler of the first group. It keeps the same six category keys, heading keys and
    ''' BaseValue rewrite, and differs only in its six ending keys and its message prefix key.
    ''' </summary>
    Private Sub ShowSelectionSummary3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            If SelectedSubcategory = StringLookup.ac(-351173437) Then
                BaseValue = StringLookup.ac(-351159805)
            End If
            Detail = BaseValue & StringLookup.ac(-351169146)
            Heading = StringLookup.ac(-351172500)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351169040)
            Heading = StringLookup.ac(-351172543)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351169029)
            Heading = StringLookup.ac(-351172166)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169051)
            Heading = StringLookup.ac(-351173632)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169071)
            Heading = StringLookup.ac(-351172222)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169059)
            Heading = StringLookup.ac(-351173534)
        End If
        ' MsgBox with OkOnly is modal, so the handler does not return until the user closes the
        ' box. The button result it returns is not used.
        MsgBox(StringLookup.ac(-351164650) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Fourth handler of the first group, laid out like the third, with its own ending and prefix
    ''' keys.
    ''' </summary>
    Private Sub ShowSelectionSummary4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            If SelectedSubcategory = StringLookup.ac(-351173437) Then
                ' When SelectedSubcategory differs from the subcategory key, BaseValue keeps
                ' whatever an earlier handler or other code stored, and this Detail is built on
                ' that value.
                BaseValue = StringLookup.ac(-351159805)
            End If
            Detail = BaseValue & StringLookup.ac(-351169079)
            Heading = StringLookup.ac(-351172500)
        End If
        If Category = StringLookup.ac(-351173579) Then
            ' Example: with Category equal to this second key, only this block matches. BaseValue
            ' is read here but not written, so in summaries 1 to 6 choosing the subcategory has no
            ' effect on this branch.
            Detail = BaseValue & StringLookup.ac(-351169227)
            Heading = StringLookup.ac(-351172543)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351169246)
            Heading = StringLookup.ac(-351172166)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169234)
            Heading = StringLookup.ac(-351173632)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169252)
            Heading = StringLookup.ac(-351172222)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169270)
            Heading = StringLookup.ac(-351173534)
        End If
        MsgBox(StringLookup.ac(-351164596) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Fifth handler of the first group, with the same layout and its own ending and prefix keys.
    ''' </summary>
    Private Sub ShowSelectionSummary5(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            If SelectedSubcategory = StringLookup.ac(-351173437) Then
                ' All six handlers of the first group use the same lookup key for this assignment,
                ' so whichever of them runs, BaseValue ends up holding the same string.
                BaseValue = StringLookup.ac(-351159805)
            End If
            Detail = BaseValue & StringLookup.ac(-351169160)
            Heading = StringLookup.ac(-351172500)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351169180)
            Heading = StringLookup.ac(-351172543)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351169199)
            Heading = StringLookup.ac(-351172166)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169187)
            Heading = StringLookup.ac(-351173632)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169205)
            Heading = StringLookup.ac(-351172222)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351167815)
            Heading = StringLookup.ac(-351173534)
        End If
        ' The shared title key is passed as MsgBox's third argument and becomes the box caption.
        ' The prefix, Heading, Description and Detail all go into the body text.
        MsgBox(StringLookup.ac(-351165196) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Last handler of the first group, and the last handler that can write BaseValue; summaries 7
    ''' to 17 only read it.
    ''' </summary>
    Private Sub ShowSelectionSummary6(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            If SelectedSubcategory = StringLookup.ac(-351173437) Then
                BaseValue = StringLookup.ac(-351159805)
            End If
            Detail = BaseValue & StringLookup.ac(-351167833)
            Heading = StringLookup.ac(-351172500)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351167854)
            Heading = StringLookup.ac(-351172543)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351167842)
            Heading = StringLookup.ac(-351172166)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351167863)
            Heading = StringLookup.ac(-351173632)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351167754)
            Heading = StringLookup.ac(-351172222)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351167773)
            Heading = StringLookup.ac(-351173534)
        End If
        MsgBox(StringLookup.ac(-351165380) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' From this handler on, the subcategory test no longer sits inside the first category test,
    ''' and a second set of heading keys is used, separate from summaries 1 to 6.
    ''' </summary>
    Private Sub ShowSelectionSummary7(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Handlers 7 to 17 never reassign BaseValue. This Detail therefore uses whatever BaseValue
        ' holds, which may be the value an earlier summary 1 to 6 wrote.
        If Category = StringLookup.ac(-351173416) Then
            ' This heading key belongs to the second set. In summaries 7 to 17 each category key
            ' is likewise always paired with one heading key from that set, so a new category
            ' added there needs a heading from this set, not from the first.
            Detail = BaseValue & StringLookup.ac(-351167792)
            Heading = StringLookup.ac(-351171985)
        End If
        ' This is tested whatever Category is. When it matches, Detail is a fixed lookup with no
        ' BaseValue, and it replaces the first-category result because it runs after that block. A
        ' later category block still overrides it if Category also matches one of those keys.
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351167780)
            ' The subcategory block uses the same heading key as the first-category block. When
            ' both match, Heading stays the same and only Detail changes, from BaseValue plus an
            ' ending to the fixed lookup.
            Heading = StringLookup.ac(-351171985)
        End If
        ' Example: Category equals this second key and SelectedSubcategory equals the subcategory
        ' key. The subcategory block has already set its fixed Detail, but this block then
        ' replaces both fields. The message shows BaseValue, this ending and this category's
        ' second-set heading, and the subcategory leaves no trace.
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351167799)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351167960)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351167981)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351168000)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351167900)
            Heading = StringLookup.ac(-351171622)
        End If
        ' When no block above matches, the same stale-value rule applies: Heading and Detail come
        ' from the last handler that set them.
        MsgBox(StringLookup.ac(-351165339) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Eighth handler. It follows the seventh's order: first category, then the subcategory test,
    ''' then the other five categories, with its own ending and prefix keys.
    ''' </summary>
    Private Sub ShowSelectionSummary8(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351167919)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            ' When SelectedSubcategory matches but Category matches none of the six keys, this is
            ' the only block that runs. The message then shows this fixed Detail under the
            ' first-category heading, not values left by an earlier handler.
            Detail = StringLookup.ac(-351167907)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351167926)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351167561)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351167582)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351167569)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351167588)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351165034) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Ninth handler, with the same layout as the seventh and eighth and its own keys.
    ''' </summary>
    Private Sub ShowSelectionSummary9(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351167607)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            ' This Detail contains no BaseValue. On this path Detail does not depend on which
            ' summaries of the first group ran earlier.
            Detail = StringLookup.ac(-351167499)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351167518)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351167505)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351167526)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351167545)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351167692)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351164983) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Tenth handler, laid out like the seventh, with its own endings and prefix.
    ''' </summary>
    Private Sub ShowSelectionSummary10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351167711)
            Heading = StringLookup.ac(-351171985)
        End If
        ' Example: Category equals the first key and SelectedSubcategory equals the subcategory
        ' key. The first block sets BaseValue plus its ending, then this block replaces Detail
        ' with the fixed lookup. No later block matches, so the fixed lookup is what the box
        ' shows.
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351167697)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351167714)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351167731)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351167622)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351167639)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351167656)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351165079) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Eleventh handler of the second group, with the same structure as the seventh.
    ''' </summary>
    Private Sub ShowSelectionSummary11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351167673)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351168331)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351168348)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351168365)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351168384)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            ' Example: with Category equal to this fifth key, Detail is BaseValue followed by this
            ' ending, and Heading is the fifth category's heading from the second set. Whatever
            ' the subcategory test above did is overwritten here.
            Detail = BaseValue & StringLookup.ac(-351168369)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351168258)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351163749) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Twelfth handler. Like every handler from the seventh on, it reads Category,
    ''' SelectedSubcategory and BaseValue but writes only Heading and Detail.
    ''' </summary>
    Private Sub ShowSelectionSummary12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351168275)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351168294)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351168312)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351168458)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351168478)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351168496)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351168482)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351163699) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Thirteenth handler, with the same order of tests as the seventh.
    ''' </summary>
    Private Sub ShowSelectionSummary13(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351168500)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351168391)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351168408)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351168423)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351168442)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351168075)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351168092)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351163808) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Fourteenth handler. Only its ending keys and its prefix key set it apart from the other
    ''' handlers of the second group.
    ''' </summary>
    Private Sub ShowSelectionSummary14(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170319)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170306)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351168109)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170337)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170356)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170501)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170518)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351163478) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Fifteenth handler, with the same structure and its own ending and prefix keys.
    ''' </summary>
    Private Sub ShowSelectionSummary15(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170535)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170554)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351168124)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170457)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170476)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170493)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170126)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351163434) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Sixteenth handler. As in all of summaries 7 to 17, the subcategory is tested second, between
    ''' the first and second categories.
    ''' </summary>
    Private Sub ShowSelectionSummary16(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170143)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170160)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351168011)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170059)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170076)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170091)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170106)
            Heading = StringLookup.ac(-351171622)
        End If
        MsgBox(StringLookup.ac(-351163636) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Last handler of the second group, with the same structure as the seventh and its own ending
    ''' keys and prefix key.
    ''' </summary>
    Private Sub ShowSelectionSummary17(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170249)
            Heading = StringLookup.ac(-351171985)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170266)
            Heading = StringLookup.ac(-351171985)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351168024)
            Heading = StringLookup.ac(-351167946)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170293)
            Heading = StringLookup.ac(-351171680)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170182)
            Heading = StringLookup.ac(-351171685)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170197)
            Heading = StringLookup.ac(-351167987)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170212)
            Heading = StringLookup.ac(-351171622)
        End If
        ' The prefix key is the only key in this call that differs from handler to handler.
        ' Heading, Description and Detail come from fields that all the summaries share.
        MsgBox(StringLookup.ac(-351164235) & Heading & Description & Detail, MsgBoxStyle.OkOnly, StringLookup.ac(-351156700))
    End Sub

End Class
