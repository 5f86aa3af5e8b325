Public Class Form1

    Private money As Long = 6000
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged

    End Sub

    Private Sub Label57_Click(sender As Object, e As EventArgs) Handles Label57.Click

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub ComboBox27_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox27.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim riskIndex As Integer
        ' With nothing chosen, SelectedIndex is -1, which gives 6060.
        riskIndex = ComboBox27.SelectedIndex

        ' riskIndex is the list position, not the shown level: the list reads "10" down to "0", then "11"
        ' to "20". Index 10 gives 6000 - 600 = 5400, and index 11 gives 6060.
        If riskIndex < 11 Then
            ' "/" divides as Double, so riskIndex / 100 is not cut to zero.
            TextBox1.Text = money - money * (riskIndex / 100)
        Else
            TextBox1.Text = money + money * ((riskIndex - 10) / 100)
        End If

    End Sub

End Class
