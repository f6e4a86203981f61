' Forms under Mono must not be driven from two tests at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the real window as a user does: checks options and presses its buttons.</summary>
Public Class frmClassSelectionTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test drives its own freshly shown form,
    ''' which Dispose releases afterwards.
    ''' </summary>
    Private ReadOnly form As New frmClassSelection()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(name As String) As Object
        ' Searches nested containers too and takes the first match, so an unknown name throws. The
        ' result is Object, so callers reach Checked, Text and PerformClick through late binding.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Choose(ParamArray names() As String)
        For Each name In names
            ' Checking a radio button clears the other radio buttons in its container.
            Find(name).Checked = True
        Next
    End Sub

    Private Sub Press(name As String)
        Find(name).PerformClick()
    End Sub

    <Fact>
    Public Sub ClassSelection_ShowsSemesterDaysAndCoursesEachFollowedByASpace()
        Choose("CheckBoxVB", "CheckBoxSecurityPlus", "RadioButtonFall", "RadioButtonTTU")
        Press("btnSelect")

        Assert.Equal("You have chosen the:   Fall Semester" & vbNewLine & "You have chosen the:   Tues / Thurs  Days", Find("lblMessage").Text)
        Assert.Equal("Your Couses are :  " & vbNewLine & "Visual Basic Security+ ", Find("LblClassMessage").Text)
    End Sub

    <Fact>
    Public Sub ClassSelection_RebuildsCoursesOnEachPressAndKeepsSemesterAndDaysAfterClear()
        Choose("CheckBoxVB", "RadioButtonSpring", "RadioButtonMWF")
        Press("btnSelect")
        ' Unchecking Visual Basic before the second press shows that the course list is rebuilt on
        ' each press rather than appended to.
        Find("CheckBoxVB").Checked = False
        Choose("CheckBoxws")
        Press("btnSelect")
        Assert.Equal("Your Couses are :  " & vbNewLine & "Windows Server 2012 ", Find("LblClassMessage").Text)

        Press("btnClear")
        ' The clear test shows that clearing unchecks every radio button, so the semester and days
        ' asserted here must come from the earlier press.
        Press("btnSelect")
        Assert.Equal("You have chosen the:   Spring Semester" & vbNewLine & "You have chosen the:   Mon / Wed / Fri  Days", Find("lblMessage").Text)
        Assert.Equal("Your Couses are :  " & vbNewLine, Find("LblClassMessage").Text)
    End Sub

    <Fact>
    Public Sub ClearSelection_UnchecksEveryOptionAndEmptiesBothLabels()
        Dim options = {"CheckBoxVB", "CheckBoxws", "CheckBoxAplus", "CheckBoxNetworkPlus", "CheckBoxSecurityPlus"}
        Choose(options)
        Choose("RadioButtonFall", "RadioButtonMWF")
        Press("btnSelect")
        ' These choices come after the last press, so clear must also uncheck options that were
        ' never submitted.
        Choose("RadioButtonSpring", "RadioButtonTTU")

        Press("btnClear")

        For Each name In options.Concat({"RadioButtonFall", "RadioButtonSpring", "RadioButtonMWF", "RadioButtonTTU"})
            Assert.False(Find(name).Checked, name)
        Next
        Assert.Equal("", Find("lblMessage").Text)
        Assert.Equal("", Find("LblClassMessage").Text)
    End Sub

    ''' <summary>Presses Exit and answers its confirmation from a timer, as a user would.</summary>
    Private Function PressExitAndAnswer(answer As String) As String
        Dim asked As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it still runs while the confirmation
        ' box blocks Press in its modal loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                If box Is Nothing Then Return
                ' Stopping first keeps later ticks from clicking again.
                timer.Stop()
                asked = box.Text
                ' Ampersands mark access keys in button captions, so they are stripped before
                ' comparing.
                box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer).PerformClick()
            End Sub
        timer.Start()
        Press("btnExit")
        timer.Dispose()
        Return asked
    End Function

    <Fact>
    Public Sub Exit_ClosesTheWindowOnlyWhenTheConfirmationIsAnsweredYes()
        Assert.Equal("My Application", PressExitAndAnswer("No"))
        ' Lets pending messages run so any close has taken effect before checking.
        Application.DoEvents()
        Assert.True(form.Visible)
        Assert.Contains(form, Application.OpenForms.Cast(Of Form)())

        PressExitAndAnswer("Yes")
        Application.DoEvents()
        Assert.DoesNotContain(form, Application.OpenForms.Cast(Of Form)())
    End Sub
End Class
