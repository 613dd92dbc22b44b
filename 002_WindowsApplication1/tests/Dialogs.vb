' Test helpers shared by every test class. Messages runs an action of a form and answers every
' message box it shows, returning the texts. Under Mono a message box is a
' MessageBox+MessageBoxForm with its text in msgbox_text.
Module Dialogs

    ' The tokens the string stand-in gives for the ids, joined.
    Public Function Id(ByVal ParamArray ids As Integer()) As String
        Return String.Concat(ids.Select(Function(n) StringLookup.GetString(n)))
    End Function

    ' A key press as the form gets it: KeyPreview hands a box's key to the form's KeyDown first.
    Public Sub Press(ByVal f As Form, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(key)})
    End Sub

    ' A LinkLabel has no PerformClick: raise its LinkClicked as a click on its (visible) link does.
    Public Sub ClickLink(ByVal link As LinkLabel)
        Assert.True(link.Visible, link.Name)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Public Function Messages(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 30}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                                           seen.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ' The program's start: the form that My.MyApplication makes its main form, shown.
    Public Function StartProgram() As Form
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Dim app As New Global.WindowsApplication1.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Dim main As Form = CType(app.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app), Form)
        main.Show()
        Return main
    End Function
End Module
