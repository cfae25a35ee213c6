' Drives the shown BMRcalc window as a user does: radio buttons for the options, typed text,
' then a click on "Calculate Metabolic Rate".
Public Class BMRcalcTests

    ''' <summary>
    ''' Searches the form and all nested controls by name and returns the first match, so a missing
    ''' name throws. The Object result is used late-bound for Text and PerformClick.
    ''' </summary>
    Private Shared Function Ctl(form As Form, name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' The three boxes are filled before the click because the click reads whatever text they hold
    ''' at that moment.
    ''' </summary>
    Private Shared Sub Calculate(form As Form, weight As String, height As String, age As String)
        Ctl(form, "txtWeight").Text = weight
        Ctl(form, "txtHeight").Text = height
        Ctl(form, "txtAge").Text = age
        Ctl(form, "btnCalc").PerformClick()
    End Sub

    ''' <summary>
    ''' The three results are joined with " / ", so empty results read " /  / ".
    ''' </summary>
    Private Shared Function Results(form As Form) As String
        Return Ctl(form, "txtBMR").Text & " / " & Ctl(form, "txtWeightLoss").Text & " / " & Ctl(form, "txtWeightGain").Text
    End Function

    <Fact>
    Public Sub StartOpensTheWindow()
        ' The compiler's Sub Main runs the form; the first idle moment notes what it shows, then closes it.
        Dim seen As String = Nothing
        Dim closeIt As EventHandler = Sub()
                                          ' Idle fires many times, so this guard makes the handler
                                          ' act once, and only after a form exists.
                                          If Application.OpenForms.Count = 0 OrElse seen IsNot Nothing Then Return
                                          Dim shown As Form = Application.OpenForms(0)
                                          seen = shown.Text & If(shown.Visible, ", shown", "") & If(Ctl(shown, "Panel1").BackgroundImage Is Nothing, "", ", banner")
                                          shown.Close()
                                      End Sub
        AddHandler Application.Idle, closeIt
        Try
            ' Sub Main takes no arguments; Invoke returns only after the handler closes the form
            ' and the message loop ends.
            GetType(BMRcalc).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            ' Removed in Finally so later tests never run this handler.
            RemoveHandler Application.Idle, closeIt
        End Try
        Assert.Equal("Healthy-Eating.example - Metabolic Rate Calculator, shown, banner", seen)
    End Sub

    <Fact>
    Public Sub MaleMetricSedentaryAndEmptyAge()
        Using form As New BMRcalc()
            form.Show()
            Calculate(form, "70", "175", "30")
            Assert.Equal("2035 / 1730 / 2442", Results(form))
            ' Text that does not convert, empty included, clears the results behind a message; the
            ' first idle moment of the message notes and closes it.
            Dim message As String = Nothing
            Dim closeIt As EventHandler = Sub()
                                              ' The calculator is OpenForms(0), so a second open
                                              ' form is the message. Calculate blocks below until
                                              ' the message is closed.
                                              If Application.OpenForms.Count < 2 OrElse message IsNot Nothing Then Return
                                              message = Application.OpenForms(1).Text
                                              Application.OpenForms(1).Close()
                                          End Sub
            AddHandler Application.Idle, closeIt
            Try
                Calculate(form, "70", "175", "")
            Finally
                RemoveHandler Application.Idle, closeIt
            End Try
            ' The message's title must match the window's title, and all three results must be
            ' empty.
            Assert.Equal(form.Text & ":  /  / ", message & ": " & Results(form))
            ' A valid retry after the error restores the same results.
            Calculate(form, "70", "175", "30")
            Assert.Equal("2035 / 1730 / 2442", Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub FemaleUSVeryActiveConvertsToMetric()
        Using form As New BMRcalc()
            form.Show()
            Ctl(form, "RadioButton2").PerformClick()
            Ctl(form, "RadioButton8").PerformClick()
            Ctl(form, "RadioButton6").PerformClick()
            ' Both unit labels must show US units before anything is typed.
            Assert.Equal("Lbs Inch", Ctl(form, "lblWUnit").Text & " " & Ctl(form, "lblHUnit").Text)
            Calculate(form, "154", "69", "30")
            Assert.Equal("2588 / 2200 / 3106", Results(form))
            ' Switching back must restore metric labels.
            Ctl(form, "RadioButton9").PerformClick()
            Assert.Equal("Kg Cm", Ctl(form, "lblWUnit").Text & " " & Ctl(form, "lblHUnit").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LinkAndBannerOpenTheSite()
        Dim log As String = IO.Path.GetTempFileName()
        ' The stubs folder lies four levels above the test output and goes first on PATH, so its
        ' programs are found before any others. The log path is passed through
        ' METACALC_BROWSER_LOG.
        Dim stubs As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("METACALC_BROWSER_LOG", log)
        Using form As New BMRcalc()
            form.Show()
            ' Left button, one click, at point (5, 5) inside the control.
            Dim click As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
            ' The link needs a down and an up to count as a click.
            Raise(Ctl(form, "LinkLabel1"), "OnMouseDown", click)
            Raise(Ctl(form, "LinkLabel1"), "OnMouseUp", click)
            Raise(Ctl(form, "Panel1"), "OnMouseClick", click)
        End Using
        Dim wanted As String = "www.healthy-eating.example" & vbLf & "www.healthy-eating.example" & vbLf
        ' The log is written by other processes, so it is polled every 100 ms for up to 20
        ' seconds. The final assertion shows the actual content if time runs out.
        Dim until As Date = Now.AddSeconds(20)
        Do While IO.File.ReadAllText(log) <> wanted AndAlso Now < until
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal(wanted, IO.File.ReadAllText(log))
    End Sub

    ' Raises a control's own protected event method, as a user's mouse click does.
    Private Shared Sub Raise(control As Control, method As String, e As EventArgs)
        ' Looks up the instance, non-public method by name on the control's runtime type and
        ' invokes it with e as the only argument.
        control.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

End Class
