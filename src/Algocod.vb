''' <summary>
''' A window whose link label and Button1 both pass the same fixed web address to Process.Start,
''' handing it to the operating system's default handler, while Button3 closes the window.
''' </summary>
Public Class Algocod


    Private Sub Algoco_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Algoco.LinkClicked
        ' The string goes to the shell as it stands; with no scheme prefix, how it opens depends
        ' on how the shell handles a bare address.
        System.Diagnostics.Process.Start("www.agloco.com/r/REF00000")
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' When the form was opened with Show rather than ShowDialog, Close also disposes it, so
        ' that instance cannot be shown again.
        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This is the same address as the link label's target, so a change to it must be made in
        ' both handlers.
        System.Diagnostics.Process.Start("www.agloco.com/r/REF00000")
    End Sub

    Private Sub Algocod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
