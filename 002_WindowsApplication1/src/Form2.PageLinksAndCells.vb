' Switches the form between its views by showing and hiding panels and link labels, and shows
' message boxes whose text is assembled from stem and ending fields. The dialog handlers write
' _ending and sometimes _extraEnding before building the text, so those fields carry over from one
' click to the next. Each navigation handler records a page marker and swaps the visible link.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form



#Region "Button Clicks"


    ''' <summary>
    ''' Shows only ContentPanel. Each of the three view handlers hides the one link label that leads
    ''' to its own view and shows the other two.
    ''' </summary>
    Private Sub ShowMainMenu(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ContentPanel.Show()
        Panel3.Hide()
        Panel2.Hide()
        MainPanel.Hide()
        Panel02.Hide()
        LinkLabel01.Hide()
        LinkLabel03.Show()
        LinkLabel02.Show()
    End Sub

    ''' <summary>
    ''' Panel3 and Panel2 are shown and hidden together as one view.
    ''' </summary>
    Private Sub OpenFirstPanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Panel3.Show()
        Panel2.Show()
        MainPanel.Hide()
        Panel02.Hide()
        ContentPanel.Hide()
        LinkLabel01.Show()
        LinkLabel03.Hide()
        LinkLabel02.Show()
    End Sub

    ''' <summary>
    ''' MainPanel and Panel02 form the other paired view.
    ''' </summary>
    Private Sub OpenSecondPanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MainPanel.Show()
        Panel02.Show()
        Panel3.Hide()
        Panel2.Hide()
        ContentPanel.Hide()
        LinkLabel01.Show()
        LinkLabel03.Show()
        LinkLabel02.Hide()
    End Sub



    ''' <summary>
    ''' Sets both ending fields before concatenating. The stem fields are read as they currently
    ''' stand, giving "puto" + stems + "o" + "um".
    ''' </summary>
    Private Sub ShowSummaryDialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = "o"
        _extraEnding = "um"
        MsgBox("puto" + _stem1 + _afterStem1 + _stem3 + _ending + _extraEnding, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub

    ''' <summary>
    ''' Differs from ShowSummaryDialog only in _extraEnding, which becomes "itur".
    ''' </summary>
    Private Sub ShowDetailsDialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = "o"
        _extraEnding = "itur"
        MsgBox("puto" + _stem1 + _afterStem1 + _stem3 + _ending + _extraEnding, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub




    ''' <summary>
    ''' Omits _extraEnding, so an ending left there by another cell is not appended; _afterStem1Alt replaces
    ''' _afterStem1.
    ''' </summary>
    Private Sub ShowReportDialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = "um"
        MsgBox("puto" + _stem1 + _afterStem1Alt + _stem3 + _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub


    ''' <summary>
    ''' Uses _stem2 in place of _stem3.
    ''' </summary>
    Private Sub ShowConfirmDialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ending = "um"
        MsgBox("puto" + _stem1 + _afterStem1 + _stem2 + _ending, MsgBoxStyle.OkOnly, StringLookup.GetString(-351156700))
    End Sub




    ''' <summary>
    ''' Sets _currentPage to "w" and swaps LinkLabel6 for StatusLink, so only one of the two is
    ''' visible.
    ''' </summary>
    Private Sub NavigateToSecondPanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        _currentPage = "w"
        LinkLabel6.Hide()
        StatusLink.Show()
    End Sub

    ''' <summary>
    ''' Mirrors NavigateToSecondPanel, restoring "v" and LinkLabel6.
    ''' </summary>
    Private Sub NavigateToFirstPanel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        _currentPage = "v"
        StatusLink.Hide()
        LinkLabel6.Show()
    End Sub


#End Region


End Class
