''' <summary>
''' Form that shows a fixed message box when it loads and on each Button2 click, and changes
''' Button1's caption when clicked.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' One handler serves both the form's Load event and Button2.Click.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, MyBase.Load
        MsgBox("This File Is Downloaded From  {WwW.Files.example}")

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Later clicks set the same text again, so only the first click visibly changes the
        ' caption.
        Button1.Text = "Z o o M ™"

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Process1_Exited(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
