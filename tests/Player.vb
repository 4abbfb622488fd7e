''' <summary>
''' Plays the game as a player does: starts the menu the way VB's application framework starts it,
''' clicks links and buttons, and reads and closes the message boxes that they show.
''' </summary>
Public Module Player

    ''' <summary>
    ''' Closes whatever an earlier test left open, then has My.MyApplication create the main form and
    ''' shows it, so the menu is the default instance that "Back to Main menu" shows again.
    ''' </summary>
    Public Function StartMenu() As Form
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        Dim appType = GetType(Form1).Assembly.GetType("LSTHG4.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim menu As Form = appType.GetProperty("MainForm", flags).GetValue(app)
        menu.Show()
        Application.DoEvents()
        Return menu
    End Function

    Public Function OpenForm(name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = name)
    End Function

    ''' <summary>Starts the menu and opens the level behind its link.</summary>
    Public Function OpenLevel(link As String, name As String) As Form
        ClickLink(StartMenu(), link)
        Return OpenForm(name)
    End Function

    ''' <summary>
    ''' Clicks the named link and returns the captions of the modal forms that it showed. A LinkLabel
    ''' has no PerformClick, so its protected OnLinkClicked raises the event.
    ''' </summary>
    Public Function ClickLink(form As Form, name As String) As List(Of String)
        Dim link As LinkLabel = form.Controls(name)
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return Captions(Sub() onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}))
    End Function

    ''' <summary>
    ''' Runs action and returns the captions of the modal forms, message boxes among them, that it
    ''' showed; a timer reads and closes each.
    ''' </summary>
    Public Function Captions(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If box IsNot Nothing Then
                    seen.Add(box.Text)
                    box.Close()
                End If
            End Sub
        timer.Start()
        action()
        Application.DoEvents()
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>Types the values into the named text boxes and presses the named button.</summary>
    Public Function Calculate(form As Form, button As String, ParamArray boxes As String()) As List(Of String)
        For i = 0 To boxes.Length - 1 Step 2
            form.Controls(boxes(i)).Text = boxes(i + 1)
        Next
        Return Captions(Sub() CType(form.Controls(button), Button).PerformClick())
    End Function

    ''' <summary>The trimmed texts of the named controls, Nothing for each that is hidden.</summary>
    Public Function Shown(form As Form, ParamArray names As String()) As String()
        Return names.Select(Function(n) If(form.Controls(n).Visible, form.Controls(n).Text.Trim(), Nothing)).ToArray()
    End Function

End Module
