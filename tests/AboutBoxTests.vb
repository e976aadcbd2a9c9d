''' <summary>
''' Drives AboutBox1 as a live form: ShownBox creates and shows it, and Find searches its whole
''' control tree by name. The tests check its title, version text and images, that the OK button
''' disposes it, and that the link's handler reaches Process.Start.
''' </summary>
Public Class AboutBoxTests
    Private Shared Function ShownBox() As AboutBox1
        Dim box As New AboutBox1()
        box.Show()
        Application.DoEvents()
        Return box
    End Function

    Private Shared Function Find(box As Form, name As String) As Control
        ' Single fails the test when the name matches no control or more than one.
        Return box.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub OpensWithItsTextPictureAndButtonImage()
        Using box = ShownBox()
            Assert.True(box.Visible)
            Assert.Equal("TalviRo Ultimate Tweaker", box.Text)
            Assert.Equal("Version 4.5", Find(box, "Label1").Text)
            Assert.NotNull(CType(Find(box, "PictureBox1"), PictureBox).Image)
            Assert.NotNull(CType(Find(box, "KryptonButton1"), Button).Image)
        End Using
    End Sub

    <Fact>
    Public Sub OkClosesTheBox()
        ' There is no Using here, because the click itself must dispose the box.
        Dim box = ShownBox()
        CType(Find(box, "KryptonButton1"), Button).PerformClick()
        Assert.True(box.IsDisposed)
    End Sub

    ' Mono 6.8 reports a Win32Exception from Process.Start of a web address even where it finds a browser.
    <Fact>
    Public Sub LinkHandsTheSiteToProcessStart()
        Using box = ShownBox()
            Dim link = CType(Find(box, "KryptonLinkLabel1"), LinkLabel)
            ' OnLinkClicked is protected, so reflection raises LinkClicked as a click would, and
            ' Invoke wraps the handler's exception in TargetInvocationException.
            Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim raised = Assert.Throws(Of TargetInvocationException)(Sub() onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}))
            Dim failure = Assert.IsType(Of Win32Exception)(raised.InnerException)
            Assert.Contains("Process.Start", failure.StackTrace)
            Assert.Contains("AboutBox1.KryptonLinkLabel1_LinkClicked", failure.StackTrace)
        End Using
    End Sub
End Class
