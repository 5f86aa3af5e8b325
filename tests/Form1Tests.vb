Public Class Form1Tests

    ' The list reads 10 … 0, then 11 … 20: the 4th entry (level 7) takes the first branch
    ' of Button1_Click, the 16th (level 15) the second.
    <Fact>
    Public Sub TrialCalculationWritesThePremiumForTheChosenLevel()
        Using form As New 專題2.Form1()
            form.Show()
            Dim level = CType(form.Controls("ComboBox27"), ComboBox)
            Dim button = CType(form.Controls("Button1"), Button)
            Dim total = CType(form.Controls("TextBox1"), TextBox)

            level.SelectedIndex = 3
            button.PerformClick()
            Assert.Equal("5820", total.Text)

            level.SelectedIndex = 15
            button.PerformClick()
            Assert.Equal("6300", total.Text)
        End Using
    End Sub

End Class
