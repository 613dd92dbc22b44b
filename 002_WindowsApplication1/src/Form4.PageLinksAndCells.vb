' Handlers on Form4 switch which panels and links are visible and show message boxes built from
' looked-up strings. The message handlers first store text in CurrentValue, and sometimes
' SecondaryValue, then join it with Title or Code and the _stem fields, so those fields keep the
' last message's parts. The page toggles record the active view in CurrentPage.
Partial Public Class Form4
    Inherits Form

    Private Sub ShowHomeScreen(ByVal e As Object, ByVal [as] As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Panel03.Show()
        Panel01.Hide()
        Panel022.Hide()
        Panel04.Hide()
        Panel012.Hide()
        ' Only Panel03 stays visible, and LinkLabel01 is hidden while LinkLabel02 and LinkLabel03
        ' are shown.
        LinkLabel01.Hide()
        LinkLabel03.Show()
        LinkLabel02.Show()
    End Sub


    Private Sub ShowSummaryMessage(ByVal e As Object, ByVal [as] As EventArgs)
        CurrentValue = StringLookup.ac(-351158964)
        SecondaryValue = StringLookup.ac(-351173961)
        ' The caption lookup is the same in all four message handlers.
        MsgBox(StringLookup.ac(-351173979) + _stem1 + Title + _stem3 + CurrentValue + SecondaryValue, , StringLookup.ac(-351156700))
    End Sub

    Private Sub ShowDetailMessage(ByVal e As Object, ByVal [as] As EventArgs)
        CurrentValue = StringLookup.ac(-351164740)
        SecondaryValue = StringLookup.ac(-351173893)
        MsgBox(StringLookup.ac(-351173908) + _stem1 + Title + _stem3 + CurrentValue + SecondaryValue, , StringLookup.ac(-351156700))
    End Sub

    Private Sub ShowCodeMessage(ByVal e As Object, ByVal [as] As EventArgs)
        ' SecondaryValue is not reset here, so it keeps any earlier handler's value.
        CurrentValue = StringLookup.ac(-351152988)
        MsgBox(StringLookup.ac(-351174104) + _stem1 + Code + _stem3 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub

    Private Sub ShowCategoryMessage(ByVal e As Object, ByVal [as] As EventArgs)
        CurrentValue = StringLookup.ac(-351181431)
        ' _stem2 joins Title and CurrentValue here, where the other handlers use _stem3.
        MsgBox(StringLookup.ac(-351174025) + _stem1 + Title + _stem2 + CurrentValue, , StringLookup.ac(-351156700))
    End Sub

    ''' <summary>
    ''' CurrentPage records which view is active. After either toggle, exactly one link of the
    ''' AltPageLink/FirstPageLink pair is visible.
    ''' </summary>
    Private Sub SwitchToAltPage(ByVal e As Object, ByVal [as] As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        CurrentPage = StringLookup.ac(-351159805)
        AltPageLink.Hide()
        FirstPageLink.Show()
    End Sub
    Private Sub SwitchBackToPage(ByVal e As Object, ByVal [as] As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        CurrentPage = StringLookup.ac(-351159730)
        FirstPageLink.Hide()
        AltPageLink.Show()
    End Sub
End Class
