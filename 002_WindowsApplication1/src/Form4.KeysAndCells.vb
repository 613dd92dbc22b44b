' Handles two kinds of input for Form4: function keys pressed on the form, and a long run of
' handlers with the standard event signature that each show a message box. F1 to F12 either show a
' fixed message, start a process, hand over to Form5, run ValidateAndProceed, or move focus to one
' of five text boxes. Each ShowReport handler first overwrites the shared field CurrentValue, and
' from 54 on also SecondaryValue, then shows text joined from a StringLookup.ac prefix and other
' form fields. Because those two fields are assigned inside the handler, the most recent handler's
' values stay in them for any later reader in the class. Every message box in the file gets its
' caption from the same argument, -351156700, so all of them share one caption.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key is tested in its own If rather than an ElseIf chain, but KeyCode holds a single
    ''' value, so at most one branch acts per key press. When a child control such as a text box has
    ''' focus, Windows Forms raises the form's KeyDown only if KeyPreview is True. Keys without a
    ''' branch, including the letter keys, pass through with no effect.
    ''' </summary>
    Private Sub OnFunctionKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' MsgBox is called with no Buttons argument, so the box has only an OK button. The
            ' call is modal, so this handler returns only after the user dismisses it.
            MsgBox(StringLookup.ac(-351157958), , StringLookup.ac(-351156700))
        End If
        If e.KeyCode = Keys.F2 Then
            ' There is no Try block, so an exception from Process.Start, for example when the
            ' target cannot be opened, propagates out of this key handler. F4 follows the same
            ' path with a different argument.
            Process.Start(StringLookup.ac(-351156732))
        End If
        If e.KeyCode = Keys.F3 Then
            ' Form5 is shown before this form closes, so the user has a window open throughout the
            ' switch. The If blocks after this one are still evaluated once Close returns, but
            ' none of them match F3.
            Call Form5.Show()
            Call Me.Close()
        End If
        If e.KeyCode = Keys.F4 Then
            Process.Start(StringLookup.ac(-351156639))
        End If
        If e.KeyCode = Keys.F5 Then
            ' F5 runs the same routine as the validation step. It passes the form as sender,
            ' together with a fresh EventArgs, because the key event carries no event data that
            ' ValidateAndProceed needs.
            Call ValidateAndProceed(sender, New System.EventArgs())
        End If
        If e.KeyCode = Keys.F6 Then
            ' F6 and F7 differ from F1 only in the message argument. All three use the shared
            ' caption argument.
            MsgBox(StringLookup.ac(-351156661), , StringLookup.ac(-351156700))
        End If
        If e.KeyCode = Keys.F7 Then
            MsgBox(StringLookup.ac(-351156239), , StringLookup.ac(-351156700))
        End If
        If e.KeyCode = Keys.F8 Then
            ' The focus keys do not follow box number order: F8 goes to box 01, F9 to 04, F10 to
            ' 02, F11 to 05 and F12 to 03. Changing the tab order of the boxes does not affect
            ' this mapping.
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
    Private Sub OnEventNoOp(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub OnEmptyHandlerOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub OnEmptyHandlerTwo(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub OnEmptyHandlerThree(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub ShowTitleMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Joins the prefix, the entry from box 01, BaseValue and _firstInput. An empty box gives ""
        ' rather than Nothing, so the prompt simply shows no entry. This handler leaves
        ' CurrentValue untouched.
        MsgBox(StringLookup.ac(-351156425) + TextBox01.Text + BaseValue + _firstInput, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CurrentValue must be assigned before the MsgBox line, which reads it. ShowReport01 to 05
        ' and 12 to 17 all build the same shape: prefix, entry from box 01, BaseValue, _stem2,
        ' CurrentValue. With entry "x" and the other three pieces "A", "B" and "C", the text after
        ' the prefix is "xABC".
        CurrentValue = StringLookup.ac(-351156368)
        ' When MsgBox opens, CurrentValue already holds this handler's value, so anything that
        ' reads the field while the dialog is up sees the new value. Each ShowReport handler uses
        ' a different prefix argument, so the prefix is what tells the messages apart.
        MsgBox(StringLookup.ac(-351156360) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This handler has the same shape as ShowReport01, with one difference on the next line.
        CurrentValue = StringLookup.ac(-351157069)
        ' Unlike ShowReport01, 03 to 05 and 12 to 17, this message uses AltBaseValue where the
        ' others use BaseValue. A change to BaseValue therefore does not show up here.
        MsgBox(StringLookup.ac(-351157061) + TextBox01.Text + AltBaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351157023)
        MsgBox(StringLookup.ac(-351157013) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351157213)
        MsgBox(StringLookup.ac(-351157203) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351181229)
        MsgBox(StringLookup.ac(-351157137) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351181219)
        ' ShowReport06 to 11 ignore the typed entry and join _stem1 and Code instead. Their
        ' text stays the same whatever is in box 01.
        MsgBox(StringLookup.ac(-351156845) + _stem1 + Code + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport07(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351181240)
        ' Like ShowReport06, this message depends only on fields and on the StringLookup.ac
        ' arguments. Pressing it twice shows the same text, unless Code or the stem fields change
        ' between the two presses.
        MsgBox(StringLookup.ac(-351156772) + _stem1 + Code + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport08(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351180877)
        MsgBox(StringLookup.ac(-351156984) + _stem1 + Code + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport09(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351180866)
        MsgBox(StringLookup.ac(-351155552) + _stem1 + Code + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351180885)
        MsgBox(StringLookup.ac(-351155477) + _stem1 + Code + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351180904)
        MsgBox(StringLookup.ac(-351155690) + _stem1 + Code + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' ShowReport12 to 17 go back to the box 01 shape after the 06 to 11 run. A typed entry of "x"
    ''' appears right after the prefix here, just as it does in ShowReport01.
    ''' </summary>
    Private Sub ShowReport12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351180924)
        MsgBox(StringLookup.ac(-351155648) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport13(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351164444)
        MsgBox(StringLookup.ac(-351155321) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport14(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351164627)
        MsgBox(StringLookup.ac(-351155408) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport15(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351164607)
        MsgBox(StringLookup.ac(-351155354) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport16(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351165303)
        MsgBox(StringLookup.ac(-351156050) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport17(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351165390)
        MsgBox(StringLookup.ac(-351156010) + TextBox01.Text + BaseValue + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    ''' <summary>
    ''' The CurrentValue argument here, -351156204, is also the SecondaryValue argument in
    ''' ShowReport57 to 59. The two fields can therefore hold the same text after this handler and
    ''' after one of those three.
    ''' </summary>
    Private Sub ShowReport18(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351156204)
        ' ShowReport18 to 35 join _stem1, Title and _stem5. ShowReport36 uses _firstInput
        ' in that place, and 37 to 53 use _stem2. None of these read any answer box.
        MsgBox(StringLookup.ac(-351156196) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport19(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351156134)
        ' ShowReport19 to 35 differ from ShowReport18 only in their two StringLookup.ac arguments.
        ' The joined pieces are always _stem1, Title and _stem5, in that order.
        MsgBox(StringLookup.ac(-351156155) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport20(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351155835)
        MsgBox(StringLookup.ac(-351155826) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport21(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351155912)
        MsgBox(StringLookup.ac(-351155933) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport22(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351155872)
        MsgBox(StringLookup.ac(-351155860) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport23(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154518)
        MsgBox(StringLookup.ac(-351154538) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport24(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154475)
        MsgBox(StringLookup.ac(-351154496) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport25(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154688)
        MsgBox(StringLookup.ac(-351154677) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport26(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154611)
        MsgBox(StringLookup.ac(-351154248) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport27(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154203)
        MsgBox(StringLookup.ac(-351154222) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport28(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154415)
        MsgBox(StringLookup.ac(-351154402) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport29(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154338)
        MsgBox(StringLookup.ac(-351154358) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport30(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351155061)
        MsgBox(StringLookup.ac(-351154955) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport31(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351155137)
        ' ShowReport49 passes the same CurrentValue argument as this handler, -351155137. After
        ' either one runs, CurrentValue holds the same text, but the two messages differ in prefix
        ' and in _stem5 versus _stem2.
        MsgBox(StringLookup.ac(-351155158) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport32(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351155114)
        MsgBox(StringLookup.ac(-351155135) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport33(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154696)
        MsgBox(StringLookup.ac(-351154715) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport34(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154898)
        MsgBox(StringLookup.ac(-351154917) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport35(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351154875)
        MsgBox(StringLookup.ac(-351153487) + _stem1 + Title + _stem5 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport36(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351153412)
        ' _firstInput is also the last piece of the ShowTitleMessage text. With _stem1 "p", Title
        ' "q", _firstInput "r" and CurrentValue "s", the text after the prefix is "pqrs".
        MsgBox(StringLookup.ac(-351153436) + _stem1 + Title + _firstInput + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport37(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351153625)
        ' With _stem1 "p", Title "q", _stem2 "r" and CurrentValue "s", the text after the prefix
        ' is "pqrs". ShowReport18 with the same values and _stem5 "t" gives "pqts" instead.
        MsgBox(StringLookup.ac(-351153647) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport38(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351153577)
        MsgBox(StringLookup.ac(-351153599) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport39(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351153167)
        MsgBox(StringLookup.ac(-351153157) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport40(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351153346)
        MsgBox(StringLookup.ac(-351153367) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport41(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351180817)
        ' From ShowReport41 on, several CurrentValue arguments sit close to those used in
        ' ShowReport05 to 11. They are still distinct values, so each handler leaves its own text
        ' in CurrentValue.
        MsgBox(StringLookup.ac(-351153320) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport42(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351180837)
        MsgBox(StringLookup.ac(-351154041) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport43(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351180858)
        MsgBox(StringLookup.ac(-351154119) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport44(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351181005)
        MsgBox(StringLookup.ac(-351154066) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport45(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351181024)
        MsgBox(StringLookup.ac(-351153779) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport46(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351181011)
        MsgBox(StringLookup.ac(-351153888) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport47(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351181029)
        MsgBox(StringLookup.ac(-351153836) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport48(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351181047)
        MsgBox(StringLookup.ac(-351152506) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport49(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This CurrentValue argument is the same one ShowReport31 passes. Changing it here leaves
        ' ShowReport31 as it is, because each handler holds its own literal.
        CurrentValue = StringLookup.ac(-351155137)
        MsgBox(StringLookup.ac(-351152589) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport50(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351162371)
        ' ShowReport50 to 53 keep the ShowReport37 shape. Only the prefix and CurrentValue
        ' arguments change.
        MsgBox(StringLookup.ac(-351152542) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport51(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351162601)
        MsgBox(StringLookup.ac(-351152228) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport52(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351162557)
        MsgBox(StringLookup.ac(-351152183) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport53(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351163151)
        MsgBox(StringLookup.ac(-351152265) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport54(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ShowReport54 to 61 add _stem3 and SecondaryValue between Title and CurrentValue.
        ' SecondaryValue is assigned on every call before the message is built, from one of two
        ' lookup arguments, so it never carries over from a previous button.
        CurrentValue = StringLookup.ac(-351152967)
        ' ShowReport54 to 56, 60 and 61 pass -351152988 for SecondaryValue, while 57 to 59 pass
        ' -351156204. With _stem1 "p", Title "q", _stem3 "r", SecondaryValue "u" and CurrentValue
        ' "s", the text after the prefix is "pqrus".
        SecondaryValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351152979) + _stem1 + Title + _stem3 + SecondaryValue + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport55(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351152943)
        SecondaryValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351152933) + _stem1 + Title + _stem3 + SecondaryValue + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport56(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351153151)
        SecondaryValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351153140) + _stem1 + Title + _stem3 + SecondaryValue + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport57(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351152708)
        ' This SecondaryValue argument is the one ShowReport18 uses for CurrentValue. The same
        ' text can therefore appear twice in this message if CurrentValue happened to match it,
        ' but here CurrentValue gets its own argument.
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351152727) + _stem1 + Title + _stem3 + SecondaryValue + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport58(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351152660)
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351152679) + _stem1 + Title + _stem3 + SecondaryValue + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport59(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351152867)
        SecondaryValue = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351152887) + _stem1 + Title + _stem3 + SecondaryValue + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport60(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351152818)
        ' ShowReport60 goes back to the SecondaryValue argument of 54 to 56. The group is split 3,
        ' 3, 2 between the two arguments.
        SecondaryValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351151430) + _stem1 + Title + _stem3 + SecondaryValue + CurrentValue, , StringLookup.ac(-351156700))
    End Sub
    Private Sub ShowReport61(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CurrentValue = StringLookup.ac(-351151392)
        SecondaryValue = StringLookup.ac(-351152988)
        ' After the box closes, CurrentValue and SecondaryValue keep this handler's values until
        ' another ShowReport handler overwrites them. ShowReport01 to 53 leave SecondaryValue as
        ' it was.
        MsgBox(StringLookup.ac(-351151380) + _stem1 + Title + _stem3 + SecondaryValue + CurrentValue, , StringLookup.ac(-351156700))
    End Sub

End Class
