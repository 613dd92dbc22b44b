''' <summary>
''' Turns three text inputs into strings built from fixed suffixes and shows them in message boxes.
''' Clicking the logo picture, or pressing F5, reads SingularEndingInput, EndingTypeInput and
''' NominalInput, picks a branch by the ending of SingularEndingInput and stores the pieces in the
''' form's fields; it may also show warnings or close this form and open another. The eleven answer
''' buttons then read those fields, choose a layout by typeend2 and join the pieces, so they show
''' nothing until a logo click has matched a branch. Function keys and link labels show help text,
''' open web pages or the main menu form, or move focus between the inputs.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Stem text. It is NominalInput minus its last character in the F branches, or
    ''' SingularEndingInput minus its last two characters in the M and DEP branches; answer buttons
    ''' put it after the first piece and typeend1.
    ''' </summary>
    Dim ecc As String
    ''' <summary>
    ''' Holds the full SingularEndingInput text from the last matching branch; answer buttons use it
    ''' in place of ecc in some layouts, mostly the M ones.
    ''' </summary>
    Dim ea As String
    ''' <summary>
    ''' ml is recalculated in each branch before use. It holds the length of NominalInput in some
    ''' branches and of SingularEndingInput in others.
    ''' </summary>
    Dim ml As Integer
    ''' <summary>
    ''' EndingTypeInput exactly as typed; it is the first piece of every string shown by AnswerZero
    ''' through AnswerFive.
    ''' </summary>
    Dim fb1 As String
    ''' <summary>
    ''' EndingTypeInput with a trailing "a" replaced by "ae", or with "ae" appended otherwise, so
    ''' "causa" gives "causae" and "lux" gives "luxae"; it is the first piece for AnswerSix through
    ''' AnswerEleven.
    ''' </summary>
    Dim fb2 As String
    ''' <summary>
    ''' Trailing suffix that each answer handler sets just before it uses it, so a value left by an
    ''' earlier click never reaches a message.
    ''' </summary>
    Dim fc As String
    ''' <summary>
    ''' Every branch sets this to "ae"; it sits between the first piece and the stem in each answer.
    ''' </summary>
    Dim typeend1 As String
    ''' <summary>
    ''' Layout selector holding "F", "M" or "DEP". It stays Nothing until a branch matches, and
    ''' until then every If in the answer handlers fails and nothing is shown.
    ''' </summary>
    Dim typeend2 As String
    ''' <summary>
    ''' Every branch sets this to "f", but only the F layout of AnswerFourButton2 uses it, as a
    ''' prefix.
    ''' </summary>
    Dim fct As String

    ''' <summary>
    ''' Maps F1 to F12 to actions. Each key has its own If, but one event carries one KeyCode, so
    ''' one action runs per press. The form receives KeyDown while a child control has focus only if
    ''' its KeyPreview property is True.
    ''' </summary>
    Private Sub Form2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' The F1 text matches HelpButton2_Click, so a change to one should be copied to the
            ' other.
            MsgBox("Help 101. To use just enter the following information: " & vbCrLf & "Nominal Singular Ending" & vbCrLf & "Type of Ending" & vbCrLf & "Nominal" & vbCrLf & "Then you will get the answer based on the information you gave up when you pressed the button. USE SOME BRAIN! :)", MsgBoxStyle.OkOnly, "ALD")
        End If
        If e.KeyCode = Keys.F2 Then
            ' F2 and F4 pass fixed web addresses to Process.Start; SupportLinkLabel uses the same
            ' address as F4.
            Process.Start("http://decliner-blog.example")
        End If
        If e.KeyCode = Keys.F3 Then
            ' This matches OpenMainMenuButton_Click. Form6 is shown before this form closes.
            Form6.Show()
            Me.Close()
        End If
        If e.KeyCode = Keys.F4 Then
            Process.Start("http://www.sourceforge.net")
        End If
        If e.KeyCode = Keys.F5 Then
            ' F5 runs the whole logo computation, including its warnings and any switch to another
            ' form. The handler reads neither argument, so a new EventArgs is enough.
            LogoPictureBox_Click(sender, New EventArgs())
        End If
        If e.KeyCode = Keys.F6 Then
            ' F6 and F7 only display text in a message box; nothing is opened.
            MsgBox("http://en.wikipedia.org/wiki/Technology_%28commodity%29", MsgBoxStyle.OkOnly, "ALD")
        End If
        If e.KeyCode = Keys.F7 Then
            MsgBox("MD.htm#exmple", MsgBoxStyle.OkOnly, "ALD")
        End If
        If e.KeyCode = Keys.F8 Then
            ' F8, F9 and F10 move the caret to the ending type, singular ending and nominal
            ' inputs.
            EndingTypeInput.Focus()
        End If
        If e.KeyCode = Keys.F9 Then
            SingularEndingInput.Focus()
        End If
        If e.KeyCode = Keys.F10 Then
            NominalInput.Focus()
        End If
        If e.KeyCode = Keys.F11 Then
            MsgBox("If you would like to buy a source code file, comment, or product enter 'contact@decliner.example' User name: 'sampleuser' and passwords: '<password>' (goes for something that takes about 10 dollars/coin/money to download).", MsgBoxStyle.OkOnly, "ALD")
        End If
        If e.KeyCode = Keys.F12 Then
            MsgBox("Correct Algorithum string manipulation", MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub


    ''' <summary>
    ''' Main computation. Four separate If blocks test the end of SingularEndingInput, and each
    ''' block that matches overwrites the shared fields, so the last match wins. If nothing matches,
    ''' the fields keep the values from the previous click. The empty-field checks, the redirects
    ''' and the final message then run whatever the branches did.
    ''' </summary>
    Private Sub LogoPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoPictureBox.Click
        ' Right returns the whole string when it is shorter than the count, so a short input just
        ' fails the comparison instead of throwing.
        If Microsoft.VisualBasic.Right(SingularEndingInput.Text, 9) = "-ossa/i/o" Then
            ml = Len(NominalInput.Text)
            If Microsoft.VisualBasic.Right(EndingTypeInput.Text, 1) = "a" Then
                ' All four branches choose the first piece the same way, so fb1 and fb2 depend
                ' only on EndingTypeInput, never on which ending matched.
                fb1 = EndingTypeInput.Text
                Dim tstr As Integer = Len(EndingTypeInput.Text)
                ' The text ends in "a", so its length is at least 1 and tstr - 1 is never
                ' negative; a lone "a" gives "ae".
                fb2 = Microsoft.VisualBasic.Left(EndingTypeInput.Text, tstr - 1) & "ae"
            Else
                fb1 = EndingTypeInput.Text
                ' With no trailing "a" nothing is removed, so an empty box gives just "ae".
                fb2 = EndingTypeInput.Text & "ae"
            End If
            ' This drops the last character of NominalInput, so "abc" gives "ab". Math.Max keeps the
            ' count at zero for an empty NominalInput, because Left rejects a negative length.
            ecc = Microsoft.VisualBasic.Left(NominalInput.Text, Math.Max(ml - 1, 0))
            ea = SingularEndingInput.Text
            typeend1 = "ae"
            ' F layout: the answers use ecc, which is NominalInput minus its last character,
            ' except AnswerZero, which uses ea.
            typeend2 = "F"
            fct = "f"
        End If
        ' Any text that ends in "-ossa/i/o" also ends in "i/o", so for such input both blocks run;
        ' they assign the same values, and this one just overwrites the first.
        If Microsoft.VisualBasic.Right(SingularEndingInput.Text, 3) = "i/o" Then
            ml = Len(NominalInput.Text)
            If Microsoft.VisualBasic.Right(EndingTypeInput.Text, 1) = "a" Then
                fb1 = EndingTypeInput.Text
                Dim tstr As Integer = Len(EndingTypeInput.Text)
                fb2 = Microsoft.VisualBasic.Left(EndingTypeInput.Text, tstr - 1) & "ae"
            Else
                fb1 = EndingTypeInput.Text
                fb2 = EndingTypeInput.Text & "ae"
            End If
            ea = SingularEndingInput.Text
            ecc = Microsoft.VisualBasic.Left(NominalInput.Text, Math.Max(ml - 1, 0))
            typeend1 = "ae"
            typeend2 = "F"
            fct = "f"
        End If
        'M
        If Microsoft.VisualBasic.Right(SingularEndingInput.Text, 7) = "os/ei/e" Then
            ml = Len(SingularEndingInput.Text)
            If Microsoft.VisualBasic.Right(EndingTypeInput.Text, 1) = "a" Then
                fb1 = EndingTypeInput.Text
                Dim tstr As Integer = Len(EndingTypeInput.Text)
                fb2 = Microsoft.VisualBasic.Left(EndingTypeInput.Text, tstr - 1) & "ae"
            Else
                fb1 = EndingTypeInput.Text
                fb2 = EndingTypeInput.Text & "ae"
            End If
            ' This drops the last two characters of SingularEndingInput, so "dominus" gives "domin".
            ' SingularEndingInput needs at least two characters, or Left gets a negative length and
            ' throws.
            ecc = Microsoft.VisualBasic.Left(SingularEndingInput.Text, ml - 2)
            ea = SingularEndingInput.Text
            typeend1 = "ae"
            ' M layout: most answers use ea, the full ending text, while AnswerZero and AnswerFour
            ' use the shortened ecc.
            typeend2 = "M"
            fct = "f"
        End If
        'M1
        If Microsoft.VisualBasic.Right(SingularEndingInput.Text, 5) = "is/ni" Then
            ml = Len(SingularEndingInput.Text)
            If Microsoft.VisualBasic.Right(EndingTypeInput.Text, 1) = "a" Then
                fb1 = EndingTypeInput.Text
                Dim tstr As Integer = Len(EndingTypeInput.Text)
                fb2 = Microsoft.VisualBasic.Left(EndingTypeInput.Text, tstr - 1) & "ae"
            Else
                fb1 = EndingTypeInput.Text
                fb2 = EndingTypeInput.Text & "ae"
            End If
            ' This is the same two-character trim as the M branch, so "ignis/ni" (8 characters)
            ' gives "ignis/" (6 characters).
            ecc = Microsoft.VisualBasic.Left(SingularEndingInput.Text, ml - 2)
            ea = SingularEndingInput.Text
            typeend1 = "ae"
            ' DEP layout: every answer uses ecc. AnswerZero, AnswerThree and AnswerFour append
            ' "is/ni", and AnswerEight and AnswerEleven append "T3/o".
            typeend2 = "DEP"
            fct = "f"
        End If
        ' Each empty input gets its own message and none of them stops the handler, so with all
        ' three empty, three boxes appear in a row. An empty SingularEndingInput matches no
        ' branch, because Right gives "", so the fields keep their earlier values.
        If SingularEndingInput.Text = "" Then
            MsgBox("Please enter in the nominal singular ending", MsgBoxStyle.Critical, "ALD")
        End If
        If NominalInput.Text = "" Then
            MsgBox("Please enter in the nominal", MsgBoxStyle.Critical, "ALD")
        End If
        If EndingTypeInput.Text = "" Then
            MsgBox("Please enter in the type of the ending", MsgBoxStyle.Critical, "ALD")
        End If
        ' Only one of these redirects can run, because they form one ElseIf chain. Each one shows
        ' the target form before closing this one, then leaves this handler, so the check below
        ' does not run.
        If Microsoft.VisualBasic.Right(NominalInput.Text, 4) = "bb/u" Then
            MsgBox("Programatical Error not reaching out to... in this case form 1 i and form 2 u." & vbCrLf & vbCrLf & "In further enhancements customized codes will be created for accomedating these points.", MsgBoxStyle.Critical, "ALD")
            Form5.Show()
            Me.Close()
            Exit Sub
        ElseIf Microsoft.VisualBasic.Right(NominalInput.Text, 3) = "e/u" Then
            MsgBox("Programatical Error not putting together 1 + 2 at the place of i and u. In this case form 1 e and form 2 a.", MsgBoxStyle.Critical, "ALD")
            Form3.Show()
            Me.Close()
            Exit Sub
        ElseIf Microsoft.VisualBasic.Right(NominalInput.Text, 4) = "T3/o" Then
            MsgBox("Programatical Error in that there is no ending phrase accomplished by itself in programaticalism. In this case a + o.", MsgBoxStyle.Critical, "ALD")
            Form8.Show()
            Me.Close()
            Exit Sub
        ElseIf Microsoft.VisualBasic.Right(NominalInput.Text, 7) = "os/ei/e" Then
            MsgBox("Programatical Error in idea that E + U = anything." & vbCrLf & "If they as is mentioned in the CLI meet themselves they will create a toknan hyre (and? And Hi/Hy?) The life half of the illusion the toknan and then they will create another toknan and at least in the code that is the sign the sign um. Inversion idea of clarification (S) is only when the halves are going down hill after meeting. This is the computer is the man and the machine meet halfway but it is anything but hyre. Hyre is coming home together though at the end (in reference to maleism and femaleism). . inversions in the user code 1 to the -un -e declension and user code 6 (retard) -ignis -ig nominal singular ends. Examples follow 'egunDEP.exe /-un/-ig.     ", MsgBoxStyle.Critical, "ALD")
            Form4.Show()
            Me.Close()
            Exit Sub
        End If
        ' This is reached only when no redirect ran. Not binds tighter than And, so the test is
        ' true only when all three inputs are non-empty; then a fixed message is shown and
        ' ResultPanel is hidden. If any input is empty, the panel is left as it was.
        If Not SingularEndingInput.Text = "" And Not NominalInput.Text = "" And Not EndingTypeInput.Text = "" Then
            MsgBox("This program is currently being upgraded to version 3.0 Barbie? C define, When upgraded by 14-17 services in Civil C I as Barbie and Defines for Barbie word Def: The Ultimate Seamstress for Day of the dead2 (notice it rhymes): and updraded again to a full beta version when Civil2 is added to the program. " & ", Civil1 is present. Civil2 is NOT present. " & "The programming computer language behind Civil1 is really a combination of Pascal; with also, even heavier programming in: Conditional Branch and Loop (CBAL). CBAL is the procedure of being if and then etc..." & ", Civil2 is NOT present. " & "When hydrated Civil3 will be added and Civil4 languages adding to the over self Civil autocracy when try runs are used in Civil5 other standard languages are enveloped in a decendental inversion; inversion reversing; and, halving halfway of the letters and handling of their carriage, otherwise called GPC, keyboarding in standard languages (GMC, for grounded middle carriage and GDC for grounded down carriage). Then each requiring one of the other presently to properly type something as (qz is barely a word but still in this year of 2010 is still recognized as an English Dictionary word my German after English supporter). For instance with GDC I have to rely on both my left to press the computer shift, pencilt then type and my left hand to type the other letters that I need to accomplish the land of the puffin birth of the new baby (raven chick) in GMC it is just more letters on the left hand to push then pull and press again without the right hand in this prospect. For the time being though all of the changes for to be made will be on the back of the Pascal programming language. It operates that for every statement S that must be true, when the author encapsulates the statement yeah that would be and if then statement certain letters or word S must follow and that inside out answer and S, all inclusive, must then become or equate true. E.g..  If Form1a Statement A = True and Form1a Statement B = True then  If Statement A = True and Statement B = True then Form1a Equation Equal product Sign is True. This ensures that all intelligible assumed statements throughout the program are true. Of course a person can over S statement, too when not closing an if with end if and begining a new if there is room for error. In some languages (J like C) a statement that this is supposed to happen at where of this is not the end must not be ablbe to end in if of course we do not even have end if statements in Real.vb it is all automatic Then, of course the equivalent Real (bigger numbers) language program command to C++ (more+=) other equivalent program is pseudo multinary BLG (like bigamy (bigger more than one of one thing that statement S must then complete as it equate S before it will run program and say True you not can run program if program does not statement True Paskel people understand because last by gotoX command or  require or hidden statment true G. In this treatment begin and end start and stop stop.      " & "___Thanks for purchasing the Brivelia Latin Decliner Edition number 2! It, read previous held up, has 146 conversion system code settings input by 5 code forms of which, .it.represents, only: 5 Nouns, 25 Nominal/Adjectival Possibly Verbish Declension Endings.. All ended versions can be created created from AC Nouns by the code program spiral center out form inside ends spiralling by 1 unit at a time inside out ( Just like the alphabet code as we recite it at ABC so in CBA Civil Form SSDF code, for instance, DC is third, FE is fifth).     " & "_As you can better see within, Or actually take a better look! now being INSIDE , the forms of the Declension Interface having five forms of which the first 3 represent user code arguments of which the last 2 represent the regular forms of expressing their counter-inverses or reverse positions in a codish interface way. Inner positions first at the beginning of speaking to the AI in the open tongue of Civil, Open Source Arbitrary Programming Language Latin, also known as Latin1 or Civil1 (pronounced Civics). For instance of. Helen? and Bicucullinus (HeliceCHNa) or Helen And Biccullin of. Definitely not bigger than. Heleneans and Biccullinis  or larger than  Heleusians and Biccununthampaloosies  (HeliCHNa/s)? Soon to be Civil2 as it unleashes more comments of the past then read its reversing to -sa x? Taxes be Taxex 2 be... Helesian + Express = Explosives 2." & ",  And even if it is not everyone but only a few people are doing it together it is still unification in the society as the AI's or people in their Codish Interface. Theo! yeah, so this is the LAST! point.  " & "Up with odd/even forms 1 + 2, 3 + 4; Change math settings  in this program no. 4 yeah only  This is LAST, last man, this is LAST because Set six was advanced Set 1s all replaced with Set sixes only. To allow for equilateral center pointing to an equilaterally defined thing. Not side by side divergence. But this divergence is toward the inside out of the new interfaces for what they like or what they like as decided or what you need to hear or what you know what they are talking about or ... hey, at least the inside in an outside intermutation (Inside Out only!) Inside in Outside why, for this is not an outside out or an inside in prospect but always an inside out interface led computer codish construction yeah.  after the updates are made by you or I, at the sides a device will call positives and negatives for when 123 appear on or at or against 321 from, yeah always post mathmatically it will bring up all or a little or as many as is appropriate.  Formula is 25 + 121 (except for people form therefore 146 because we do not know their interior or exterior) used for internal math calculation for codish Internet inverse calculation to present more materials. In full fledge claim language, though with Excel, Windows 2007 Word at the core inside out A_at_A... C  around B in Constructionality.Nexuses , yeah. With Binary Data though this may change who knows at this time when today is for giving and tomorrow for taking.  Thank You very much for purchasing/using this software code creation and assembliment.   (This product cum program was written in only sixes claim language and does not compute or accept any threes or spaces as any part of the input just use -# for any comments. Then some data, in the form of 0's 1's and 2's, cannot be ran on this machine. Believe me try it and see this .ini only program reads Sets 1 and 2 of the will to be later developed Set titled 6 settings system which religion will only have so many helenas. Total helenas in the system is 121, more to be added in the next version when we call it civil (the settings system number 6 will be called, eventually, when built into the code Salvai as Hel/s and I?. Sets 3 and 4 will be the in only private endolarian can only I read that full edition of the standard system of user settings with which I as practice? The best editions will be are a product of my work. As is mentioned in the first sentence of this paragraph Sets 3 and 4 can see, hear and then applicate the information in Selected and Set Series 1 of 6       into -u situations interpersons.);", MsgBoxStyle.OkOnly, "ALD")
            ResultPanel.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Each answer handler tests typeend2 with three separate Ifs; one string can equal one value,
    ''' so at most one message appears. Worked F example with EndingTypeInput "causa", NominalInput
    ''' "rosa" and SingularEndingInput "-ossa/i/o": fb1 is "causa", typeend1 is "ae" and ecc is
    ''' "ros", so this shows "causaae-ossa/i/o".
    ''' </summary>
    Private Sub AnswerZeroButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerZeroButton2.Click
        If typeend2 = "F" Then
            ' This branch uses ea, the full SingularEndingInput text, where the DEP branch below uses
            ' the shortened ecc.
            MsgBox("" & fb1 & typeend1 & ea, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = "is/ni"
            ' With SingularEndingInput "ignis/ni" and EndingTypeInput "lux", ecc is "ignis/", so
            ' this shows "luxaeignis/is/ni".
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            ' With SingularEndingInput "deos/ei/e" and EndingTypeInput "causa", ecc is "deos/ei",
            ' so this shows "causaaedeos/ei" with no suffix.
            MsgBox("" & fb1 & typeend1 & ecc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' F and DEP both use ecc with an empty fc, so the F example gives "causaaeros"; the M layout
    ''' uses ea instead.
    ''' </summary>
    Private Sub AnswerOneButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerOneButton2.Click
        If typeend2 = "F" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' This gives the same string as AnswerOneButton2 in every layout.
    ''' </summary>
    Private Sub AnswerTwoButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerTwoButton2.Click
        If typeend2 = "F" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' Appends "is/ni" in all three layouts, so the F example gives "causaaerosis/ni".
    ''' </summary>
    Private Sub AnswerThreeButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerThreeButton2.Click
        If typeend2 = "F" Then
            fc = "is/ni"
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = "is/ni"
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = "is/ni"
            MsgBox("" & fb1 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' Only this handler uses fct. The F layout puts "f" in front, giving "fcausaaeros" for the
    ''' example, and the M layout uses ecc without fc.
    ''' </summary>
    Private Sub AnswerFourButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerFourButton2.Click
        If typeend2 = "F" Then
            fc = ""
            MsgBox("" & fct & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = "is/ni"
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            MsgBox("" & fb1 & typeend1 & ecc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' This gives the same string as AnswerOneButton2 and AnswerTwoButton2 in every layout.
    ''' </summary>
    Private Sub AnswerFiveButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerFiveButton2.Click
        If typeend2 = "F" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = ""
            MsgBox("" & fb1 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' From here on the first piece is fb2 instead of fb1. With "causa" the F example gives
    ''' "causaeaeros"; with "lux" and "ignis/ni" the DEP layout gives "luxaeaeignis/".
    ''' </summary>
    Private Sub AnswerSixButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerSixButton2.Click
        If typeend2 = "F" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' This gives the same string as AnswerSixButton2 in every layout.
    ''' </summary>
    Private Sub AnswerSevenButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerSevenButton2.Click
        If typeend2 = "F" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' Appends "T3/o" in all three layouts, so the F example gives "causaeaerosT3/o".
    ''' </summary>
    Private Sub AnswerEightButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerEightButton2.Click
        If typeend2 = "F" Then
            fc = "T3/o"
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = "T3/o"
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = "T3/o"
            MsgBox("" & fb2 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' This gives the same string as AnswerSix, AnswerSeven and AnswerTen.
    ''' </summary>
    Private Sub AnswerNineButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerNineButton2.Click
        If typeend2 = "F" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    Private Sub AnswerTenButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerTenButton2.Click
        If typeend2 = "F" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = ""
            MsgBox("" & fb2 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    ''' <summary>
    ''' This gives the same string as AnswerEightButton2, ending in "T3/o", in every layout.
    ''' </summary>
    Private Sub AnswerElevenButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerElevenButton2.Click
        If typeend2 = "F" Then
            fc = "T3/o"
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "DEP" Then
            fc = "T3/o"
            MsgBox("" & fb2 & typeend1 & ecc & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
        If typeend2 = "M" Then
            fc = "T3/o"
            MsgBox("" & fb2 & typeend1 & ea & fc, MsgBoxStyle.OkOnly, "ALD")
        End If
    End Sub

    Private Sub HelpButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton2.Click
        MsgBox("Help 101. To use just enter the following information: " & vbCrLf & "Nominal Singular Ending" & vbCrLf & "Type of Ending" & vbCrLf & "Nominal" & vbCrLf & "Then you will get the answer based on the information you gave up when you pressed the button. USE SOME BRAIN! :)", MsgBoxStyle.OkOnly, "ALD")

    End Sub

    Private Sub AboutButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton2.Click
        MsgBox(ChrW(169) & " 2010 http://decliner-blog.example", MsgBoxStyle.OkOnly, "ALD")
    End Sub

    Private Sub OpenMainMenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenMainMenuButton.Click
        ' This is the same path as the F3 key. Form6 is shown before this form closes.
        Form6.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This opens the same address as the F4 key.
    ''' </summary>
    Private Sub SupportLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SupportLinkLabel.LinkClicked
        Process.Start("http://www.sourceforge.net")
    End Sub

    Private Sub ContactLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ContactLinkLabel.LinkClicked
        ' This passes a fixed web page address to Process.Start; no form state is read.
        Process.Start("http://en.wikibooks.org/wiki/Brivelia_Latin_Decliner_Inside_Source_Editor")
    End Sub

End Class
