<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts the program through its entry point (My.MyApplication's Main) on a fresh STA thread,
''' so it gets its own My.Application and My.Forms; it acts on the main form once the program is idle,
''' then closes the main form and waits for Main to return.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Runs act once the program is idle, on the program's own UI thread; an exception from act is
    ''' stored there and re-thrown on the test thread after the join, with its original stack trace
    ''' kept by ExceptionDispatchInfo.
    ''' </summary>
    Private Shared Sub RunProgram(ByVal act As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Dim onIdle As EventHandler = Nothing
                onIdle = Sub(sender, e)
                             ' Application.Idle fires again each time the queue empties, so the
                             ' handler detaches itself first and act runs only once.
                             RemoveHandler Application.Idle, onIdle
                             ' The first form in OpenForms is the one the program opened at start,
                             ' taken as the main form.
                             Dim main = Application.OpenForms(0)
                             Try
                                 act(main)
                             Catch ex As Exception
                                 failure = ex
                             End Try
                             ' Closing happens even when act threw, so Main still returns and the
                             ' join below does not wait out its timeout.
                             main.Close()
                         End Sub
                AddHandler Application.Idle, onIdle
                ' Blocks until the program's message loop ends; Main gets an empty argument array,
                ' as at a start with no command line.
                GetType(VB_Tutorial.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                ' Under Mono the windows still open go with the process, after Main returns: close them as its exit does.
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Dispose()
                Next
            End Sub)
        ' A background thread cannot keep the test process alive if Main hangs and the join times
        ' out.
        ui.IsBackground = True
        ' Windows Forms needs a single-threaded apartment, and it must be set before Start.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(30000), "Main did not return after the main window closed")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Shared Sub Click(ByVal owner As Form, ByVal name As String)
        ' Looks only at the owner's direct child controls; a missing name or a control that is not
        ' a Button makes DirectCast throw. DoEvents lets the click's handlers, such as showing a
        ' form, take effect before the test checks.
        DirectCast(owner.Controls(name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function OpenForm(ByVal type As Type) As Form
        ' Matches the exact type and only visible forms; returns Nothing when none is open and
        ' throws if two are.
        Return Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.GetType() Is type AndAlso f.Visible)
    End Function

    <Fact>
    Public Sub StartShowsMainMenu()
        RunProgram(Sub(main)
                       Assert.IsType(Of VB_Tutorial.Form1)(main)
                       Assert.True(main.Visible)
                       Assert.Equal("VB APP Tutorial", main.Text)
                       Dim intro = DirectCast(main.Controls("ListBox1"), ListBox)
                       Assert.Equal(13, intro.Items.Count)
                       Assert.StartsWith("Here are some basics for VB.", CStr(intro.Items(0)))
                       Assert.Equal(6, main.Controls.OfType(Of Button)().Count())
                   End Sub)
    End Sub

    <Fact>
    Public Sub UberNoobButtonsShowOwnList()
        RunProgram(Sub(main)
                       Click(main, "Button1")
                       Dim lessons = OpenForm(GetType(VB_Tutorial.ubernoob))
                       Assert.NotNull(lessons)
                       ' Button order matches list order: with i = 0, Button3 must leave only
                       ' ListBox1 visible.
                       Dim buttons = {"Button3", "Button1", "Button2", "Button4", "Button6"}
                       For i = 0 To buttons.Length - 1
                           Click(lessons, buttons(i))
                           For n = 1 To 5
                               ' Passes only when visibility equals whether n is the list matching
                               ' this button, so every other list must be hidden.
                               Assert.True((n = i + 1) = lessons.Controls("ListBox" & n).Visible, buttons(i) & " and ListBox" & n)
                           Next
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub LessonWindowsOpenAndReopen()
        RunProgram(Sub(main)
                       Dim buttons = {"Button2", "Button3", "Button5", "Button4", "Button6"}
                       Dim forms = {GetType(VB_Tutorial.Easy), GetType(VB_Tutorial.Average), GetType(VB_Tutorial.Hard),
                                    GetType(VB_Tutorial.Advanced), GetType(VB_Tutorial.Downloads)}
                       For i = 0 To buttons.Length - 1
                           Click(main, buttons(i))
                           Dim first = OpenForm(forms(i))
                           Assert.True(first IsNot Nothing, buttons(i) & " did not open " & forms(i).Name)
                           ' Each lesson window's caption is expected to equal its class name.
                           Assert.Equal(forms(i).Name, first.Text)
                           first.Close()
                           Application.DoEvents()
                           ' Clicking after the close checks that the same button can show the
                           ' window a second time.
                           Click(main, buttons(i))
                           Assert.True(OpenForm(forms(i)) IsNot Nothing, forms(i).Name & " did not open again")
                       Next
                   End Sub)
    End Sub

    ''' <summary>
    ''' RunProgram closes the main form and fails unless Main returns, here with two lesson windows open.
    ''' </summary>
    <Fact>
    Public Sub ClosingMainWindowEndsProgram()
        RunProgram(Sub(main)
                       Click(main, "Button1")
                       Click(main, "Button6")
                       Assert.NotNull(OpenForm(GetType(VB_Tutorial.ubernoob)))
                       Assert.NotNull(OpenForm(GetType(VB_Tutorial.Downloads)))
                   End Sub)
    End Sub
End Class
