Imports System.Reflection
Imports Xunit

' The program's windows, driven as a user would: under Mono, on the display that xvfb-run gives.
Public Class Form6Tests

    ''' <summary>
    ''' Find also searches nested containers, and Single fails the test if no control or more than
    ''' one control has that name.
    ''' </summary>
    Private Shared Function Icon(form As Form, name As String) As PictureBox
        Return CType(form.Controls.Find(name, True).Single(), PictureBox)
    End Function

    Private Shared Sub Click(control As Control)
        ' OnClick is protected, so reflection calls it to raise Click as a real click would,
        ' without needing mouse input.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ProgramStartsWithForm6ShowingItsIconsAndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim images As New List(Of Image)
        Dim closeMain As EventHandler =
            Sub(sender, e)
                ' Idle fires repeatedly, and the null check makes the capture and close happen
                ' once, on the first idle after a form is open.
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    For i = 1 To 11
                        images.Add(Icon(shown, "PictureBox" & i).BackgroundImage)
                    Next
                    ' The test relies on this close ending the message loop, so that the Invoke
                    ' below returns.
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeMain
        Try
            ' Runs the program's own entry point with no arguments, and blocks until its message
            ' loop ends.
            GetType(Form6).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Finally
            ' Removing the handler in Finally keeps a failed start from leaving it attached during
            ' later tests.
            RemoveHandler Application.Idle, closeMain
        End Try

        Assert.IsType(Of Form6)(shown)
        Assert.Equal("NOS mappa", shown.Text)
        Assert.Equal(11, images.Count)
        Assert.DoesNotContain(Nothing, images)
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub AvatarOpensOneForm7()
        Using main As New Form6()
            main.Show()
            Click(Icon(main, "PictureBox11"))
            Dim opened = Application.OpenForms.OfType(Of Form7)().Single()
            ' A second click must bring back the open Form7 rather than open another one.
            Click(Icon(main, "PictureBox11"))
            Assert.Same(opened, Application.OpenForms.OfType(Of Form7)().Single())
            Assert.True(opened.Visible)
            opened.Close()
        End Using
    End Sub
End Class
