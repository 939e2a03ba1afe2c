' One test a job of shared/JOBS.md, through Form1 used as a person uses it: text in the boxes, clicks on the buttons.
Public Class Form1Tests

    Private Shared Function Open() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Sub Click(form As Form, button As String)
        ' Controls(name) finds a control by its Name, so a wrong name gives Nothing and the click
        ' fails with a NullReferenceException.
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    ' Closes every open window but keep; tells whether there was one.
    Private Shared Function CloseAllBut(keep As Form) As Boolean
        ' The list is copied with ToArray before closing, because closing a form removes it from
        ' OpenForms while the loop would still be walking it.
        Dim others = Application.OpenForms.OfType(Of Form)().Where(Function(other) other IsNot keep).ToArray()
        For Each other In others
            other.Close()
        Next
        Return others.Length > 0
    End Function

    ' Types a student into the three fields and clicks add; a timer closes the "student added" message box.
    Private Shared Function Add(form As Form1, name As String, id As String, grade As String) As Boolean
        Dim closed = False
        Dim timer As New Timer With {.Interval = 100}
        ' The WinForms timer ticks on the UI thread while the modal message box runs its own loop.
        ' CloseAllBut runs before OrElse, so it runs on every tick, and closed stays True once any
        ' window was shut.
        AddHandler timer.Tick, Sub() closed = CloseAllBut(form) OrElse closed
        form.Controls("textBox1").Text = name
        form.Controls("textBox2").Text = id
        form.Controls("textBox3").Text = grade
        ' The timer starts before the click because Click does not return until the message box is
        ' closed.
        timer.Start()
        Click(form, "button1")
        ' Disposing stops the timer, so it cannot close windows opened by later steps.
        timer.Dispose()
        Return closed
    End Function

    Private Shared Function Search(form As Form1, id As String) As String
        form.Controls("tbsearch").Text = id
        Click(form, "button2")
        ' Both labels are joined with "/", so a hit reads like "Ali/17" and two empty labels read
        ' "/".
        Return form.Controls("lbnames").Text & "/" & form.Controls("lbmoadels").Text
    End Function

    <Fact>
    Public Sub StartOpensForm1UntilItIsClosed()
        Dim shown As Form1 = Nothing
        Dim controls = 0, ticks = 0
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   shown = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                                   ' The form is polled until it is visible, or for at most 20
                                   ' ticks, about ten seconds at 500 ms.
                                   If (shown Is Nothing OrElse Not shown.Visible) AndAlso ticks < 20 Then Return
                                   timer.Stop()
                                   If shown IsNot Nothing Then controls = shown.Controls.Count
                                   ' Closing every form ends the message loop, which lets the
                                   ' Invoke below return.
                                   CloseAllBut(Nothing)
                               End Sub
        timer.Start()
        ' The outer array holds the call's arguments. Its one element is the empty args array.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        timer.Dispose()
        Assert.Equal(16, controls)
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub AddClearsTheFieldsAndStoresTheStudentUntilTwentyAreStored()
        Using form = Open()
            Assert.True(Add(form, "Ali", "1001", "17"))
            Assert.Equal("", form.Controls("textBox1").Text & form.Controls("textBox2").Text & form.Controls("textBox3").Text)
            Assert.Equal("Ali/17", Search(form, "1001"))
            For n = 2 To 20
                ' The ids run "202" to "2020", so the twentieth is S20 with id "2020".
                Add(form, "S" & n, "20" & n, "15")
            Next
            ' The twenty-first is refused with a message box and stays in the fields.
            Assert.True(Add(form, "Extra", "3000", "15"))
            Assert.Equal("Extra", form.Controls("textBox1").Text)
            Assert.Equal("S20/15", Search(form, "2020"))
        End Using
    End Sub

    <Fact>
    Public Sub SearchShowsTheMatchingStudentAndClearsLabelsForAnUnknownId()
        Using form = Open()
            Add(form, "Ali", "1001", "17")
            Add(form, "Sara", "1002", "18")
            Assert.Equal("Sara/18", Search(form, "1002"))
            Assert.Equal("/", Search(form, "9999"))
        End Using
    End Sub

    <Fact>
    Public Sub AverageIsZeroWithNoStudentAndRoundsHalfToEvenSkippingEmptyGrades()
        Using form = Open()
            Click(form, "button3")
            Assert.Equal("0", form.Controls("lbmiyangin").Text)
            Add(form, "Sara", "1002", "18")
            Add(form, "Ali", "1001", "17")
            Click(form, "button3")
            ' 18 and 17 average 17.5, which rounds half to even to 18.
            Assert.Equal("18", form.Controls("lbmiyangin").Text)
            Add(form, "Reza", "1003", "")
            ' The grade is written with the current culture's decimal separator.
            Add(form, "Mina", "1004", (16.5).ToString())
            Click(form, "button3")
            ' Reza's empty grade is left out: (18+17+16.5)/3 is about 17.17, which shows as 17.
            Assert.Equal("17", form.Controls("lbmiyangin").Text)
        End Using
    End Sub

End Class
