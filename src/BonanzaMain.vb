' Main window of the program: a timer keeps two labels showing the current time and date, and menu
' items either open other windows or pass a web address to the operating system. Importing the
' Process class lets Start be called unqualified below. Only methods carrying a Handles clause are
' bound to events in this class, and several of those bound handlers have empty bodies.
Imports System.Diagnostics.Process


Public Class BonanzaMain

    Private Sub BonanzaMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Calling Show from inside Load makes the form visible while loading is still running.
        Me.Show()

    End Sub

    ''' <summary>
    ''' Each tick reads Now once, so both labels come from the same instant and cannot disagree
    ''' across midnight; how often they refresh follows the timer's interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim theDateTime As Date = Now
        ' A 12-hour clock with no leading zero on the hour and an AM/PM marker, e.g. 9:05:07 PM.
        Ltimes.Text = Format(theDateTime, "h:mm:ss tt")
        ' Full weekday name, two-digit day, full month name and four-digit year, separated by
        ' spaces.
        Ldates.Text = Format(theDateTime, "dddd dd MMMM yyyy")

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

   
    Private Sub KullaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EasyMoneyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EasyMoneyToolStripMenuItem.Click

    End Sub

    

    Private Sub BuckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Tiki.Show()
    End Sub

    Private Sub SurfMoneyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SurfMoneyToolStripMenuItem.Click
        Algocod.Show()
    End Sub

    Private Sub FreeDownloadsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeDownloadsToolStripMenuItem.Click
        Freedownloads.Show()
    End Sub

    Private Sub Form1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FreeStuffBonanzaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeStuffBonanzaToolStripMenuItem.Click
        FreeStuffBonanza.Show()
    End Sub

    Private Sub MoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreToolStripMenuItem.Click
        ' Start with a bare web address lets the shell open it in the default browser, and the
        ' call returns without waiting for the browser.
        Start("http://www.giveaways.example")
    End Sub

    Private Sub TreasureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SurfingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SurfingToolStripMenuItem.Click
       
    End Sub

    Private Sub AboutUSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUSToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub InboxDollarsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InboxDollarsToolStripMenuItem.Click
        ' Opens the same Tiki window that BuckToolStripMenuItem_Click shows.
        Tiki.Show()
    End Sub

    Private Sub TreasureTrooperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreasureTrooperToolStripMenuItem.Click
        DailyTr.Show()
    End Sub

    Private Sub CashCrateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashCrateToolStripMenuItem.Click
        CashC.Show()
    End Sub

    Private Sub SendmeearningsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendmeearningsToolStripMenuItem.Click
        SendME.Show()
    End Sub

    Private Sub SurveyMonsterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SurveyMonsterToolStripMenuItem.Click
        SurveyM.Show()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

    Private Sub UpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesToolStripMenuItem.Click
        ' Uses the same shell launch as the More item, but points at the updates page.
        Start("http://updates.example/SMW/updates.shtml")
    End Sub
End Class
