Imports System.Reflection

Public Class Form1Tests

    ''' <summary>
    ''' Matched by equality against every private instance field of each box, so a box counts only
    ''' when one field holds exactly this text.
    ''' </summary>
    Private Const Message As String = "This File Is Downloaded From  {WwW.Files.example}"

    ''' <summary>
    ''' Runs <paramref name="action"/> while a timer closes each message box that opens and, once none
    ''' is open, hands each shown main window to <paramref name="whenMainFormShows"/>.
    ''' Returns how many message boxes showed the download message.
    ''' </summary>
    Private Shared Function CountMessages(ByVal action As Action, Optional ByVal whenMainFormShows As Action(Of Form1) = Nothing) As Integer
        Dim count = 0
        ' Polls every 200 ms, so a box can stay open for about that long before the handler closes
        ' it.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ' Any open form that is not a Form1 counts as a box; the list is copied first
                ' because closing a form removes it from OpenForms during the loop.
                Dim boxes = Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is Form1).ToList()
                For Each box In boxes
                    Dim texts = box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Select(Function(field) field.GetValue(box))
                    If texts.Contains(Message) Then count += 1
                    box.Close()
                Next
                ' The callback runs only on a tick that found no box, so a message shown at
                ' startup is dismissed before the main window is handed over.
                If whenMainFormShows IsNot Nothing AndAlso boxes.Count = 0 Then
                    For Each main In Application.OpenForms.OfType(Of Form1)().Where(Function(f) f.Visible).ToList()
                        whenMainFormShows(main)
                    Next
                End If
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return count
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindowFromItsResourcesAndTheMessageAndEndsWhenItCloses()
        Dim app As New My.MyApplication()
        Dim main As Form1 = Nothing
        Dim imageKeys As String() = Nothing

        ' The callback closes the window it receives so that Run can end; exactly one message is
        ' expected over the whole run.
        Assert.Equal(1, CountMessages(Sub() app.Run(New String() {}),
                                      Sub(shown)
                                          main = shown
                                          imageKeys = shown.ImageList1.Images.Keys.Cast(Of String)().ToArray()
                                          shown.Close()
                                      End Sub))

        Assert.Equal("Z 0 0 M™", main.Text)
        Assert.NotNull(main.Icon)
        Assert.NotNull(main.BackgroundImage)
        Assert.Equal(10, imageKeys.Length)
        Assert.Equal("three cool men.jpg", imageKeys(9))
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub TopButtonShowsTheMessageOnEveryClick()
        Using form As New Form1()
            ' Showing the form counts one message, so each later click on Button2 must add exactly
            ' one more.
            Assert.Equal(1, CountMessages(AddressOf form.Show))

            Assert.Equal(2, CountMessages(Sub()
                                              form.Button2.PerformClick()
                                              form.Button2.PerformClick()
                                          End Sub))
        End Using
    End Sub

    <Fact>
    Public Sub BottomButtonTurnsItsCaptionAndTheWindowStays()
        Using form As New Form1()
            CountMessages(AddressOf form.Show)

            ' Button1 is expected to change its caption without showing any message or closing the
            ' window.
            Assert.Equal(0, CountMessages(AddressOf form.Button1.PerformClick))

            Assert.Equal("Z o o M ™", form.Button1.Text)
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
