''' <summary>
''' Tests for the Form5 menu that StartProgram opens. Each case starts the program, presses a menu
''' button or function key, then checks the messages shown and which forms are open. OpenFormNames
''' reduces the open forms to a sorted, comma-joined list of class names, so one string states both
''' which forms opened and whether the menu closed. The challenge-mode theory fills the menu's text
''' boxes and clicks the Seventh button, then checks the warnings and the forms the entries route
''' to.
''' </summary>
Public Class Form5Tests

    ' The forms open after an action, by class name, message boxes left out.
    Private Shared Function OpenFormNames() As String
        ' Distinct collapses several open forms of one class into one name, and OrderBy fixes the
        ' order, so "Form2,Form6" reads the same whichever form opened first.
        Return String.Join(",", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name).Where(Function(n) n <> "MessageBoxForm").Distinct().OrderBy(Function(n) n))
    End Function

    <Fact>
    Public Sub StartsOnTheMenu()
        Dim main = StartProgram()
        ' Program.Forms.Form5 must be the same instance that StartProgram returns.
        Assert.Same(Program.Forms.Form5, main)
        Assert.True(main.Visible)
    End Sub

    ' Each screen change shows the next form and closes the menu.
    <Theory>
    <InlineData("FirstButton", "Form1")>
    <InlineData("SecondButton", "Form3")>
    <InlineData("ThirdButton", "Form6")>
    <InlineData("FourthButton", "Form11")>
    <InlineData("EighthButton", "Form2")>
    <InlineData("TenthButton", "Form4")>
    <InlineData("EleventhButton", "Form9")>
    <InlineData("TwelfthButton", "Form7")>
    Public Sub MenuButtonsOpenTheirForms(ByVal button As String, ByVal target As String)
        Dim menu = CType(StartProgram(), Form5)
        ' Find with True searches nested containers too; indexing with (0) throws if no control
        ' has that name.
        CType(menu.Controls.Find(button, True)(0), Button).PerformClick()
        ' The string holds only the target form, so the menu has closed.
        Assert.Equal(target, OpenFormNames())
    End Sub

    <Theory>
    <InlineData("FifthButton", "No Quit... Fool")>
    <InlineData("SixthButton", "Key are F1 to F12 Then 1 to 7 then ESC")>
    <InlineData("NinthButton", "Opening up the credits for this Application on conjugator.example. Please email me if you see information wrong author@conjugator.example")>
    Public Sub QuitInstructionsAndCreditsShowTheirMessages(ByVal button As String, ByVal message As String)
        Dim menu = CType(StartProgram(), Form5)
        Dim shown = Messages(Sub() CType(menu.Controls.Find(button, True)(0), Button).PerformClick())
        Assert.Equal({message}, shown)
        ' Buttons that only show a message leave the menu as the only open form.
        Assert.Equal("Form5", OpenFormNames())
    End Sub

    <Theory>
    <InlineData(Keys.F5, "Form4")>
    <InlineData(Keys.F8, "Form1")>
    <InlineData(Keys.F9, "Form3")>
    <InlineData(Keys.F10, "Form6")>
    <InlineData(Keys.F11, "Form2")>
    <InlineData(Keys.F12, "Form11")>
    Public Sub FunctionKeysOpenTheirForms(ByVal key As Keys, ByVal target As String)
        Dim menu = CType(StartProgram(), Form5)
        Press(menu, key)
        Assert.Equal(target, OpenFormNames())
    End Sub

    <Theory>
    <InlineData(Keys.F1, "I am to Short to make a Key Chart")>
    <InlineData(Keys.F3, "Key are F1 to F12 Then 1 to 7 then ESC")>
    Public Sub FunctionKeysShowTheirMessages(ByVal key As Keys, ByVal message As String)
        Dim menu = CType(StartProgram(), Form5)
        Assert.Equal({message}, Messages(Sub() Press(menu, key)))
    End Sub

    <Fact>
    Public Sub F7FocusesTheQuitQuitzyButton()
        Dim menu = CType(StartProgram(), Form5)
        Press(menu, Keys.F7)
        ' F7 moves focus to EleventhButton without clicking it.
        Assert.Same(menu.EleventhButton, menu.ActiveControl)
    End Sub

    <Fact>
    Public Sub F6RunsChallengeMode()
        Dim menu = CType(StartProgram(), Form5)
        ' Only the second box is filled; F6 gives the same message and form as the Seventh
        ' button's "audire" row.
        menu.SecondTextBox.Text = "audire"
        Assert.Equal({"Automatically Loaded 4th Conjugation"}, Messages(Sub() Press(menu, Keys.F6)))
        Assert.Equal("Form11", OpenFormNames())
    End Sub

    ' Challenge Mode: the special verbs warn and open Form7, the second box's list opens Form6,
    ' a 1st box ending in "o" or "es" only warns, then the endings pick the conjugation form.
    ' A rejected entry opens only its own form.
    <Theory>
    <InlineData("", "amare", "", "Automatically Loaded 1st Conjugation", "Form1")>
    <InlineData("", "audire", "", "Automatically Loaded 4th Conjugation", "Form11")>
    <InlineData("moneo", "monere", "", "Automatically loaded 2nd Conjugation", "Form3")>
    <InlineData("rego", "regere", "", "Automatically loaded 3rd Conjugation", "Form2,Form6")>
    <InlineData("sum", "", "", "You can not put that into TextBox1", "Form7")>
    <InlineData("do", "dare", "", "You can not put that into TextBox1", "Form7")>
    <InlineData("mitto", "mittere", "", "You can not put that into TextBox1", "Form7")>
    <InlineData("eo", "ire", "", "You can not put that into TextBox1", "Form7")>
    <InlineData("", "impero", "", "You can not put that into TextBox2", "Form6")>
    <InlineData("", "amare", "amo", "1st Principal Parts should not dend in this way please fix it before conjugate|Automatically Loaded 1st Conjugation", "Form1")>
    <InlineData("", "amare", "ames", "1st Principal Parts should not dend in this way please fix it before conjugate|Automatically Loaded 1st Conjugation", "Form1")>
    Public Sub ChallengeModeChecksTheEntriesAndRoutes(ByVal first As String, ByVal second As String, ByVal fourth As String, ByVal messages As String, ByVal forms As String)
        Dim menu = CType(StartProgram(), Form5)
        menu.FirstTextBox.Text = first
        menu.SecondTextBox.Text = second
        menu.FourthTextBox.Text = fourth
        ' The parameter messages hides the Messages helper, because Visual Basic names ignore
        ' case, so the call is qualified with Dialogs.
        Dim shown = Dialogs.Messages(Sub() menu.SeventhButton.PerformClick())
        ' A row can expect several messages joined with "|"; the "amo" and "ames" rows expect a
        ' warning followed by the 1st conjugation message.
        Assert.Equal(messages.Split("|"c), shown)
        ' The "rego" row leaves both Form2 and Form6 open.
        Assert.Equal(forms, OpenFormNames())
    End Sub
End Class
