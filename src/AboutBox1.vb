''' <summary>
''' Small dialog whose button closes the form and whose link label passes a fixed web address to
''' Process.Start.
''' </summary>
Public NotInheritable Class AboutBox1
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        Close()
    End Sub
    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        Process.Start("http://www.utility-home.example")
    End Sub
End Class
