Partial Public Class Form11
    Inherits Form

    ''' <summary>
    ''' Builds one form and shows it. Each matching block writes Detail and Heading, and the message
    ''' is prefix &amp; Heading &amp; Description &amp; Detail. For example, BaseValue "X" and
    ''' suffix "Y" give Detail "XY". The eleven Click handlers after it repeat this pattern with
    ''' their own suffix keys and message prefix.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Category, SelectedSubcategory and the two values ApplySelection wrote are read as they
        ' stand at click time. So changing an option without applying again does not affect this
        ' message.
        If Category = StringLookup.ac(-351173416) Then
            ' Detail is the BaseValue from ApplySelection followed by this handler's own suffix
            ' key. Each of the twelve handlers uses a different suffix key for this block, so the
            ' buttons give different Details even when the Category is the same.
            Detail = BaseValue & StringLookup.ac(-351171075)
            Heading = StringLookup.ac(-351171033)
        End If
        ' This block is a separate If, not an ElseIf, so when it and the first block both match,
        ' this Detail wins. It ignores BaseValue and uses the suffix alone. Both blocks use the
        ' same Heading key, so only Detail changes.
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351171094)
            Heading = StringLookup.ac(-351171033)
        End If
        ' The remaining blocks test Category against different keys, so at most one of them
        ' matches. Because they come after the SelectedSubcategory block, a match here replaces
        ' the Detail set there.
        If Category = StringLookup.ac(-351173579) Then
            ' ApplySelection has no branch for this Category, nor for the last three tested below.
            ' After an apply, BaseValue is therefore an empty string and Detail is this suffix
            ' alone.
            Detail = BaseValue & StringLookup.ac(-351171111)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            ' This Category is the second of the two that ApplySelection handles, so BaseValue
            ' here is the value for the checked option. With OptionRadio18 checked, Detail is that
            ' option's BaseValue followed by this suffix.
            Detail = BaseValue & StringLookup.ac(-351171125)
            Heading = StringLookup.ac(-351170965)
        End If
        ' Heading depends only on which block matched. The seven blocks use six Heading keys, with
        ' the first two sharing one, and every Click handler on this form uses the same six. A
        ' button therefore changes only Detail and the message prefix.
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351171272)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351171289)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351171306)
            Heading = StringLookup.ac(-351170680)
        End If
        ' If no block matched, Detail and Heading still hold the values from the previous click,
        ' which may be from another button. Before any click they are Nothing, which & joins as an
        ' empty string. Every message box on this form uses the same title key.
        MsgBox(StringLookup.ac(-351154496) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Same pattern as Button5_Click. Only the suffix keys and the message prefix differ.
    ''' </summary>
    Private Sub ActionButton17_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' In all twelve handlers, the SelectedSubcategory block sits between the first Category
        ' block and the rest. Moving it below them would let it replace their Detail instead of
        ' being replaced by it.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351171323)
            Heading = StringLookup.ac(-351171033)
        End If
        ' Replaces the Detail from the first block when both match, as in Button5_Click.
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351171214)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351171231)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351171245)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351171264)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351171249)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169858)
            Heading = StringLookup.ac(-351170680)
        End If
        ' If nothing matched, the Detail and Heading from an earlier click are shown again.
        MsgBox(StringLookup.ac(-351154677) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub CellButton25_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' With Category at the first key and SelectedSubcategory matching, the second block wins.
        ' Detail is then this handler's fixed suffix with no BaseValue in front, and Heading is
        ' the same in both cases.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351169875)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351169894)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351169911)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351169797)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169816)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169833)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169850)
            Heading = StringLookup.ac(-351170680)
        End If
        ' When no block matches, only the prefix key and any Description changed by a later apply
        ' set this message apart from the one the previous click showed.
        MsgBox(StringLookup.ac(-351154248) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub CellButton27_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' = on strings follows Option Compare, which is Binary unless the project sets Text. By
        ' default, these Category tests are therefore case-sensitive and need an exact match.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351169995)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170012)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351170027)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170039)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169928)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169943)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169958)
            Heading = StringLookup.ac(-351170680)
        End If
        ' vbOKOnly has the same value as MsgBoxStyle.OkOnly, so the dialog has one button and the
        ' handler returns only after it is pressed.
        MsgBox(StringLookup.ac(-351154222) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub ActionButton13_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Category = StringLookup.ac(-351173416) Then
            ' BaseValue is read at click time, so choosing another option and applying again
            ' changes this Detail while the suffix key stays the same.
            Detail = BaseValue & StringLookup.ac(-351169973)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351169606)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351169621)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351169633)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169650)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169537)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169584)
            Heading = StringLookup.ac(-351170680)
        End If
        MsgBox(StringLookup.ac(-351154402) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub CellButton23_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Detail and Heading are always written as a pair, so after any match both belong to the
        ' same block.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351169599)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351169585)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351169729)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351169774)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351169792)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351169680)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351169696)
            Heading = StringLookup.ac(-351170680)
        End If
        MsgBox(StringLookup.ac(-351154358) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub CellButton28_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Because the blocks are separate Ifs, every test runs on every click, even after a match.
        ' Only the values from the last matching block remain.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351169712)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351169700)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351169718)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170373)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170393)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170411)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170429)
            Heading = StringLookup.ac(-351170680)
        End If
        MsgBox(StringLookup.ac(-351154955) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub ActionButton14_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The keys compared here, six for Category and one for SelectedSubcategory, are the same
        ' in every handler. Only the suffix keys and the prefix key change from one handler to the
        ' next.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170319)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170306)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351170323)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170337)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170356)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170501)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170518)
            Heading = StringLookup.ac(-351170680)
        End If
        MsgBox(StringLookup.ac(-351155158) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub ActionButton18_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A Category matching the first key while SelectedSubcategory also matches still shows the
        ' first Heading, because both blocks write the same Heading key.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170535)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170554)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351170443)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170457)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170476)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170493)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170126)
            Heading = StringLookup.ac(-351170680)
        End If
        MsgBox(StringLookup.ac(-351155135) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SelectedSubcategory is only read in this file, never written, so these handlers and
        ' ApplySelection see whatever value it holds at the time.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170143)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170160)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351170175)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170059)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170076)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170091)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170106)
            Heading = StringLookup.ac(-351170680)
        End If
        MsgBox(StringLookup.ac(-351154715) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub ActionButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' As in the other handlers, a Category outside the six tested keys with no subcategory
        ' match changes neither field before the dialog.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170249)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351170266)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351170281)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351170293)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351170182)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351170197)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351170212)
            Heading = StringLookup.ac(-351170680)
        End If
        MsgBox(StringLookup.ac(-351154917) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    Private Sub ActionButton16_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Like every handler here, it ends with one message box whatever matched, so each click
        ' produces a dialog.
        If Category = StringLookup.ac(-351173416) Then
            Detail = BaseValue & StringLookup.ac(-351170227)
            Heading = StringLookup.ac(-351171033)
        End If
        If SelectedSubcategory = StringLookup.ac(-351173437) Then
            Detail = StringLookup.ac(-351168837)
            Heading = StringLookup.ac(-351171033)
        End If
        If Category = StringLookup.ac(-351173579) Then
            Detail = BaseValue & StringLookup.ac(-351168853)
            Heading = StringLookup.ac(-351170960)
        End If
        If Category = StringLookup.ac(-351166302) Then
            Detail = BaseValue & StringLookup.ac(-351168866)
            Heading = StringLookup.ac(-351170965)
        End If
        If Category = StringLookup.ac(-351165601) Then
            Detail = BaseValue & StringLookup.ac(-351168884)
            Heading = StringLookup.ac(-351170999)
        End If
        If Category = StringLookup.ac(-351166282) Then
            Detail = BaseValue & StringLookup.ac(-351168772)
            Heading = StringLookup.ac(-351170650)
        End If
        If Category = StringLookup.ac(-351165592) Then
            Detail = BaseValue & StringLookup.ac(-351168788)
            Heading = StringLookup.ac(-351170680)
        End If
        MsgBox(StringLookup.ac(-351153487) & Heading & Description & Detail, vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Shows a fixed notice and changes no state.
    ''' </summary>
    Private Sub ShowInfo(ByVal sender As Object, ByVal e As System.EventArgs)
        MsgBox(StringLookup.ac(-351150455), vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Opens the same lookup key as OpenWebsiteLink. Process.Start on this framework hands the
    ''' string to the shell, so the default handler for it opens.
    ''' </summary>
    Private Sub OpenHelpLink(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start(StringLookup.ac(-351150296))
    End Sub

    ''' <summary>
    ''' Shows a fixed notice and changes no state.
    ''' </summary>
    Private Sub ShowNotice(ByVal sender As Object, ByVal e As System.EventArgs)
        MsgBox(StringLookup.ac(-351172799), vbOKOnly, StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' Sets BaseValue and Description from Category and the checked option. The Click handlers at the
    ''' top of this file read these values afterwards. This is an ElseIf chain, so only the first true branch runs.
    ''' "And" evaluates both sides every time, which only reads Checked and has no side effect.
    ''' </summary>
    Private Sub ApplySelection(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This test comes before the SelectedSubcategory branch. With OptionRadio10 checked, that
        ' branch is never reached for this Category.
        If Category = StringLookup.ac(-351173416) And OptionRadio10.Checked = True Then
            ' Worked example: Category at the first key with OptionRadio10 checked sets these two
            ' values. A later Button5_Click then shows its prefix, the first Heading, this
            ' Description, and this BaseValue followed by the Button5 suffix.
            BaseValue = StringLookup.ac(-351168804)
            Description = StringLookup.ac(-351168827)
        ElseIf Category = StringLookup.ac(-351173416) And SelectedSubcategory = StringLookup.ac(-351173437) Then
            ' This branch sets only Description, so BaseValue keeps what the last apply left. In
            ' the Click handlers, the first Category block still joins that old BaseValue, but the
            ' SelectedSubcategory block after it replaces Detail with a suffix alone.
            Description = StringLookup.ac(-351168972)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio12.Checked = True Then
            ' If more than one radio were checked at once, the one tested first would win.
            ' OptionRadio10 comes before all the others under both Category keys.
            BaseValue = StringLookup.ac(-351168992)
            Description = StringLookup.ac(-351168983)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio11.Checked = True Then
            ' OptionRadio11 is the only radio tested under both Category keys whose BaseValue key
            ' differs between them. OptionRadio10, 12, 9, 8, 7, 6, ElesRadio and 13 share theirs.
            BaseValue = StringLookup.ac(-351168996)
            Description = StringLookup.ac(-351169019)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio9.Checked = True Then
            BaseValue = StringLookup.ac(-351168908)
            Description = StringLookup.ac(-351168899)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio8.Checked = True Then
            BaseValue = StringLookup.ac(-351168916)
            Description = StringLookup.ac(-351168936)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio7.Checked = True Then
            BaseValue = StringLookup.ac(-351168955)
            Description = StringLookup.ac(-351168946)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio6.Checked = True Then
            BaseValue = StringLookup.ac(-351168579)
            Description = StringLookup.ac(-351168600)
        ElseIf Category = StringLookup.ac(-351173416) And ElesRadio.Checked = True Then
            BaseValue = StringLookup.ac(-351168615)
            Description = StringLookup.ac(-351168637)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio13.Checked = True Then
            BaseValue = StringLookup.ac(-351168523)
            Description = StringLookup.ac(-351168513)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio14.Checked = True Then
            BaseValue = StringLookup.ac(-351168531)
            Description = StringLookup.ac(-351168551)
        ElseIf Category = StringLookup.ac(-351173416) And OptionRadio23.Checked = True Then
            ' OptionRadio23 sets the same BaseValue and Description as the Else branch, so for
            ' this Category it gives the same result as having no matching option.
            BaseValue = ""
            Description = StringLookup.ac(-351150657)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio10.Checked = True Then
            ' Under this Category, the chain has no SelectedSubcategory test and no branch for
            ' OptionRadio14 or 23, so those fall to Else. OptionRadio15 to 22 have branches only
            ' here.
            BaseValue = StringLookup.ac(-351168804)
            Description = StringLookup.ac(-351168570)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio12.Checked = True Then
            BaseValue = StringLookup.ac(-351168992)
            Description = StringLookup.ac(-351168715)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio11.Checked = True Then
            BaseValue = StringLookup.ac(-351168730)
            Description = StringLookup.ac(-351168750)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio9.Checked = True Then
            BaseValue = StringLookup.ac(-351168908)
            Description = StringLookup.ac(-351168767)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio8.Checked = True Then
            BaseValue = StringLookup.ac(-351168916)
            Description = StringLookup.ac(-351168655)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio7.Checked = True Then
            BaseValue = StringLookup.ac(-351168955)
            Description = StringLookup.ac(-351168670)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio6.Checked = True Then
            BaseValue = StringLookup.ac(-351168579)
            Description = StringLookup.ac(-351168688)
        ElseIf Category = StringLookup.ac(-351166302) And ElesRadio.Checked = True Then
            BaseValue = StringLookup.ac(-351168615)
            Description = StringLookup.ac(-351168673)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio13.Checked = True Then
            BaseValue = StringLookup.ac(-351168523)
            Description = StringLookup.ac(-351169359)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio15.Checked = True Then
            BaseValue = StringLookup.ac(-351169372)
            Description = StringLookup.ac(-351169362)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio16.Checked = True Then
            ' OptionRadio15 and 16 share one Description key and differ only in BaseValue.
            BaseValue = StringLookup.ac(-351169380)
            Description = StringLookup.ac(-351169362)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio17.Checked = True Then
            BaseValue = StringLookup.ac(-351169399)
            Description = StringLookup.ac(-351169294)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio22.Checked = True Then
            BaseValue = StringLookup.ac(-351169311)
            Description = StringLookup.ac(-351169302)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio21.Checked = True Then
            ' Reuses the Description key of the OptionRadio8 branch.
            BaseValue = StringLookup.ac(-351169323)
            Description = StringLookup.ac(-351168655)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio20.Checked = True Then
            BaseValue = StringLookup.ac(-351160370)
            Description = StringLookup.ac(-351169313)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio19.Checked = True Then
            BaseValue = StringLookup.ac(-351169485)
            Description = StringLookup.ac(-351169475)
        ElseIf Category = StringLookup.ac(-351166302) And OptionRadio18.Checked = True Then
            BaseValue = StringLookup.ac(-351169489)
            Description = StringLookup.ac(-351169509)

        Else
            ' Every Category other than the two handled above lands here, including the ones the
            ' Click handlers above test. BaseValue is then empty, so their Detail becomes the suffix
            ' alone.
            BaseValue = ""
            Description = StringLookup.ac(-351150657)
        End If

        ' MsgBox is modal, so the panel and links appear only after the user dismisses it. The
        ' panel and links are revealed on every apply, including the Else case.
        MsgBox(StringLookup.ac(-351164816), vbOKOnly, StringLookup.ac(-351156700))
        ' Show on a control that is already visible leaves it visible, so applying again only
        ' repeats the message box before the same controls appear.
        Panel1.Show()
        LinkLabel01.Show()
        LinkLabel3.Show()
        LinkLabel4.Show()

    End Sub
    Private Sub OpenNextFormAndClose(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shows Form2 before this form closes, so a window stays on screen in between. Form2 is
        ' the default instance, so any state it held earlier is still there.
        Form2.Show()
        Me.Close()
    End Sub
    Private Sub OpenWebsiteLink(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Uses the same key as OpenHelpLink, so both links open the same target.
        System.Diagnostics.Process.Start(StringLookup.ac(-351150296))
    End Sub
    Private Sub OpenSupportLink(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Uses a different key from the other two links.
        System.Diagnostics.Process.Start(StringLookup.ac(-351156732))
    End Sub

End Class
