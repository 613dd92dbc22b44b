' Builds conjugation messages for the form: each button handler writes fixed words into the shared
' Result field, and sometimes into ExtraSuffix, then joins them with other form-level text fields
' into a MsgBox under one title. Many handlers branch on Mode, which SwitchToModeA and
' SwitchToModeB set to one of two StringLookup.ac values. When Mode matches neither value, those
' handlers do nothing. Because Result and ExtraSuffix are fields, the words one click writes stay
' there until a later handler overwrites them. OpenMainPanel changes which panels and link labels
' are visible.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Dim CategoryText As String

    Private Sub button181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Result is assigned before the message is built, so this branch's box ends with the word
        ' just set, and the word stays in Result after the handler returns.
        If Mode = StringLookup.ac(-351159805) Then Result = "root"
        ' Example: with box text "am", ModePieceAfterTextBox01 "o" and TextBox02Stem still Nothing, the box reads
        ' "Conjugation: amoroot".
        If Mode = StringLookup.ac(-351159805) Then MsgBox("Conjugation: " + TextBox01.Text + ModePieceAfterTextBox01 + TextBox02Stem + Result, , Title:="Brivelia Latin Conjugator")
        ' In the second mode both fields are set first; with TextBox01 "am",
        ' ModePieceAfterTextBox01 "o" and TextBox03Stem "s", the box reads "Conjugation:
        ' amopersonstense".
        If Mode = StringLookup.ac(-351159730) Then Result = "tense"
        If Mode = StringLookup.ac(-351159730) Then ExtraSuffix = "person"
        If Mode = StringLookup.ac(-351159730) Then MsgBox("Conjugation: " + TextBox01.Text + ModePieceAfterTextBox01 + ExtraSuffix + TextBox03Stem + Result, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub ShowCodeMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike button181, the message starts from Branch and CodeText rather than from the text
        ' box, and button183 repeats these same steps.
        If Mode = StringLookup.ac(-351159805) Then Result = "stem"
        If Mode = StringLookup.ac(-351159805) Then MsgBox("Conjugation: " + Branch + CodeText + TextBox02Stem + Result, , Title:="Brivelia Latin Conjugator")
        If Mode = StringLookup.ac(-351159730) Then Result = "ending"
        If Mode = StringLookup.ac(-351159730) Then ExtraSuffix = "mood"
        If Mode = StringLookup.ac(-351159730) Then MsgBox("Conjugation: " + Branch + CodeText + ExtraSuffix + TextBox03Stem + Result, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub button183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Mode = StringLookup.ac(-351159805) Then Result = "stem"
        If Mode = StringLookup.ac(-351159805) Then MsgBox("Conjugation: " + Branch + CodeText + TextBox02Stem + Result, , Title:="Brivelia Latin Conjugator")
        If Mode = StringLookup.ac(-351159730) Then Result = "ending"
        If Mode = StringLookup.ac(-351159730) Then ExtraSuffix = "mood"
        If Mode = StringLookup.ac(-351159730) Then MsgBox("Conjugation: " + Branch + CodeText + ExtraSuffix + TextBox03Stem + Result, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub Button184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same steps as button183, except that the first mode puts "root" in Result.
        If Mode = StringLookup.ac(-351159805) Then Result = "root"
        If Mode = StringLookup.ac(-351159805) Then MsgBox("Conjugation: " + Branch + CodeText + TextBox02Stem + Result, , Title:="Brivelia Latin Conjugator")
        If Mode = StringLookup.ac(-351159730) Then Result = "ending"
        If Mode = StringLookup.ac(-351159730) Then ExtraSuffix = "mood"
        If Mode = StringLookup.ac(-351159730) Then MsgBox("Conjugation: " + Branch + CodeText + ExtraSuffix + TextBox03Stem + Result, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub button185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Result is cleared, and in the second mode ExtraSuffix is cleared too, with an empty
        ' prefix, so Branch "x", CodeText "y" and Selection "z" give a box with just "xyz".
        If Mode = StringLookup.ac(-351159805) Then Result = ""
        If Mode = StringLookup.ac(-351159805) Then MsgBox("" + Branch + CodeText + Selection + Result, , Title:="Brivelia Latin Conjugator")
        If Mode = StringLookup.ac(-351159730) Then Result = ""
        If Mode = StringLookup.ac(-351159730) Then ExtraSuffix = ""
        If Mode = StringLookup.ac(-351159730) Then MsgBox("" + Branch + CodeText + ExtraSuffix + Selection + Result, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub Button186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Mode = StringLookup.ac(-351159805) Then Result = ""
        If Mode = StringLookup.ac(-351159805) Then MsgBox("" + Branch + CodeText + TextBox02Stem + Result, , Title:="Brivelia Latin Conjugator")
        If Mode = StringLookup.ac(-351159730) Then Result = ""
        If Mode = StringLookup.ac(-351159730) Then ExtraSuffix = ""
        If Mode = StringLookup.ac(-351159730) Then MsgBox("" + Branch + CodeText + ExtraSuffix + Selection + Result, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub OpenMainPanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Leaves Panel1 as the only visible panel among the five handled here, and swaps
        ' LinkLabel1 for LinkLabel2 and LinkLabel3.
        Panel1.Show()
        Panel01.Hide()
        Panel02.Hide()
        Panel12.Hide()
        Panel2.Hide()
        LinkLabel1.Hide()
        LinkLabel3.Show()
        LinkLabel2.Show()
    End Sub

    Private Sub button187_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs whatever Mode holds; ExtraSuffix comes after Result here, so Branch "a", DetailText
        ' "b" and TextBox03Stem "c" yield "Conjugation: abcendingstem".
        Result = "ending"
        ExtraSuffix = "stem"
        MsgBox("Conjugation: " + Branch + DetailText + TextBox03Stem + Result + ExtraSuffix, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub ShowDetailMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = "root"
        ExtraSuffix = "stem"
        MsgBox("Conjugation: " + Branch + DetailText + TextBox03Stem + Result + ExtraSuffix, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub button189_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ExtraSuffix is neither set nor shown here, so a value left by an earlier click does not
        ' appear in this box.
        Result = "ending"
        MsgBox("Conjugation: " + Branch + Stem + TextBox03Stem + Result, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub Button190_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Result = "stem"
        MsgBox("Conjugation: " + Branch + DetailText + Selection + Result, , Title:="Brivelia Latin Conjugator")
    End Sub

    Private Sub SwitchToModeA(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' This hides ModeALink and shows ModeBLink, and SwitchToModeB does the
        ' reverse, so after either click only one of the two is visible.
        Mode = StringLookup.ac(-351159805)
        ModeALink.Hide()
        ModeBLink.Show()
    End Sub

    Private Sub SwitchToModeB(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' After this, the mode-dependent handlers take their second branch, which also writes
        ' ExtraSuffix.
        Mode = StringLookup.ac(-351159730)
        ModeBLink.Hide()
        ModeALink.Show()
    End Sub
End Class
