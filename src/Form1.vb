Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ws1 As String
        Dim ws2 As String
        ' Each GroupBox makes its buttons exclusive, so at most one branch runs.
        If RadioButton1.Checked Then
            ws1 = RadioButton1.Text
        ElseIf RadioButton2.Checked Then
            ws1 = RadioButton2.Text
        ElseIf RadioButton3.Checked Then
            ws1 = RadioButton3.Text
        End If

        If RadioButton4.Checked Then
            ws2 = RadioButton4.Text
        ElseIf RadioButton5.Checked Then
            ws2 = RadioButton5.Text
        ElseIf RadioButton6.Checked Then
            ws2 = RadioButton6.Text
        End If

        ' An unchecked group leaves its variable Nothing, which & joins as empty text.
        TextBox1.Text = " You Seleted " & ws1 & "-" & ws2
    End Sub
End Class
