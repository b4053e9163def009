''' <summary>
''' Form whose Button1 and LinkLabel1 each start the same fixed web address through Process.Start,
''' while Button3 closes the form and the Label1 click handler does nothing.
''' </summary>
Public Class SurveyM

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' LinkLabel1_LinkClicked passes this identical string, so a change here must be made there
        ' too.
        System.Diagnostics.Process.Start("http://www.shareasale.com/r.cfm?B=76139&U=AFFILIATE_ID&M=MERCHANT_ID")
End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Close acts on this form only.
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.shareasale.com/r.cfm?B=76139&U=AFFILIATE_ID&M=MERCHANT_ID")
    End Sub
End Class
