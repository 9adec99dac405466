Public Class Form2Tests
    Implements IDisposable

    ' Amounts double row by row, and each row's pounds are its amount at that row's start rate
    ' (15.68, 17.18, 19.72, 4.11, 643, 741, 840, 5928), so a handler that reads another row's box
    ' or rate, or writes another row's label, shows another number.
    Private Shared ReadOnly Amounts As String() = {"2", "4", "8", "16", "32", "64", "128", "256"}
    Private Shared ReadOnly Pounds As String() = {"31.36", "68.72", "157.76", "65.76", "20576", "47424", "107520", "1517568"}

    ' A button of a form that is not shown ignores PerformClick, so the form is shown first.
    Private Shared Function Open() As LE.Form2
        Dim form As New LE.Form2()
        form.Show()
        Return form
    End Function

    ' Closes the message box that is open and returns its text, or Nothing where none is open.
    Private Shared Function CloseMessage() As String
        For Each box As Form In Application.OpenForms
            If box.Modal Then
                Dim message As String = box.GetType().GetProperty("UIAMessage", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
                box.Close()
                Return message
            End If
        Next
        Return Nothing
    End Function

    ' Presses a convert button, closes the message box it opens and returns the box's text.
    Private Shared Function PressConvert(ByVal button As Button) As String
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() message = If(message, CloseMessage())
            timer.Start()
            button.PerformClick()
        End Using
        Return message
    End Function

    ' Types every row's amount in its foreign box and its pounds in its pounds box, then presses
    ' the given "=" buttons, turning to the gold page for the last four as a user does.
    Private Shared Sub PressRows(ByVal form As LE.Form2, ByVal buttons As Button())
        Dim amountBoxes = {form.TextBox2, form.TextBox5, form.TextBox8, form.TextBox11, form.TextBox14, form.TextBox17, form.TextBox20, form.TextBox23}
        Dim poundBoxes = {form.TextBox3, form.TextBox6, form.TextBox9, form.TextBox12, form.TextBox15, form.TextBox18, form.TextBox21, form.TextBox24}
        For i = 0 To 7
            amountBoxes(i).Text = Amounts(i)
            poundBoxes(i).Text = Pounds(i)
        Next
        For i = 0 To 7
            If i = 4 Then form.TabControl1.SelectedTab = form.TabPage2
            buttons(i).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub ConvertStoresTheTypedRate()
        Dim form = Open()
        form.TextBox1.Text = "20"
        Assert.Equal("تم التحويل", PressConvert(form.Button1))
        form.TextBox2.Text = "2"
        form.Button2.PerformClick()
        Assert.Equal("40", form.Label5.Text)
    End Sub

    <Fact>
    Public Sub EqualsMultipliesEachRowByItsRate()
        Dim form = Open()
        PressRows(form, {form.Button2, form.Button5, form.Button8, form.Button11, form.Button14, form.Button17, form.Button20, form.Button23})
        Dim labels = {form.Label5, form.Label10, form.Label17, form.Label26, form.Label31, form.Label38, form.Label45, form.Label52}
        Assert.Equal(Pounds, labels.Select(Function(label) label.Text))
    End Sub

    <Fact>
    Public Sub EqualsDividesEachRowByItsRate()
        Dim form = Open()
        PressRows(form, {form.Button3, form.Button6, form.Button9, form.Button12, form.Button15, form.Button18, form.Button21, form.Button24})
        Dim labels = {form.Label2, form.Label13, form.Label20, form.Label28, form.Label29, form.Label36, form.Label43, form.Label50}
        Assert.Equal(Amounts, labels.Select(Function(label) label.Text))
    End Sub

    <Fact>
    Public Sub EmptyRateIsRefusedAndTheOldRateStays()
        Dim form = Open()
        form.TextBox1.Text = ""
        Assert.Throws(Of InvalidCastException)(Sub() form.Button1.PerformClick())
        form.TextBox2.Text = "2"
        form.Button2.PerformClick()
        Assert.Equal("31.36", form.Label5.Text)
    End Sub

    ' Runs the program as its start does: the error of an empty rate is shown, the program goes on,
    ' and 2 dollars still come to 31.36 at the old rate. The press throws out of its own timer's
    ' tick, as out of a click, and the other timer closes the message box and checks the rate. The
    ' quit message that the program's end leaves is taken, or the next message box would end at once.
    <Fact>
    Public Sub ProgramShowsTheEmptyRateErrorAndGoesOn()
        Dim shown As New List(Of String)
        Dim pounds As String = Nothing
        Using press As New Timer With {.Interval = 50}, check As New Timer With {.Interval = 50}
            AddHandler press.Tick, Sub()
                                       press.Stop()
                                       Dim form = Application.OpenForms.OfType(Of LE.Form2)().Single()
                                       form.TextBox1.Text = ""
                                       check.Start()
                                       form.Button1.PerformClick()
                                   End Sub
            AddHandler check.Tick, Sub()
                                       Dim message = CloseMessage()
                                       If message IsNot Nothing Then
                                           shown.Add(message)
                                           Return
                                       End If
                                       check.Stop()
                                       Dim form = Application.OpenForms.OfType(Of LE.Form2)().Single()
                                       form.TextBox2.Text = "2"
                                       form.Button2.PerformClick()
                                       pounds = form.Label5.Text
                                       form.Close()
                                   End Sub
            press.Start()
            Global.LE.My.MyProject.Application.Run(New String() {})
            Application.DoEvents()
        End Using
        Assert.Equal({Assert.Throws(Of InvalidCastException)(Function() CDec("")).Message}, shown)
        Assert.Equal("31.36", pounds)
    End Sub

    <Fact>
    Public Sub InstructionsAndAboutShowTheirWindows()
        Dim form = Open()
        form.Button25.PerformClick()
        form.Button26.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of LE.Form3)().Single().Visible)
        Assert.True(Application.OpenForms.OfType(Of LE.Form4)().Single().Visible)
    End Sub

    <Fact>
    Public Sub LearnMoreShowsTheBrowserAndHidesTheLink()
        Dim form = Open()
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.LinkLabel1, {EventArgs.Empty})
        Dim learnMore = Application.OpenForms.OfType(Of LE.Form5)().Single()
        Assert.True(learnMore.Visible AndAlso learnMore.WebBrowser1.Visible)
        Assert.False(form.LinkLabel1.Visible)
    End Sub

    <Fact>
    Public Sub CloseAllClosesEveryWindow()
        Dim form = Open()
        form.Button25.PerformClick()
        form.Button26.PerformClick()
        Assert.Equal(3, Application.OpenForms.Count)
        form.Button27.PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub
End Class
