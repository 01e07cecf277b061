Imports System.Windows.Forms
Imports WindowsApplication1
Imports Xunit

''' <summary>
''' Tests drive Form1 through controls looked up by name: Confirm checks the given radio buttons,
''' clicks Button1 and returns TextBox1's text, which the first two tests compare with the expected
''' message. The third test starts the built assembly under mono and passes only if it is still
''' running after five seconds.
''' </summary>
Public Class Form1Tests

    ' Under Mono a button clicks only on a shown form, and showing Form1 checks RadioButton1.
    Private Shared Function Confirm(form As Form1, ParamArray checkedNames() As String) As String
        For Each name In checkedNames
            ' Find searches nested containers too, and indexing (0) throws if no control has that
            ' name.
            CType(form.Controls.Find(name, True)(0), RadioButton).Checked = True
        Next
        CType(form.Controls.Find("Button1", True)(0), Button).PerformClick()
        Return form.Controls.Find("TextBox1", True)(0).Text
    End Function

    <Fact>
    Public Sub ConfirmWritesTheCheckedCourseAndLevel()
        Using form As New Form1()
            form.Show()
            Assert.Equal(" You Seleted VB.Net-Beginner", Confirm(form, "RadioButton1", "RadioButton4"))
            Assert.Equal(" You Seleted C++-Intermediate", Confirm(form, "RadioButton2", "RadioButton5"))
            Assert.Equal(" You Seleted JAVA-Advenced", Confirm(form, "RadioButton3", "RadioButton6"))
        End Using
    End Sub

    <Fact>
    Public Sub ConfirmLeavesAGroupWithNothingCheckedEmpty()
        Using form As New Form1()
            form.Show()
            ' With the course group left empty, the message has nothing before the hyphen.
            CType(form.Controls.Find("RadioButton1", True)(0), RadioButton).Checked = False
            Assert.Equal(" You Seleted -Advenced", Confirm(form, "RadioButton6"))
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        ' The path is quoted so that a path containing spaces reaches mono as one argument.
        Using program = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
            Dim exited = program.WaitForExit(5000)
            ' Killing the still-open program keeps it from outliving the test.
            If Not exited Then program.Kill()
            Assert.False(exited, "the program ended at start")
        End Using
    End Sub
End Class
