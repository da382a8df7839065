Public Class Form1
    ''' <summary>
    ''' Which field opened the keypad: 1 to 4 for TextBox4, TextBox8, TextBox10 and TextBox11.
    ''' AlphaKeypad's Enter writes its text back to that field.
    ''' </summary>
    Public storloc As Integer

    Private Sub TextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Click, _
    TextBox8.Click, _
    TextBox10.Click, _
    TextBox11.Click

        storloc = Array.IndexOf(New Object() {TextBox4, TextBox8, TextBox10, TextBox11}, sender) + 1
        AlphaKeypad.Label1.Text = "Enter field " & storloc
        AlphaKeypad.Show()
    End Sub
End Class
