' Builds and shows informational message boxes, and switches the form between two groups of
' panels. Each click handler stores fresh values in the shared form fields Result and sometimes
' ExtraSuffix. It then joins a prefix, stored stem strings or live text-box contents, and those
' fields into one MsgBox body, under a caption that every call here shares. The two link handlers
' show one panel set and hide the other, so after either runs only one set is visible. The
' Show…Status handlers choose their message from the Mode field, and every message reflects the
' fields and text boxes as they are at the moment of the click.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' None of the handlers below assign this field, yet it sits second in most joins. While it is
    ''' Nothing, the VB &amp; operator treats it as an empty string, so the message still builds and
    ''' that piece adds no characters.
    ''' </summary>
    Dim Stem As String

    ''' <summary>
    ''' Every show handler follows the same pattern: assign Result, and sometimes ExtraSuffix, then
    ''' join the pieces with no separators. With Branch "x", Stem "y", TextBox05Stem "z" and Result "w",
    ''' the body is the prefix followed by "xyzw". Any spacing must already be in the stored pieces.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Result is overwritten before the join, so a value left by an earlier click never reaches
        ' this message. The new value stays in the field after the box closes.
        Result = StringLookup.ac(-351155114)
        ' The third argument sets the caption. Leaving the second argument empty gives MsgBox its
        ' default OK-only button set, and the call blocks until the user closes the box.
        MsgBox(StringLookup.ac(-351163434) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    ''' <summary>
    ''' Button89 through Button117 repeat the Button72 join exactly, and only the two
    ''' StringLookup.ac arguments differ. Changing the shared order means editing every copy.
    ''' </summary>
    Private Sub Button89_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351154696)
        MsgBox(StringLookup.ac(-351163636) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button90_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351154898)
        MsgBox(StringLookup.ac(-351164235) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button91_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351154875)
        MsgBox(StringLookup.ac(-351164161) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button112_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351164374)
        MsgBox(StringLookup.ac(-351164394) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button113_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351164350)
        MsgBox(StringLookup.ac(-351164338) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button114_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351163908)
        MsgBox(StringLookup.ac(-351163928) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button115_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351164159)
        MsgBox(StringLookup.ac(-351164145) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button116_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351162694)
        MsgBox(StringLookup.ac(-351162712) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button117_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351162668)
        MsgBox(StringLookup.ac(-351162687) & Branch & Stem & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    ''' <summary>
    ''' These six handlers use TextBox02Stem where the ten handlers above use TextBox05Stem. The rest of the join
    ''' is the same, and only the prefix and Result lookups vary.
    ''' </summary>
    Private Sub Button118_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' The third piece is the stored field TextBox02Stem, not TextBox02.Text, so text typed
        ' into that box at click time is not read by these handlers.
        Result = StringLookup.ac(-351181047)
        MsgBox(StringLookup.ac(-351162761) & Branch & Stem & TextBox02Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button119_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351181572)
        MsgBox(StringLookup.ac(-351162439) & Branch & Stem & TextBox02Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button120_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351181593)
        MsgBox(StringLookup.ac(-351162392) & Branch & Stem & TextBox02Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button121_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351181614)
        MsgBox(StringLookup.ac(-351162622) & Branch & Stem & TextBox02Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button122_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351181603)
        MsgBox(StringLookup.ac(-351162545) & Branch & Stem & TextBox02Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button123_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351181623)
        MsgBox(StringLookup.ac(-351163139) & Branch & Stem & TextBox02Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    ''' <summary>
    ''' These six handlers use Selection in the third position. Otherwise they match the
    ''' handlers above.
    ''' </summary>
    Private Sub Button124_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Selection is read when the handler runs, so the message shows whatever that field holds
        ' at the click.
        Result = StringLookup.ac(-351163360)
        MsgBox(StringLookup.ac(-351163350) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button125_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351163302)
        MsgBox(StringLookup.ac(-351163322) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button126_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351162887)
        MsgBox(StringLookup.ac(-351162907) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button127_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351163134)
        MsgBox(StringLookup.ac(-351163122) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button128_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161666)
        MsgBox(StringLookup.ac(-351161685) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button129_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161636)
        MsgBox(StringLookup.ac(-351161655) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    ''' <summary>
    ''' Button130 to Button141 insert ExtraSuffix between TextBox03Stem and Result. The ExtraSuffix
    ''' lookup alternates in blocks of three handlers, so each Result ending is paired with one of
    ''' two fixed middle pieces.
    ''' </summary>
    Private Sub Button130_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161733)
        ' ExtraSuffix is assigned on every click even though its value never changes for this
        ' handler. As a result, the field always matches the message just shown.
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351161754) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button131_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161446)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351161467) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button132_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161541)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351161562) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button133_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161530)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351162189) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button134_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351162138)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351162157) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button135_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351162361)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351162253) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button136_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161944)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351161963) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button137_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161909)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351162056) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button138_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351162032)
        ExtraSuffix = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351162019) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button139_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351160608)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351160593) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button140_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351160828)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351160717) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub Button141_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351160407)
        ExtraSuffix = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351160425) & Branch & Stem & TextBox03Stem & ExtraSuffix & Result, , StringLookup.ac(-351156700))

    End Sub

    ''' <summary>
    ''' Makes Panel01 and Panel02 visible and hides Panel12 and Panel2, the exact inverse of
    ''' ShowOtherPanel. Both link handlers hide Panel1 and show LinkLabel1, so only LinkLabel2 and
    ''' LinkLabel3 trade visibility.
    ''' </summary>
    Private Sub ShowMainPanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Me.Panel01.Show()
        Me.Panel02.Show()
        Me.Panel12.Hide()
        Me.Panel2.Hide()
        Me.Panel1.Hide()
        Me.LinkLabel1.Show()
        Me.LinkLabel3.Hide()
        Me.LinkLabel2.Show()
    End Sub

    ''' <summary>
    ''' Mirror of ShowMainPanel. After it runs, LinkLabel3 is visible and LinkLabel2 is hidden, and
    ''' running ShowMainPanel reverses both along with the panels.
    ''' </summary>
    Private Sub ShowOtherPanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Me.Panel12.Show()
        Me.Panel2.Show()
        Me.Panel01.Hide()
        Me.Panel02.Hide()
        Me.Panel1.Hide()
        Me.LinkLabel1.Show()
        Me.LinkLabel3.Show()
        Me.LinkLabel2.Hide()
    End Sub

    ''' <summary>
    ''' The text box is read at click time, so the message reflects whatever is typed then. An empty
    ''' box contributes nothing between the prefix and PieceAfterTextBox01.
    ''' </summary>
    Private Sub button160_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Unlike the Branch-led handlers, this join starts with live text and never includes
        ' Branch or Stem. Selection fills the fourth position.
        Result = StringLookup.ac(-351160370)
        MsgBox(StringLookup.ac(-351160521) & TextBox01.Text & PieceAfterTextBox01 & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button161_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' This Result lookup also ends button167_Click, but the pieces before it differ, so the
        ' two messages are not interchangeable.
        Result = StringLookup.ac(-351158964)
        ExtraSuffix = StringLookup.ac(-351160568)
        ' Here Result comes before ExtraSuffix, the reverse of handlers Button130 to Button141.
        ' Swapping them changes the shown form.
        MsgBox(StringLookup.ac(-351160460) & TextBox01.Text & PieceAfterTextBox01 & TextBox03Stem & Result & ExtraSuffix, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button162_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351160482)
        ' From button162_Click on, DetailText takes the second position that Stem holds elsewhere.
        ' Button162 to button165 then vary the third piece among TextBox05Stem, TextBox02Stem and
        ' TextBox03Stem.
        MsgBox(StringLookup.ac(-351160503) & Branch & DetailText & TextBox05Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button163_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' This lookup also serves as ExtraSuffix in handlers Button133–135 and Button139–141,
        ' but here it is the final ending.
        Result = StringLookup.ac(-351156204)
        MsgBox(StringLookup.ac(-351161188) & Branch & DetailText & TextBox02Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button164_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Shares its Result lookup with button174_Click. ExtraSuffix follows Result here, as in
        ' button161_Click, and no other handler uses this ExtraSuffix lookup.
        Result = StringLookup.ac(-351164740)
        ExtraSuffix = StringLookup.ac(-351161105)
        MsgBox(StringLookup.ac(-351161126) & Branch & DetailText & TextBox03Stem & Result & ExtraSuffix, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button165_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' This lookup also serves as ExtraSuffix in handlers Button130–132 and Button136–138,
        ' while ExtraSuffix here reuses the value from button161_Click.
        Result = StringLookup.ac(-351152988)
        ExtraSuffix = StringLookup.ac(-351160568)
        MsgBox(StringLookup.ac(-351161326) & Branch & DetailText & TextBox03Stem & Result & ExtraSuffix, , StringLookup.ac(-351156700))

    End Sub

    Private Sub ShowSelectionDetails(ByVal sender As Object, ByVal e As EventArgs)

        ' Follows the Button124 to Button129 join of Branch, Stem, Selection and Result, and
        ' ShowSelectionSummary below does the same with its own lookups.
        Result = StringLookup.ac(-351161246)
        MsgBox(StringLookup.ac(-351161237) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button167_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Reuses the Result lookup of button161_Click but adds no ExtraSuffix, so the message ends
        ' directly after Result.
        Result = StringLookup.ac(-351158964)
        MsgBox(StringLookup.ac(-351161267) & Branch & Stem & TextBox03Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button168_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Combines DetailText with Selection, a pairing no other handler here uses.
        Result = StringLookup.ac(-351160934)
        MsgBox(StringLookup.ac(-351160955) & Branch & DetailText & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button169_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Sets neither Result nor ExtraSuffix, so both fields keep whatever an earlier click left.
        ' The last piece is the live TextBox03.Text, and with an empty box the message ends right
        ' after DetailText.
        MsgBox(StringLookup.ac(-351160877) & Branch & DetailText & TextBox03.Text, , StringLookup.ac(-351156700))

    End Sub

    Private Sub ShowSelectionSummary(ByVal sender As Object, ByVal e As EventArgs)

        ' The caption lookup is the same as everywhere else, so this box can be told apart from
        ' ShowSelectionDetails only by its body.
        Result = StringLookup.ac(-351161054)
        MsgBox(StringLookup.ac(-351161044) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button171_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161081)
        MsgBox(StringLookup.ac(-351160975) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button172_Click(ByVal sender As Object, ByVal e As EventArgs)

        Result = StringLookup.ac(-351161007)
        MsgBox(StringLookup.ac(-351160996) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button173_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Same Result lookup as button171_Click, so the two messages differ only in their
        ' prefix.
        Result = StringLookup.ac(-351161081)
        MsgBox(StringLookup.ac(-351159646) & Branch & Stem & Selection & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button174_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Shares this Result lookup with button164_Click. That handler uses DetailText and appends
        ' ExtraSuffix, so the endings overlap while the middles differ.
        Result = StringLookup.ac(-351164740)
        MsgBox(StringLookup.ac(-351159668) & Branch & Stem & TextBox03Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub button175_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Last of the Branch-led handlers. The Show…Status handlers after it begin with TextBox01
        ' text and ModePieceAfterTextBox01 instead of Branch.
        Result = StringLookup.ac(-351181771)
        MsgBox(StringLookup.ac(-351159606) & Branch & Stem & TextBox03Stem & Result, , StringLookup.ac(-351156700))

    End Sub

    Private Sub ShowModeOneStatus(ByVal sender As Object, ByVal e As EventArgs)

        ' The two Mode tests are separate Ifs, not ElseIf, so both are evaluated on each click.
        ' When Mode matches neither, no box appears and Result and ExtraSuffix keep their earlier
        ' values.
        If Mode = StringLookup.ac(-351159805) Then
            Result = StringLookup.ac(-351151015)
            ' This branch joins the stored TextBox02Stem. The other branch reads TextBox02.Text
            ' live and places ExtraSuffix before it.
            MsgBox(StringLookup.ac(-351159795) & TextBox01.Text & ModePieceAfterTextBox01 & TextBox02Stem & Result, , StringLookup.ac(-351156700))
        End If
        If Mode = StringLookup.ac(-351159730) Then
            ' Clearing Result makes the trailing Result add nothing, so the message ends with the
            ' contents of the second text box. It also leaves Result empty for any later reader.
            ' For example, with TextBox01 "a", ModePieceAfterTextBox01 "b", ExtraSuffix "c" and
            ' TextBox02 "d", the body is the prefix followed by "abcd".
            Result = ""
            ExtraSuffix = StringLookup.ac(-351159368)
            MsgBox(StringLookup.ac(-351159388) & TextBox01.Text & ModePieceAfterTextBox01 & ExtraSuffix & TextBox02.Text & Result, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowModeTwoStatus(ByVal sender As Object, ByVal e As EventArgs)

        ' Same two-branch layout as ShowModeOneStatus. Only the lookups for the prefix, Result and
        ' ExtraSuffix change.
        If Mode = StringLookup.ac(-351159805) Then
            Result = StringLookup.ac(-351182201)
            MsgBox(StringLookup.ac(-351159340) & TextBox01.Text & ModePieceAfterTextBox01 & TextBox02Stem & Result, , StringLookup.ac(-351156700))
        End If
        If Mode = StringLookup.ac(-351159730) Then
            Result = ""
            ExtraSuffix = StringLookup.ac(-351159529)
            MsgBox(StringLookup.ac(-351159547) & TextBox01.Text & ModePieceAfterTextBox01 & ExtraSuffix & TextBox02.Text & Result, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowModeThreeStatus(ByVal sender As Object, ByVal e As EventArgs)

        If Mode = StringLookup.ac(-351159805) Then
            ' This is the same Result lookup as the first branch of ShowModeFiveStatus, so those
            ' two first-branch messages differ only by their prefix.
            Result = StringLookup.ac(-351182316)
            MsgBox(StringLookup.ac(-351160137) & TextBox01.Text & ModePieceAfterTextBox01 & TextBox02Stem & Result, , StringLookup.ac(-351156700))
        End If
        ' In this branch the form ends with TextBox03Stem rather than the second text box. Handlers
        ' three to five share this Result lookup, and three and five also share the ExtraSuffix
        ' lookup.
        If Mode = StringLookup.ac(-351159730) Then
            ' Result is set to a real ending here, unlike the second branches of ShowModeOneStatus
            ' and ShowModeTwoStatus, which clear it.
            Result = StringLookup.ac(-351160068)
            ExtraSuffix = StringLookup.ac(-351160084)
            MsgBox(StringLookup.ac(-351160102) & TextBox01.Text & ModePieceAfterTextBox01 & ExtraSuffix & TextBox03Stem & Result, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowModeFourStatus(ByVal sender As Object, ByVal e As EventArgs)

        If Mode = StringLookup.ac(-351159805) Then
            Result = StringLookup.ac(-351181913)
            MsgBox(StringLookup.ac(-351160306) & TextBox01.Text & ModePieceAfterTextBox01 & TextBox02Stem & Result, , StringLookup.ac(-351156700))
        End If
        If Mode = StringLookup.ac(-351159730) Then
            Result = StringLookup.ac(-351160068)
            ' Apart from the prefix, this ExtraSuffix lookup is the only difference from the
            ' second branches of ShowModeThreeStatus and ShowModeFiveStatus. Only the piece
            ' between ModePieceAfterTextBox01 and TextBox03Stem changes.
            ExtraSuffix = StringLookup.ac(-351159883)
            MsgBox(StringLookup.ac(-351159899) & TextBox01.Text & ModePieceAfterTextBox01 & ExtraSuffix & TextBox03Stem & Result, , StringLookup.ac(-351156700))
        End If
    End Sub

    Private Sub ShowModeFiveStatus(ByVal sender As Object, ByVal e As EventArgs)

        ' ShowModeFiveStatus repeats the Result and ExtraSuffix lookups of ShowModeThreeStatus in
        ' both branches, so its messages differ from that handler's only in the prefix.
        If Mode = StringLookup.ac(-351159805) Then
            Result = StringLookup.ac(-351182316)
            MsgBox(StringLookup.ac(-351159856) & TextBox01.Text & ModePieceAfterTextBox01 & TextBox02Stem & Result, , StringLookup.ac(-351156700))
        End If
        If Mode = StringLookup.ac(-351159730) Then
            Result = StringLookup.ac(-351160068)
            ExtraSuffix = StringLookup.ac(-351160084)
            MsgBox(StringLookup.ac(-351160064) & TextBox01.Text & ModePieceAfterTextBox01 & ExtraSuffix & TextBox03Stem & Result, , StringLookup.ac(-351156700))
        End If
    End Sub

End Class
