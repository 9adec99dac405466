''' <summary>
''' Converts entered amounts using eight Decimal rate fields, one per currency or gold measure. Each
''' rate has three handlers: a set button overwrites the field from its text box, and two convert
''' buttons multiply or divide the amount in their own box by that field and write the result to a
''' label. The convert buttons read the field when clicked, so a newly set rate applies to every
''' later conversion. The remaining handlers show or close the other forms.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' These are starting rates. Each value lives only in this form instance and is not written
    ''' anywhere else, so a rate entered through a set button is lost with the form.
    ''' </summary>
    Dim Dollar As Decimal = 15.68
    Dim Euro As Decimal = 17.18
    Dim Sterling As Decimal = 19.72
    Dim saudi As Decimal = 4.11
    Dim gold18 As Decimal = 643
    Dim gold21 As Decimal = 741
    Dim gold24 As Decimal = 840
    Dim goldpound As Decimal = 5928
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' CType parses with the current culture and throws InvalidCastException on empty or
        ' non-numeric text. In that case the old rate stays and the message box is not shown.
        Dollar = CType(TextBox1.Text, Decimal)
        MsgBox("تم التحويل")
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Multiplying a Double by a Decimal widens the result to Double, which is then implicitly
        ' converted to text for the label. Non-numeric input throws before the label changes.
        Label5.Text = CDbl(TextBox2.Text) * Dollar
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The division is done in Double, so a rate set to zero gives an infinite or NaN result
        ' instead of raising DivideByZeroException.
        Label2.Text = CDbl(TextBox3.Text) / Dollar
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Each later rate group repeats this set, multiply and divide pattern with its own boxes
        ' and labels.
        Euro = CType(TextBox4.Text, Decimal)
        MsgBox("تم التحويل")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Label10.Text = CDbl(TextBox5.Text) * Euro
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label13.Text = CDbl(TextBox6.Text) / Euro
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Sterling = CType(TextBox7.Text, Decimal)
        MsgBox("تم التحويل")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label17.Text = CDbl(TextBox8.Text) * Sterling
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Label20.Text = CDbl(TextBox9.Text) / Sterling
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        saudi = CType(TextBox10.Text, Decimal)
        MsgBox("تم التحويل")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Label26.Text = CDbl(TextBox11.Text) * saudi
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Label28.Text = CDbl(TextBox12.Text) / saudi
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        gold18 = CType(TextBox13.Text, Decimal)
        MsgBox("تم التحويل")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Example: with the default rate of 643, entering 2 shows 1286 here. Entering 1286 in
        ' TextBox15 shows 2 on Label29.
        Label31.Text = CDbl(TextBox14.Text) * gold18
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Label29.Text = CDbl(TextBox15.Text) / gold18
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        gold21 = CType(TextBox16.Text, Decimal)
        MsgBox("تم التحويل")
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Label38.Text = CDbl(TextBox17.Text) * gold21
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Label36.Text = CDbl(TextBox18.Text) / gold21
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        gold24 = CType(TextBox19.Text, Decimal)
        MsgBox("تم التحويل")

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Label45.Text = CDbl(TextBox20.Text) * gold24
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Label43.Text = CDbl(TextBox21.Text) / gold24
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        goldpound = CType(TextBox22.Text, Decimal)
        MsgBox("تم التحويل")
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Label52.Text = CDbl(TextBox23.Text) * goldpound
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Label50.Text = CDbl(TextBox24.Text) / goldpound
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Show uses the form's default instance, so repeated clicks bring up the same window
        ' instead of new ones.
        Form3.Show()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Form4.Show()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Closes the other forms through their default instances, then closes this one.
        Form1.Close()
        Form3.Close()
        Form4.Close()
        Form5.Close()
        Me.Close()

    End Sub

    Private Sub LinkLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        Form5.Show()
        ' Shows Form5 and its browser control, then hides the link so it cannot be clicked again
        ' on this instance.
        Form5.WebBrowser1.Show()
        LinkLabel1.Hide()
    End Sub
End Class
