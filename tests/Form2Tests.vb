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

    ' Presses a convert button, closes the message box it opens and returns the box's text.
    Private Shared Function PressConvert(ByVal button As Button) As String
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           If box.Modal Then
                                               message = box.GetType().GetProperty("UIAMessage", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
                                               box.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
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
