''' <summary>
''' Acts as a hub form: key presses, buttons and link labels either show a message, open a web page
''' or mail link, or show another form and close this one. Its one piece of logic,
''' SeventhButton_Click, reads the verb typed into the text boxes and sends rejected entries to
''' Form7 or Form6. Otherwise it picks a form by the verb's endings and then resets the saved visit
''' setting. The F6 key reaches that same logic by calling the handler directly, so the keyboard and
''' button paths behave the same.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Receives one of firstage2 to firstage5 in SeventhButton_Click, chosen by the same branch
    ''' that picks the next form.
    ''' </summary>
    Dim firstages As String
    Dim disabletimer As Integer
    Dim firstage2 As String
    Dim firstage3 As String
    Dim firstage4 As String
    Dim firstage5 As String
    Dim fristagebox As Integer
    ''' <summary>
    ''' Each key is tested with its own If rather than ElseIf, but one key event carries one
    ''' KeyCode, so at most one branch runs. F5 and F8 to F12 go to the same forms as the Tenth,
    ''' First, Second, Third, Eighth and Fourth buttons, showing the target before this form closes.
    ''' </summary>
    Private Sub Form5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            MsgBox("I am to Short to make a Key Chart", , "Information")
        End If
        If e.KeyCode = Keys.F2 Then
            Process.Start("mailto:author@conjugator.example")
        End If
        If e.KeyCode = Keys.F3 Then
            MsgBox("Key are F1 to F12 Then 1 to 7 then ESC", , "Information")
        End If
        If e.KeyCode = Keys.F4 Then
            Process.Start("http://conjugator.example")
        End If
        If e.KeyCode = Keys.F5 Then
            Form4.Show()
            Me.Close()
        End If
        If e.KeyCode = Keys.F6 Then
            ' Passes a fresh EventArgs so the handler runs exactly as on a button click.
            SeventhButton_Click(sender, New System.EventArgs)
        End If
        If e.KeyCode = Keys.F7 Then
            ' Only moves focus; unlike the other keys it opens nothing until that button is then
            ' pressed.
            EleventhButton.Focus()
        End If

        If e.KeyCode = Keys.F8 Then
            Form1.Show()
            Me.Close()
        End If
        If e.KeyCode = Keys.F9 Then
            Form3.Show()
            Me.Close()
        End If
        If e.KeyCode = Keys.F10 Then
            Form6.Show()
            Me.Close()
        End If
        If e.KeyCode = Keys.F11 Then
            Form2.Show()
            Me.Close()
        End If

        If e.KeyCode = Keys.F12 Then
            Form11.Show()
            Me.Close()
        End If
    End Sub

    Private Sub FirstButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstButton.Click
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub SecondButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondButton.Click
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub ThirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdButton.Click
        Form6.Show()
        Me.Close()

    End Sub

    Private Sub FourthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthButton.Click
        Form11.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closing the form does not leave this Sub, so a rejected entry leaves it with Exit Sub once
    ''' its form is open.
    ''' </summary>
    Private Sub SeventhButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeventhButton.Click

        ' Any exact match of the first box against this list rejects the entry before the ending
        ' tests run, so typing sunt, for example, never reaches them.
        Dim specialVerbs As String() = New String() {"estis", "es", "est", "sum", "sumus", "sunt", "ens", "fui", "fuisti", "fuit", "fuimus", "fuitis", "fuerunt", "eo", "este", "sunto", "fuisses", "fuisset", "fuissemus", "fuissetes", "fuissent", "sim", "sis", "sit", "sitis", "sint", "essem", "esses", "esset", "essemus", "essent"}
        Dim secondVerbs As String() = New String() {"ens", "impero", "imperes", "imperet", "imperemus", "imperetis", "imperent"}

        If specialVerbs.Contains(FirstTextBox.Text) = True Then
            MsgBox("You can not put that into TextBox1")
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        ' These pair checks need both boxes to match; do with any other second entry falls through
        ' to the ending tests.
        If FirstTextBox.Text = "do" And SecondTextBox.Text = "dare" Then
            MsgBox("You can not put that into TextBox1")
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        If FirstTextBox.Text = "mitto" And SecondTextBox.Text = "mittere" Then
            MsgBox("You can not put that into TextBox1")
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        If FirstTextBox.Text = "eo" And SecondTextBox.Text = "ire" Then
            MsgBox("You can not put that into TextBox1")
            Form7.Show()
            Me.Close()
            Exit Sub
        End If
        ' A second-box entry found in this list sends the user to Form6 rather than Form7.
        If secondVerbs.Contains(SecondTextBox.Text) = True Then
            MsgBox("You can not put that into TextBox2", , "Information")
            Form6.Show()
            Me.Close()
            Exit Sub
        End If
        ' These two ending checks only warn and do not exit, so the classification below still
        ' runs and a form still opens.
        If Microsoft.VisualBasic.Right(FourthTextBox.Text, 1) = "o" Then
            MsgBox("1st Principal Parts should not dend in this way please fix it before conjugate", , "Information")
        End If
        If Microsoft.VisualBasic.Right(FourthTextBox.Text, 2) = "es" Then
            MsgBox("1st Principal Parts should not dend in this way please fix it before conjugate", , "Information")
        End If
        ' Branch order matters: the second box's ending is tested before the first box's. For amo
        ' and amare, Right gives are and Form1 opens; audio and audire give ire and Form11. For
        ' moneo and monere, ere fails both tests, so the eo ending on the first box picks Form3;
        ' rego and regere reach the Else. Right returns the whole string when it is shorter than
        ' the count, so empty boxes also land in the Else.
        If Microsoft.VisualBasic.Right(SecondTextBox.Text, 3) = "are" Then
            firstages = firstage3
            MsgBox("Automatically Loaded 1st Conjugation", , "Information")
            Form1.Show()
            Me.Close()
        ElseIf Microsoft.VisualBasic.Right(SecondTextBox.Text, 3) = "ire" Then
            firstages = firstage2
            MsgBox("Automatically Loaded 4th Conjugation", , "Information")
            Form11.Show()
            Me.Close()
        ElseIf Microsoft.VisualBasic.Right(FirstTextBox.Text, 2) = "eo" Then
            firstages = firstage4
            MsgBox("Automatically loaded 2nd Conjugation", , "Information")
            Form3.Show()
            Me.Close()
        Else
            firstages = firstage5
            MsgBox("Automatically loaded 3rd Conjugation", , "Information")
            ' The 3rd-conjugation path shows two forms, Form2 and Form6, before closing this one.
            Form2.Show()
            Form6.Show()
            Me.Close()
        End If
        ' Runs after whichever ending branch was taken, but not after the rejections above, which
        ' exit first. Save persists visit as 0 and Reload rereads the stored values.
        My.Settings.visit = CStr(0)
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub SixthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixthButton.Click
        ' Same text as the F3 key.
        MsgBox("Key are F1 to F12 Then 1 to 7 then ESC", , "Information")
    End Sub

    Private Sub NinthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NinthButton.Click
        MsgBox("Opening up the credits for this Application on conjugator.example. Please email me if you see information wrong author@conjugator.example", , "Information")
    End Sub

    Private Sub FifthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthButton.Click
        ' Shows a message only; the form stays open.
        MsgBox("No Quit... Fool", , "Information")
    End Sub

    ''' <summary>
    ''' The logo and FirstLinkLabel open the same web page in the default browser.
    ''' </summary>
    Private Sub LogoPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoPictureBox.Click
        Process.Start("http://www.latindude.com/latin-verbs/")
    End Sub

    ''' <summary>
    ''' Shows a disclaimer first, then opens the default mail client.
    ''' </summary>
    Private Sub SecondLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SecondLinkLabel.LinkClicked
        MsgBox("Casey J. Penman has no relation to The Latin Dude however he did find this Application very useful.", , "Information")
        Process.Start("mailto:author@conjugator.example")
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub TenthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenthButton.Click
        Form4.Show()
        Me.Close()
    End Sub

    Private Sub EighthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EighthButton.Click
        Form2.Show()
        Me.Close()
    End Sub

    Private Sub FirstLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FirstLinkLabel.LinkClicked
        Process.Start("http://www.latindude.com/latin-verbs/")
    End Sub

    Private Sub Form5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' Calls Show on this form whenever its surface is clicked.
        Me.Show()
    End Sub

    ''' <summary>
    ''' The Twelfth and Eleventh buttons navigate to Form7 and Form9 the same way: show the target,
    ''' then close this form.
    ''' </summary>
    Private Sub TwelfthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwelfthButton.Click
        Form7.Show()
        Me.Close()
    End Sub

    Private Sub EleventhButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EleventhButton.Click
        Form9.Show()
        Me.Close()
    End Sub
End Class
