' Handlers for a form that switches panels and link labels and builds message boxes by joining
' fixed prefixes, stem fields and text properties with suffixes each handler writes into
' StatusText and NoteText first. ShowPageOne and ShowPageTwo set ActivePage, which
' ShowCurrentResult then reads to pick its message. Until ActivePage holds one of those two
' looked-up values, ShowCurrentResult shows nothing.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub ShowCurrentResult(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If ActivePage = StringLookup.ac(-351159805) Then
            ' StatusText keeps this suffix after the box closes, so later handlers that read it
            ' without setting it see the last value written.
            Me.StatusText = "-t"
            MsgBox("Οἴς" & Me._stem1 & Me.SubjectText & Me._secondBase & Me.StatusText, MsgBoxStyle.OkOnly, "Imperative singular active present system")
        End If
        If ActivePage = StringLookup.ac(-351159730) Then
            Me.StatusText = "-ō"
            Me.NoteText = "-eris"
            ' The order is _stem1, SubjectText, NoteText, _stem2, StatusText.
            MsgBox("Or to be" & Me._stem1 & Me.SubjectText & Me.NoteText & Me._stem2 & Me.StatusText, MsgBoxStyle.OkOnly, "Imperative singular active present system")

        End If
    End Sub

    Private Sub ShowMainPanel2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Only ContentPanel stays visible; LinkLabel012 is hidden while the 02 and 03 links are
        ' offered.
        ContentPanel.Show()
        Panel01.Hide()
        Panel02.Hide()
        Panel03.Hide()
        Panel012.Hide()
        LinkLabel012.Hide()
        LinkLabel03.Show()
        LinkLabel02.Show()

    End Sub

    Private Sub ShowSummaryMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.StatusText = "-erim"
        Me.NoteText = "-eitis"
        ' This differs from ShowDetailMessage only in the StatusText suffix.
        MsgBox("If you" & Me._stem1 & Me.ValueText & Me._stem3 & Me.StatusText & Me.NoteText, MsgBoxStyle.OkOnly, "Imperative singular active present system")
    End Sub

    Private Sub ShowDetailMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.StatusText = "-erem"
        Me.NoteText = "-eitis"
        MsgBox("If you" & Me._stem1 & Me.ValueText & Me._stem3 & Me.StatusText & Me.NoteText, MsgBoxStyle.OkOnly, "Imperative singular active present system")
    End Sub

    Private Sub ShowBriefMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.StatusText = "-em"
        ' RecordText replaces ValueText here, and NoteText is not used.
        MsgBox("If you" & Me._stem1 & Me.RecordText & Me._stem3 & Me.StatusText, MsgBoxStyle.OkOnly, "Imperative singular active present system")
    End Sub

    Private Sub ShowInfoMessage(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.StatusText = "-eam"
        ' _stem2 replaces the _stem3 used by the other "If you" messages.
        MsgBox("If you" & Me._stem1 & Me.ValueText & Me._stem2 & Me.StatusText, MsgBoxStyle.OkOnly, "Imperative singular active present system")
    End Sub

    Private Sub ShowPageTwo(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' The active sample verb decides which page link is visible, and only one of the two is
        ' shown at a time.
        Me.ActivePage = StringLookup.ac(-351159805)
        PageTwoLink.Hide()
        PageOneLink.Show()
    End Sub

    Private Sub ShowPageOne(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' This mirrors ShowPageTwo, swapping which link is visible.
        Me.ActivePage = StringLookup.ac(-351159730)
        PageOneLink.Hide()
        PageTwoLink.Show()
    End Sub

End Class
