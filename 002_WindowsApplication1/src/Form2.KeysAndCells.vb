Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs on the form's own KeyDown. While a child control has focus, keys arrive here only
    ''' if KeyPreview is set on the form. Each key is tested separately, but KeyCode holds one key,
    ''' so at most one branch acts per press. Shift, Ctrl and Alt are ignored, so Shift+F1 behaves
    ''' like F1.
    ''' </summary>
    Private Sub HandleFunctionKeys(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 reads only stored strings and no box. It gives the same message whether or not the
        ' boxes have been filled or validated.
        If e.KeyCode = Keys.F1 Then
            ' The same caption key, -351156700, titles every message box on this form. Changing
            ' that one entry retitles all of them.
            MsgBox(StringLookup.GetString(-351157958), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))

        End If
        ' F2 and F4 both launch a stored target through the shell. They differ only in the key
        ' they read.
        If e.KeyCode = Keys.F2 Then
            ' Process.Start hands the string to the shell, which opens it with its default
            ' handler. If no handler is found it throws Win32Exception, and nothing here catches
            ' it.
            System.Diagnostics.Process.Start(StringLookup.GetString(-351156732))
        End If
        If e.KeyCode = Keys.F3 Then
            ' Form3 is shown before this form closes so that a form stays open. Closing a form
            ' shown without ShowDialog disposes it, so this instance must not be used after this
            ' line.
            Form3.Show()
            ' After Close the remaining tests still run. KeyCode is F3, so none of them match and
            ' no control of the closed form is touched.
            Me.Close()
        End If
        If e.KeyCode = Keys.F4 Then
            ' Behaves as F2 does when the shell finds no handler for this target.
            System.Diagnostics.Process.Start(StringLookup.GetString(-351156639))
        End If
        If e.KeyCode = Keys.F5 Then
            ' The handler is passed the form as sender and a plain EventArgs rather than
            ' LinkLabelLinkClickedEventArgs, so it must not rely on a clicked link or link data
            ' from its arguments.
            LinkLabel1_LinkClicked(sender, New System.EventArgs)

        End If
        ' F6 and F7 use the same OkOnly box as F1, each with its own text key and the shared
        ' caption.
        If e.KeyCode = Keys.F6 Then
            MsgBox(StringLookup.GetString(-351156661), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))

        End If
        If e.KeyCode = Keys.F7 Then
            MsgBox(StringLookup.GetString(-351156239), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))

        End If
        ' F8 to F12 move focus to TextBox1, 5, 2, 4 and 3 in that order, not in box number order.
        ' Keep this mapping in step with any help text that lists the keys.
        If e.KeyCode = Keys.F8 Then
            ' Focus returns False without raising an error if the box cannot take focus, for
            ' example when it is hidden or disabled. The result is ignored here, so such a press
            ' does nothing.
            TextBox1.Focus()

        End If
        If e.KeyCode = Keys.F9 Then
            TextBox5.Focus()

        End If
        If e.KeyCode = Keys.F10 Then
            TextBox2.Focus()

        End If
        If e.KeyCode = Keys.F11 Then
            TextBox4.Focus()

        End If
        ' F12 is the last branch. A key outside F1 to F12 passes through the method and has no
        ' effect here.
        If e.KeyCode = Keys.F12 Then
            TextBox3.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Has an empty body and no Handles clause. Attaching it to an event with AddHandler would run
    ''' no code.
    ''' </summary>
    Private Sub HandlePlaceholderEvent(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Like HandlePlaceholderEvent, this takes the standard EventHandler signature with an empty
    ''' body. It can be attached to any such event with no visible result.
    ''' </summary>
    Private Sub HandleNoOpEventOne(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Another empty EventHandler-shaped body. Attaching it changes nothing a user can see.
    ''' </summary>
    Private Sub HandleNoOpEventTwo(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Empty body as well. It reads and writes no field, so its place among the handlers does not
    ''' matter.
    ''' </summary>
    Private Sub HandleNoOpEventThree(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This and the ShowReportMessage handlers have no Handles clause, so a click reaches them only
    ''' if they are attached with AddHandler. The message is built as a prefix, the typed word in
    ''' TextBox1, then stored pieces. Joining a String field that is still Nothing with &amp; adds
    ''' nothing rather than throwing.
    ''' </summary>
    Private Sub ShowTitleMessage(ByVal sender As Object, ByVal e As System.EventArgs)
        ' MsgBox is modal, so the form takes no further keys or clicks until OK is pressed.
        MsgBox(StringLookup.GetString(-351156425) & TextBox1.Text & _afterBox1 & _text1, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' If this runs before LinkLabel1_LinkClicked has ever run, _afterBox1 and _stem2 are still
    ''' Nothing and drop out. The message is then just the prefix, the typed word and the ending.
    ''' </summary>
    Private Sub ShowReportMessage01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' _ending is a single field shared by every handler. Each one overwrites it before
        ' building its message, so the field keeps whatever the last clicked link set. The
        ' assignment must come before MsgBox or the previous link's text would appear.
        _ending = StringLookup.GetString(-351156368)
        ' With TextBox1 holding "wolf", the box reads in this order: the prefix, "wolf",
        ' _afterBox1, _stem2 (TextBox2 as cut at the last validate), then the ending stored on the
        ' line above.
        MsgBox(StringLookup.GetString(-351156360) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Overwrites the shared _ending first, as ShowReportMessage01 does. After this runs the
        ' field keeps this handler's ending until another handler replaces it.
        _ending = StringLookup.GetString(-351157069)
        ' Unlike its neighbours, this one adds _afterBox1Alt after the typed word where the others add
        ' _afterBox1.
        MsgBox(StringLookup.GetString(-351157061) & TextBox1.Text & _afterBox1Alt & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351157023)
        ' Same order of pieces as ShowReportMessage01. Only the prefix and ending keys change.
        MsgBox(StringLookup.GetString(-351157013) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351157213)
        MsgBox(StringLookup.GetString(-351157203) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351157146)
        MsgBox(StringLookup.GetString(-351157137) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351156823)
        ' ShowReportMessage06 to 11 leave out TextBox1.Text and join _stem1 and _afterStem1Alt
        ' instead, so the typed word has no effect on these forms.
        MsgBox(StringLookup.GetString(-351156845) & _stem1 & _afterStem1Alt & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage07(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351156782)
        ' _stem1 is TextBox1 as cut by the last validate, not the live box. An edit to TextBox1
        ' made after F5 shows up in this message only after the next validate.
        MsgBox(StringLookup.GetString(-351156772) & _stem1 & _afterStem1Alt & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage08(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351156962)
        MsgBox(StringLookup.GetString(-351156984) & _stem1 & _afterStem1Alt & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage09(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155532)
        MsgBox(StringLookup.GetString(-351155552) & _stem1 & _afterStem1Alt & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155457)
        MsgBox(StringLookup.GetString(-351155477) & _stem1 & _afterStem1Alt & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155669)
        MsgBox(StringLookup.GetString(-351155690) & _stem1 & _afterStem1Alt & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155625)
        ' ShowReportMessage12 to 17 return to the pattern of 01. They use the live TextBox1.Text
        ' with _afterBox1 and _stem2.
        MsgBox(StringLookup.GetString(-351155648) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage13(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155299)
        MsgBox(StringLookup.GetString(-351155321) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage14(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155258)
        MsgBox(StringLookup.GetString(-351155408) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage15(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155334)
        MsgBox(StringLookup.GetString(-351155354) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage16(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351156062)
        ' Because TextBox1.Text is read live, editing TextBox1 after validating changes this
        ' message at once. _stem2 still reflects TextBox2 as of the last validate.
        MsgBox(StringLookup.GetString(-351156050) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage17(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155989)
        MsgBox(StringLookup.GetString(-351156010) & TextBox1.Text & _afterBox1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage18(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351156204)
        ' ShowReportMessage18 to 35 follow one pattern: prefix, _stem1, _afterStem1, _stem4, then
        ' _ending. Only the two keys differ from one handler to the next.
        MsgBox(StringLookup.GetString(-351156196) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage19(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351156134)
        ' _stem4 is TextBox4 without its last character, so "dogs" contributes "dog". It stays
        ' Nothing until a validate has found TextBox4 non-empty.
        MsgBox(StringLookup.GetString(-351156155) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage20(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155835)
        MsgBox(StringLookup.GetString(-351155826) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage21(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155912)
        MsgBox(StringLookup.GetString(-351155933) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage22(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155872)
        MsgBox(StringLookup.GetString(-351155860) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage23(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154518)
        MsgBox(StringLookup.GetString(-351154538) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage24(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154475)
        MsgBox(StringLookup.GetString(-351154496) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage25(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154688)
        MsgBox(StringLookup.GetString(-351154677) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage26(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154611)
        MsgBox(StringLookup.GetString(-351154248) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage27(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154203)
        MsgBox(StringLookup.GetString(-351154222) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage28(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154415)
        MsgBox(StringLookup.GetString(-351154402) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage29(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154338)
        MsgBox(StringLookup.GetString(-351154358) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage30(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155061)
        MsgBox(StringLookup.GetString(-351154955) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage31(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155137)
        MsgBox(StringLookup.GetString(-351155158) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage32(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351155114)
        MsgBox(StringLookup.GetString(-351155135) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage33(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154696)
        MsgBox(StringLookup.GetString(-351154715) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage34(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154898)
        MsgBox(StringLookup.GetString(-351154917) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage35(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154875)
        MsgBox(StringLookup.GetString(-351153487) & _stem1 & _afterStem1 & _stem4 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage36(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' _text1 is TextBox5's text from the last validate that found that box non-empty. Emptying
        ' TextBox5 later leaves the older value in place.
        _ending = StringLookup.GetString(-351153412)
        ' This one uses _text1 where ShowReportMessage18 to 35 use _stem4.
        MsgBox(StringLookup.GetString(-351153436) & _stem1 & _afterStem1 & _text1 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage37(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153625)
        ' ShowReportMessage37 to 53 use _stem2 in the slot where ShowReportMessage18 to 35 use
        ' _stem4.
        MsgBox(StringLookup.GetString(-351153647) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage38(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153577)
        ' _stem2 is TextBox2 minus its last three characters. For example, "played" has length 6,
        ' and 6 - 3 = 3 gives "pla".
        MsgBox(StringLookup.GetString(-351153599) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage39(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153167)
        MsgBox(StringLookup.GetString(-351153157) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage40(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153346)
        MsgBox(StringLookup.GetString(-351153367) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage41(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153299)
        MsgBox(StringLookup.GetString(-351153320) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage42(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154019)
        MsgBox(StringLookup.GetString(-351154041) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage43(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153971)
        MsgBox(StringLookup.GetString(-351154119) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage44(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351154078)
        MsgBox(StringLookup.GetString(-351154066) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage45(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153791)
        MsgBox(StringLookup.GetString(-351153779) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage46(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153869)
        MsgBox(StringLookup.GetString(-351153888) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage47(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153817)
        MsgBox(StringLookup.GetString(-351153836) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage48(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152484)
        MsgBox(StringLookup.GetString(-351152506) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage49(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152441)
        MsgBox(StringLookup.GetString(-351152589) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage50(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152522)
        MsgBox(StringLookup.GetString(-351152542) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage51(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152240)
        MsgBox(StringLookup.GetString(-351152228) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage52(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152164)
        MsgBox(StringLookup.GetString(-351152183) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage53(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152374)
        MsgBox(StringLookup.GetString(-351152265) & _stem1 & _afterStem1 & _stem2 & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage54(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152967)
        ' ShowReportMessage54 to 56 all use this key for _extraEnding, while 57 to 59 use another, so the
        ' group splits three and three.
        _extraEnding = StringLookup.GetString(-351152988)
        ' ShowReportMessage54 to 59 add _stem3 and then _extraEnding before _ending, so the order of
        ' these pieces in the message is fixed here.
        MsgBox(StringLookup.GetString(-351152979) & _stem1 & _afterStem1 & _stem3 & _extraEnding & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage55(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152943)
        _extraEnding = StringLookup.GetString(-351152988)
        ' Sets _extraEnding again even though ShowReportMessage54 uses the same key. The previous
        ' clicked handler may have left the other group's value in the shared field.
        MsgBox(StringLookup.GetString(-351152933) & _stem1 & _afterStem1 & _stem3 & _extraEnding & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage56(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351153151)
        _extraEnding = StringLookup.GetString(-351152988)
        MsgBox(StringLookup.GetString(-351153140) & _stem1 & _afterStem1 & _stem3 & _extraEnding & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage57(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152708)
        ' This key is the same one ShowReportMessage18 reads for its _ending, so editing that
        ' entry changes both messages; 58 and 59 share it as well.
        _extraEnding = StringLookup.GetString(-351156204)
        ' _stem3 is TextBox3 minus its last two characters. For example, "going" has length 5, and
        ' 5 - 2 = 3 gives "goi".
        MsgBox(StringLookup.GetString(-351152727) & _stem1 & _afterStem1 & _stem3 & _extraEnding & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage58(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152660)
        ' Same _extraEnding key as ShowReportMessage57. It has to be assigned here too, because 54
        ' to 56 leave a different value in the field.
        _extraEnding = StringLookup.GetString(-351156204)
        MsgBox(StringLookup.GetString(-351152679) & _stem1 & _afterStem1 & _stem3 & _extraEnding & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    Private Sub ShowReportMessage59(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = StringLookup.GetString(-351152867)
        _extraEnding = StringLookup.GetString(-351156204)
        ' Last of the 57 to 59 group. After it runs, _extraEnding and _ending keep its values
        ' until another report handler overwrites them.
        MsgBox(StringLookup.GetString(-351152887) & _stem1 & _afterStem1 & _stem3 & _extraEnding & _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' The validate step (F5). It cuts the stems the cells read from the five boxes, names each
    ''' empty box, sends listed entries to other forms and shows the panels and links once all five
    ''' boxes hold text. F5 passes a plain EventArgs, so e is taken as EventArgs.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        ' On Error Resume Next makes any statement that raises a runtime error be skipped, with
        ' execution continuing at the next statement. A failed lookup or form show therefore does
        ' not stop the later checks, and no error reaches the caller.
        On Error Resume Next
        ' The length is taken first because the cut on the next lines keeps exactly length minus
        ' one characters.
        _textBox1Length = Len(TextBox1.Text)
        ' A trailing character equal to the stored value is dropped: a five-character entry ending
        ' in it gives its first four characters as _stem1. Any other entry is copied whole.
        If Strings.Right(TextBox1.Text, 1) = StringLookup.GetString(-351151015) Then
            _stem1 = Strings.Left(TextBox1.Text, _textBox1Length - 1)
        Else : _stem1 = TextBox1.Text
        End If
        ' These four joining pieces are loaded only here. The report handlers see them only after
        ' this method has run at least once, through F5 or a link click.
        _afterStem1Alt = StringLookup.GetString(-351151030)
        _afterStem1 = StringLookup.GetString(-351150667)
        _afterBox1 = StringLookup.GetString(-351150657)
        _afterBox1Alt = StringLookup.GetString(-351150681)
        ' Each box is checked on its own. An empty box raises its own Critical message and leaves
        ' its derived field at its earlier value, then the method moves on, so one run can show
        ' several messages.
        If TextBox5.Text = String.Empty Then
            MsgBox(StringLookup.GetString(-351150716), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        Else : _text1 = TextBox5.Text
        End If
        If TextBox2.Text = String.Empty Then
            MsgBox(StringLookup.GetString(-351150639), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        Else
            _textBox2Length = Len(TextBox2.Text)
            ' Math.Max keeps the length at zero or more, since Strings.Left throws on a negative
            ' length. For example, "ab" gives Max(2 - 3, 0) = 0 and an empty _stem2, while
            ' "walked" gives "wal".
            _stem2 = Strings.Left(TextBox2.Text, Math.Max(_textBox2Length - 3, 0))
        End If
        If TextBox4.Text = String.Empty Then
            MsgBox(StringLookup.GetString(-351150786), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        Else
            _textBox4Length = Len(TextBox4.Text)
            ' The empty test above guarantees at least one character, so this length is never
            ' negative. A one-character entry such as "x" yields an empty _stem4.
            _stem4 = Strings.Left(TextBox4.Text, _textBox4Length - 1)
        End If
        If TextBox3.Text = String.Empty Then
            MsgBox(StringLookup.GetString(-351150837), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        Else
            _textBox3Length = Len(TextBox3.Text)
            ' Same guard as _stem2, but with two characters. For example, "a" gives Max(-1, 0) = 0
            ' and an empty _stem3, while "runs" gives "ru".
            _stem3 = Strings.Left(TextBox3.Text, Math.Max(_textBox3Length - 2, 0))
        End If
        ' TextBox1 is checked last and this check only warns. _stem1 was already built at the top,
        ' and the routing checks below still run when this box is empty.
        If TextBox1.Text = String.Empty Then
            MsgBox(StringLookup.GetString(-351150760), MsgBoxStyle.Critical, StringLookup.GetString(-351156700))
        End If
        ' Each entry is fetched from StringLookup on every call, so the array is rebuilt each time
        ' the method runs.
        Dim firstList() As String = {StringLookup.GetString(-351165766), StringLookup.GetString(-351165788), StringLookup.GetString(-351165808),
                                     StringLookup.GetString(-351165796), StringLookup.GetString(-351165816), StringLookup.GetString(-351165708),
                                     StringLookup.GetString(-351165725), StringLookup.GetString(-351165713), StringLookup.GetString(-351165732),
                                     StringLookup.GetString(-351165750), StringLookup.GetString(-351165897), StringLookup.GetString(-351165916),
                                     StringLookup.GetString(-351165933), StringLookup.GetString(-351165923), StringLookup.GetString(-351165946),
                                     StringLookup.GetString(-351165839), StringLookup.GetString(-351165828), StringLookup.GetString(-351165848),
                                     StringLookup.GetString(-351165865), StringLookup.GetString(-351165886), StringLookup.GetString(-351165520),
                                     StringLookup.GetString(-351165509), StringLookup.GetString(-351165530), StringLookup.GetString(-351165548),
                                     StringLookup.GetString(-351165537), StringLookup.GetString(-351165557), StringLookup.GetString(-351165448),
                                     StringLookup.GetString(-351165467), StringLookup.GetString(-351165487), StringLookup.GetString(-351165475),
                                     StringLookup.GetString(-351165493)}
        ' Enumerable.Contains uses default string equality, so the match is exact and
        ' case-sensitive. TextBox5 must equal an entry character for character, with no trimming.
        If firstList.Contains(TextBox5.Text) Then
            ' Passing Nothing as the title makes MsgBox show the application's title instead of
            ' the shared caption. The three pair checks below reuse this same text key and target
            ' form.
            MsgBox(StringLookup.GetString(-351165641), MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            ' Exit Sub right after Close keeps the later checks from reading or showing this
            ' form's controls once it has been closed.
            Me.Close()
            Exit Sub
        End If
        ' And in Visual Basic does not short-circuit, so both comparisons always run. Both are
        ' plain string tests, so the result is the same as AndAlso here.
        If TextBox5.Text = StringLookup.GetString(-351165571) And TextBox2.Text = StringLookup.GetString(-351165592) Then
            MsgBox(StringLookup.GetString(-351165641), MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        ' The pairs are tested in order and the first match wins. TextBox5 and TextBox2 must both
        ' match exactly for the branch to fire.
        If TextBox5.Text = StringLookup.GetString(-351165612) And TextBox2.Text = StringLookup.GetString(-351165601) Then
            MsgBox(StringLookup.GetString(-351165641), MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        If TextBox5.Text = StringLookup.GetString(-351165621) And TextBox2.Text = StringLookup.GetString(-351166282) Then
            MsgBox(StringLookup.GetString(-351165641), MsgBoxStyle.OkOnly, Nothing)
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        Dim secondList() As String = {StringLookup.GetString(-351166256), StringLookup.GetString(-351166244), StringLookup.GetString(-351166261),
                                      StringLookup.GetString(-351166407), StringLookup.GetString(-351166425), StringLookup.GetString(-351166441),
                                      StringLookup.GetString(-351166459)}
        ' Reached only when no TextBox5 rule above matched. This list is tested against TextBox2,
        ' not TextBox5, with the same exact, case-sensitive matching.
        If secondList.Contains(TextBox2.Text) Then
            MsgBox(StringLookup.GetString(-351166346), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            Form6.Show()
            Me.Close()
            Exit Sub
        End If
        ' Strings.Right returns the whole text when it is shorter than the count. For example,
        ' "ab" is compared as "ab" rather than failing.
        If Strings.Right(TextBox2.Text, 3) = StringLookup.GetString(-351166302) Then
            MsgBox(StringLookup.GetString(-351166292), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            Form1.Show()
            Me.Close()
            Exit Sub
        End If
        ' Tested after the previous suffix, so a TextBox2 whose ending matched above has already
        ' left and never reaches this branch.
        If Strings.Right(TextBox2.Text, 3) = StringLookup.GetString(-351182551) Then
            MsgBox(StringLookup.GetString(-351182573), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            Form11.Show()
            Me.Close()
            Exit Sub
        End If
        ' This key is also an entry of firstList, so a TextBox5 exactly equal to it already left
        ' through the first branch. Only entries that end with it without being equal to it reach
        ' this branch.
        If Strings.Right(TextBox5.Text, 2) = StringLookup.GetString(-351165923) Then
            MsgBox(StringLookup.GetString(-351166044), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            Form3.Show()
            Me.Close()
            Exit Sub
        End If
        ' Reached only when no routing rule fired. Every box is tested again here, so if any box
        ' reported empty above, the panels and links are not shown in this run.
        If TextBox5.Text <> String.Empty And TextBox2.Text <> String.Empty And TextBox4.Text <> String.Empty And TextBox3.Text <> String.Empty And TextBox1.Text <> String.Empty Then
            MsgBox(StringLookup.GetString(-351164816), MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
            ' Nothing in this method hides these controls. Once shown, they stay visible through
            ' later validates even if a box is emptied afterwards.
            Panel3.Show()
            Panel2.Show()
            LinkLabel03.Show()
            LinkLabel02.Show()
            LinkLabel01.Show()
        End If
    End Sub

End Class
