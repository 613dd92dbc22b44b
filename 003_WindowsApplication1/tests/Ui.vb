''' <summary>
''' Drives the program's forms the way a user does. The program reaches its forms through My.Forms,
''' whose default instances live per thread, so each test runs on a fresh thread and starts from
''' the program's own start form. Message boxes are read and closed by a timer while an action runs.
''' </summary>
Friend Module Ui
    Private ReadOnly Program As Assembly = GetType(WindowsApplication1.Form6).Assembly
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Sub OnUi(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ''' <summary>The program's My.Application object of this thread.</summary>
    Function MyApp() As ApplicationServices.WindowsFormsApplicationBase
        Return Program.GetType("WindowsApplication1.My.MyProject").GetProperty("Application", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
    End Function

    ''' <summary>Shows the start form as My.Application's start does.</summary>
    Function Start() As Form
        Dim app = MyApp()
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim main As Form = app.GetType().GetProperty("MainForm", Hidden Or BindingFlags.Public).GetValue(app)
        main.Show()
        Return main
    End Function

    ''' <summary>From the start form, runs a trigger that opens another form and returns it.</summary>
    Function Reach(trigger As String) As Form
        Act(Start(), trigger)
        Return Current()
    End Function

    Function Settings() As Object
        Return Program.GetType("WindowsApplication1.My.MySettings").GetProperty("Default").GetValue(Nothing)
    End Function

    Function Find(f As Form, name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

    Sub Fill(f As Form, ParamArray nameAndText() As String)
        For i = 0 To nameAndText.Length - 1 Step 2
            Find(f, nameAndText(i)).Text = nameAndText(i + 1)
        Next
    End Sub

    ''' <summary>Presses a function key ("F5") on the form, or clicks the named control.</summary>
    Sub Act(f As Form, trigger As String)
        If Text.RegularExpressions.Regex.IsMatch(trigger, "^F\d+$") Then
            GetType(Control).GetMethod("OnKeyDown", Hidden).Invoke(f, {New KeyEventArgs([Enum].Parse(GetType(Keys), trigger))})
        Else
            GetType(Control).GetMethod("OnClick", Hidden).Invoke(Find(f, trigger), {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>Runs the trigger and returns the text of each message box it shows, closing each.</summary>
    Function Boxes(f As Form, trigger As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim done As New HashSet(Of Form)
        Using tick As New Timer With {.Interval = 50}
            AddHandler tick.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso x.Visible).ToList()
                        If done.Add(box) Then
                            seen.Add(box.GetType().GetField("msgbox_text", Hidden).GetValue(box))
                            box.Close()
                        End If
                    Next
                End Sub
            tick.Start()
            Act(f, trigger)
        End Using
        Return seen
    End Function

    ''' <summary>The names of the program's open windows.</summary>
    Function Shown() As String
        Return String.Join(",", Application.OpenForms.Cast(Of Form)().Where(Function(x) Not x.IsDisposed AndAlso x.Visible AndAlso x.GetType().Name <> "MessageBoxForm").Select(Function(x) x.GetType().Name))
    End Function

    Function Current() As Form
        Return Application.OpenForms.Cast(Of Form)().Single(Function(x) Not x.IsDisposed AndAlso x.Visible)
    End Function
End Module
