Public Class DailyTr

    ''' <summary>
    ''' The sign-up button and the title link open the same address.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.dailytreasure.example")
    End Sub

    ''' <summary>
    ''' ControlBox is off, so this button is the window's only on-screen close control.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
