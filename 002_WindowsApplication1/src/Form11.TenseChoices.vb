' Lets the user pick a tense, shows or hides option radio buttons and result controls to match it,
' and later builds a message from the stored choice. Each tense handler stores a key from
' StringLookup.ac in Category and resets SelectedSubcategory, Description and BaseValue. It then
' shows or hides a fixed set of controls. ComputeResult compares those shared fields against the
' same keys in a fixed order to fill Detail and Heading, then shows the joined text in a message
' box. A tense handler has to run before ComputeResult for the message to reflect that tense, and
' the two link handlers switch panels or return to Form1.
Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compares Category and SelectedSubcategory against keys from the same StringLookup.ac calls
    ''' the handlers below make, so a branch matches only when both calls return equal strings.
    ''' Detail and Heading are assigned only inside a matching branch, so when nothing matches they
    ''' keep whatever an earlier call left in them.
    ''' </summary>
    Private Sub ComputeResult(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Later matches overwrite Detail and Heading from earlier ones, so the order of these
        ' checks decides the result. For example, with BaseValue "" and Description "I", this line
        ' gives the message "you were Ibam".
        If Category = StringLookup.ac(-351173416) Then Detail = BaseValue & "bam" : Heading = "you were "
        ' This check runs after the Category checks, so it overrides them. With Category
        ' key -351173416 and this subcategory, Detail becomes "ero" instead of "bam".
        If SelectedSubcategory = StringLookup.ac(-351173437) Then Detail = "ero" : Heading = "you were "
        ' This check comes after the subcategory check, so if Category also equals this key, the
        ' "ero" detail is replaced. With key -351173579 from ResetOptionsForCategoryA, Description
        ' "I" and an empty BaseValue, the message reads "you will have been Ifu".
        If Category = StringLookup.ac(-351173579) Then Detail = BaseValue & "fu" : Heading = "you will have been "
        ' With Description "I" and an empty BaseValue, this branch gives "you had been Ifueram".
        If Category = StringLookup.ac(-351166302) Then Detail = BaseValue & "fueram" : Heading = "you had been "
        ' Gives the same Detail and Heading as the -351173579 and -351165592 branches, so these
        ' three tenses show identical messages when Description and BaseValue are equal.
        If Category = StringLookup.ac(-351165601) Then Detail = BaseValue & "fu" : Heading = "you will have been "
        If Category = StringLookup.ac(-351166282) Then Detail = BaseValue & "[form]" : Heading = "[translation] "
        ' Checked last, so a match here decides Detail and Heading whatever the earlier branches
        ' set.
        If Category = StringLookup.ac(-351165592) Then Detail = BaseValue & "fu" : Heading = "you will have been "
        ' If no option handler has run yet, every field is Nothing. Visual Basic's & treats
        ' Nothing as an empty string, so the message is empty.
        MsgBox(Heading & Description & Detail, MsgBoxStyle.OkOnly, "Result")
    End Sub
    ''' <summary>
    ''' Switches the view back to ContentPanel01 and its links while hiding Panel1 and
    ''' ContentPanel02. Category, Detail and the other fields are left as they are, so a later
    ''' ComputeResult still uses the last choice.
    ''' </summary>
    Private Sub NavigateToMainMenu(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ContentPanel01.Show()
        Panel1.Hide()
        LinkLabel4.Hide()
        LinkLabel01.Show()
        LinkLabel3.Show()
        ContentPanel02.Hide()
    End Sub
    ''' <summary>
    ''' Shows the first option group (OptionRadio6 to 14 and ElesRadio), hides OptionRadio15 to 22
    ''' and the result controls, and keeps OptionRadio23 visible. The field resets at the end appear
    ''' in every tense handler here.
    ''' </summary>
    Private Sub ShowOptionsForCategoryA(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Category = StringLookup.ac(-351173416)
        ' Every tense handler resets SelectedSubcategory to "fui", so the subcategory
        ' override in ComputeResult stops applying once another tense is picked.
        SelectedSubcategory = "fui"
        OptionRadio10.Show()
        OptionRadio12.Show()
        OptionRadio11.Show()
        OptionRadio9.Show()
        OptionRadio8.Show()
        OptionRadio7.Show()
        OptionRadio6.Show()
        ElesRadio.Show()
        OptionRadio13.Show()
        OptionRadio14.Show()
        OptionRadio15.Hide()
        OptionRadio16.Hide()
        OptionRadio17.Hide()
        OptionRadio22.Hide()
        OptionRadio21.Hide()
        OptionRadio20.Hide()
        OptionRadio19.Hide()
        OptionRadio18.Hide()
        OptionRadio23.Show()
        ' A result computed straight after this handler uses Description "I" and an empty
        ' BaseValue, whatever these fields held before.
        Description = "I"
        BaseValue = String.Empty
        ResultLabel1.Hide()
        ResultLabel2.Hide()
        HelpLink.Hide()
    End Sub
    ''' <summary>
    ''' Sets key -351173579, not the key ShowOptionsForCategoryA uses. It hides every option radio
    ''' except OptionRadio23, along with the result labels and HelpLink.
    ''' </summary>
    Private Sub ResetOptionsForCategoryA(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Category = StringLookup.ac(-351173579)
        SelectedSubcategory = "fui"
        OptionRadio10.Hide()
        OptionRadio12.Hide()
        OptionRadio11.Hide()
        OptionRadio9.Hide()
        OptionRadio8.Hide()
        OptionRadio7.Hide()
        OptionRadio6.Hide()
        ElesRadio.Hide()
        OptionRadio13.Hide()
        OptionRadio14.Hide()
        OptionRadio15.Hide()
        OptionRadio16.Hide()
        OptionRadio17.Hide()
        OptionRadio22.Hide()
        OptionRadio21.Hide()
        OptionRadio20.Hide()
        OptionRadio19.Hide()
        OptionRadio18.Hide()
        OptionRadio23.Show()
        Description = "I"
        BaseValue = String.Empty
        ResultLabel1.Hide()
        ResultLabel2.Hide()
        HelpLink.Hide()
    End Sub
    ''' <summary>
    ''' The only handler in this file that shows OptionRadio15 to 22, and it hides OptionRadio14,
    ''' which ShowOptionsForCategoryA shows.
    ''' </summary>
    Private Sub ShowOptionsForCategoryB(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Category = StringLookup.ac(-351166302)
        SelectedSubcategory = "fui"
        OptionRadio10.Show()
        OptionRadio12.Show()
        OptionRadio11.Show()
        OptionRadio9.Show()
        OptionRadio8.Show()
        OptionRadio7.Show()
        OptionRadio6.Show()
        ElesRadio.Show()
        OptionRadio13.Show()
        OptionRadio14.Hide()
        OptionRadio15.Show()
        OptionRadio16.Show()
        OptionRadio17.Show()
        OptionRadio22.Show()
        OptionRadio21.Show()
        OptionRadio20.Show()
        OptionRadio19.Show()
        OptionRadio18.Show()
        OptionRadio23.Show()
        Description = "I"
        BaseValue = String.Empty
        ' Every other handler here hides these three controls, so picking another tense removes
        ' them again.
        ResultLabel1.Show()
        ResultLabel2.Show()
        HelpLink.Show()
    End Sub
    ''' <summary>
    ''' Same layout as ResetOptionsForCategoryA but with key -351165601, which ComputeResult maps to
    ''' the same "fu" detail and "you will have been " heading.
    ''' </summary>
    Private Sub ResetOptionsForCategoryC(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Category = StringLookup.ac(-351165601)
        SelectedSubcategory = "fui"
        OptionRadio10.Hide()
        OptionRadio12.Hide()
        OptionRadio11.Hide()
        OptionRadio9.Hide()
        OptionRadio8.Hide()
        OptionRadio7.Hide()
        OptionRadio6.Hide()
        ElesRadio.Hide()
        OptionRadio13.Hide()
        OptionRadio14.Hide()
        OptionRadio15.Hide()
        OptionRadio16.Hide()
        OptionRadio17.Hide()
        OptionRadio22.Hide()
        OptionRadio21.Hide()
        OptionRadio20.Hide()
        OptionRadio19.Hide()
        OptionRadio18.Hide()
        OptionRadio23.Show()
        Description = "I"
        BaseValue = String.Empty
        ResultLabel1.Hide()
        ResultLabel2.Hide()
        HelpLink.Hide()
    End Sub
    ''' <summary>
    ''' Hides all option radios except OptionRadio23, like the handlers above. Its key -351166282
    ''' has a branch of its own in ComputeResult.
    ''' </summary>
    Private Sub ResetOptionsForCategoryD(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Category = StringLookup.ac(-351166282)
        SelectedSubcategory = "fui"
        OptionRadio10.Hide()
        OptionRadio12.Hide()
        OptionRadio11.Hide()
        OptionRadio9.Hide()
        OptionRadio8.Hide()
        OptionRadio7.Hide()
        OptionRadio6.Hide()
        ElesRadio.Hide()
        OptionRadio13.Hide()
        OptionRadio14.Hide()
        OptionRadio15.Hide()
        OptionRadio16.Hide()
        OptionRadio17.Hide()
        OptionRadio22.Hide()
        OptionRadio21.Hide()
        OptionRadio20.Hide()
        OptionRadio19.Hide()
        OptionRadio18.Hide()
        OptionRadio23.Show()
        Description = "I"
        BaseValue = String.Empty
        ResultLabel1.Hide()
        ResultLabel2.Hide()
        HelpLink.Hide()
    End Sub
    ''' <summary>
    ''' Its key -351165592 is the last one ComputeResult checks, so when it matches, its Detail and
    ''' Heading are the ones shown.
    ''' </summary>
    Private Sub ResetOptionsForCategoryE(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Category = StringLookup.ac(-351165592)
        SelectedSubcategory = "fui"
        OptionRadio10.Hide()
        OptionRadio12.Hide()
        OptionRadio11.Hide()
        OptionRadio9.Hide()
        OptionRadio8.Hide()
        OptionRadio7.Hide()
        OptionRadio6.Hide()
        ElesRadio.Hide()
        OptionRadio13.Hide()
        OptionRadio14.Hide()
        OptionRadio15.Hide()
        OptionRadio16.Hide()
        OptionRadio17.Hide()
        OptionRadio22.Hide()
        OptionRadio21.Hide()
        OptionRadio20.Hide()
        OptionRadio19.Hide()
        OptionRadio18.Hide()
        OptionRadio23.Show()
        Description = "I"
        BaseValue = String.Empty
        ResultLabel1.Hide()
        ResultLabel2.Hide()
        HelpLink.Hide()
    End Sub
    ''' <summary>
    ''' Shows the Form1 default instance before closing this form, so another window is already open
    ''' when Me.Close runs.
    ''' </summary>
    Private Sub OpenLinkAndClose(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Form1.Show()
        Me.Close()
    End Sub
    Private Sub ResetOptionsForSubcategoryA(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Category stays key -351173416 here, so only the subcategory check in ComputeResult
        ' distinguishes this choice from ShowOptionsForCategoryA.
        Category = StringLookup.ac(-351173416)
        SelectedSubcategory = StringLookup.ac(-351173437)
        ' The layout matches the reset handlers above, so only the Category and
        ' SelectedSubcategory values set here change the result. With Description "I", and when no
        ' later branch matches, ComputeResult shows "you were Iero", because the "ero" detail does
        ' not include BaseValue.
        OptionRadio10.Hide()
        OptionRadio12.Hide()
        OptionRadio11.Hide()
        OptionRadio9.Hide()
        OptionRadio8.Hide()
        OptionRadio7.Hide()
        OptionRadio6.Hide()
        ElesRadio.Hide()
        OptionRadio13.Hide()
        OptionRadio14.Hide()
        OptionRadio15.Hide()
        OptionRadio16.Hide()
        OptionRadio17.Hide()
        OptionRadio22.Hide()
        OptionRadio21.Hide()
        OptionRadio20.Hide()
        OptionRadio19.Hide()
        OptionRadio18.Hide()
        OptionRadio23.Show()
        Description = "I"
        BaseValue = String.Empty
        ResultLabel1.Hide()
        ResultLabel2.Hide()
        HelpLink.Hide()
    End Sub
End Class
