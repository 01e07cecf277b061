''' <summary>
''' Each click of Button1 joins the captions of the checked course and level radio buttons into one
''' message in TextBox1.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim course As String
        Dim level As String
        ' With none of these checked, course stays Nothing, which & joins as an empty string;
        ' level behaves the same.
        If RadioButton1.Checked Then
            course = RadioButton1.Text
        ElseIf RadioButton2.Checked Then
            course = RadioButton2.Text
        ElseIf RadioButton3.Checked Then
            course = RadioButton3.Text
        End If

        If RadioButton4.Checked Then
            level = RadioButton4.Text
        ElseIf RadioButton5.Checked Then
            level = RadioButton5.Text
        ElseIf RadioButton6.Checked Then
            level = RadioButton6.Text
        End If

        ' For example, captions A and B give " You Seleted A-B".
        TextBox1.Text = " You Seleted " & course & "-" & level
    End Sub
End Class
