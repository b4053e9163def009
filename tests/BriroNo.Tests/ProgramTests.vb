<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests show forms into the process-wide Application.OpenForms list and one test changes the
''' process working directory, so they run one at a time under the assembly's CollectionBehavior
''' setting; Dispose then closes whatever each test left open.
''' </summary>
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' Non-public instance members: Member uses this to find Friend control properties, and
    ''' ControlOpensItsWebPage uses it to find the protected OnLinkClicked method.
    ''' </summary>
    Private Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Reaches the program's own start, whose form makers are protected.</summary>
    Private Class StartProbe
        Inherits BriroNo.My.MyApplication

        ''' <summary>
        ''' Calls the protected factories that fill SplashScreen and MainForm, then returns both so
        ''' a test can check what the program builds at start without running its message loop.
        ''' </summary>
        Function Forms() As Form()
            OnCreateSplashScreen()
            OnCreateMainForm()
            Return {SplashScreen, MainForm}
        End Function
    End Class

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray takes a snapshot first because closing a form removes it from
        ' Application.OpenForms, which would otherwise change the list while it is being
        ' enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub StartShowsSplashThenMainWindowWithItsResources()
        ' Index 0 is the splash form and index 1 the main form, matching the array order in
        ' StartProbe.Forms.
        Dim forms = New StartProbe().Forms()
        Assert.IsType(Of BriroNo.Splash)(forms(0))
        Dim main = Assert.IsType(Of BriroNo.BonanzaMain)(forms(1))
        Assert.Contains("money", main.Label2.Text)
        Assert.All({main.PictureBox1, main.PictureBox2, main.PictureBox3}, Sub(p) Assert.NotNull(p.Image))
        ' A fresh Form reports the default icon, so a different Icon reference shows the main
        ' window carries one of its own.
        Assert.NotSame(New Form().Icon, main.Icon)
    End Sub

    <Fact>
    Public Sub ClockShowsCurrentDateAndTime()
        Dim main As New BriroNo.BonanzaMain()
        main.Show()
        ' Polls for up to 5 seconds, pumping messages so a timer can fire, until Ldates no longer
        ' reads "Ldates".
        Dim until = Now.AddSeconds(5)
        While main.Ldates.Text = "Ldates" AndAlso Now < until
            Application.DoEvents()
        End While
        Dim ticked = Now
        Assert.Equal(Format(ticked, "dddd dd MMMM yyyy"), main.Ldates.Text)
        ' The label may have been written just before a second boundary, for example set at
        ' 3:04:59 PM and checked at 3:05:00 PM, so the previous second is accepted too.
        Assert.Contains(main.Ltimes.Text, {Format(ticked, "h:mm:ss tt"), Format(ticked.AddSeconds(-1), "h:mm:ss tt")})
    End Sub

    <Theory>
    <InlineData("CashCrateToolStripMenuItem", "CashC")>
    <InlineData("TreasureTrooperToolStripMenuItem", "DailyTr")>
    <InlineData("InboxDollarsToolStripMenuItem", "Tiki")>
    <InlineData("SurveyMonsterToolStripMenuItem", "SurveyM")>
    <InlineData("SendmeearningsToolStripMenuItem", "SendME")>
    <InlineData("SurfMoneyToolStripMenuItem", "Algocod")>
    <InlineData("FreeDownloadsToolStripMenuItem", "Freedownloads")>
    <InlineData("FreeStuffBonanzaToolStripMenuItem", "FreeStuffBonanza")>
    <InlineData("AboutUSToolStripMenuItem", "About")>
    Public Sub MenuItemOpensItsWindow(item As String, window As String)
        Dim main As New BriroNo.BonanzaMain()
        main.Show()
        ' PerformClick raises the menu item's Click handler as a user click would.
        DirectCast(Member(main, item), ToolStripItem).PerformClick()
        ' Passes if any visible open form has the expected type name, for example About after
        ' AboutUSToolStripMenuItem.
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType().Name = window AndAlso f.Visible)
    End Sub

    <Theory>
    <InlineData("BonanzaMain", "MoreToolStripMenuItem", "http://www.giveaways.example")>
    <InlineData("BonanzaMain", "UpdatesToolStripMenuItem", "http://updates.example/SMW/updates.shtml")>
    <InlineData("Algocod", "Button1", "www.agloco.com/r/REF00000")>
    <InlineData("Algocod", "Algoco", "www.agloco.com/r/REF00000")>
    <InlineData("SurveyM", "Button1", "http://www.shareasale.com/r.cfm?B=76139&U=AFFILIATE_ID&M=MERCHANT_ID")>
    <InlineData("SurveyM", "LinkLabel1", "http://www.shareasale.com/r.cfm?B=76139&U=AFFILIATE_ID&M=MERCHANT_ID")>
    <InlineData("CashC", "Button1", "http://www.cratesofcash.example")>
    <InlineData("CashC", "LinkLabel1", "http://www.cratesofcash.example")>
    <InlineData("DailyTr", "Button1", "http://www.dailytreasure.example")>
    <InlineData("DailyTr", "LinkLabel1", "http://www.dailytreasure.example")>
    <InlineData("Tiki", "Button1", "http://www.cashticker.example")>
    <InlineData("Tiki", "LinkLabel1", "http://www.cashticker.example")>
    <InlineData("SendME", "Button1", "http://www.sendearnings.example")>
    <InlineData("SendME", "LinkLabel1", "http://www.sendearnings.example")>
    <InlineData("Freedownloads", "Button1", "http://www.freedownloads.example")>
    <InlineData("Freedownloads", "LinkLabel1", "http://www.freedownloads.example")>
    <InlineData("FreeStuffBonanza", "Button1", "http://www.freestuffbonanza.example")>
    <InlineData("FreeStuffBonanza", "LinkLabel1", "http://www.freestuffbonanza.example")>
    Public Sub ControlOpensItsWebPage(window As String, control As String, address As String)
        ' Mono runs the address as a program from the working directory, so a stand-in browser
        ' placed at the address's path records that Process.Start was handed exactly this address.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim browser = Path.Combine(folder, address)
        Directory.CreateDirectory(Path.GetDirectoryName(browser))
        ' The script touches a file named after itself plus ".ran", which is the only evidence the
        ' test later looks for.
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "touch ""$0.ran""" & vbLf)
        ' WaitForExit makes sure the script is executable before the click can launch it.
        Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Dim before = Environment.CurrentDirectory
        ' The relative address resolves from here; Finally restores the previous directory even if
        ' the click throws.
        Environment.CurrentDirectory = folder
        Try
            Dim target = Member(OpenWindow(window), control)
            If TypeOf target Is LinkLabel Then
                ' LinkLabel has no PerformClick, so its protected OnLinkClicked is invoked through
                ' reflection with the first link, raising LinkClicked as a click would.
                GetType(LinkLabel).GetMethod("OnLinkClicked", Hidden).
                    Invoke(target, {New LinkLabelLinkClickedEventArgs(DirectCast(target, LinkLabel).Links(0))})
            Else
                ' Late-bound because target is typed Object; Button and ToolStripMenuItem both
                ' expose PerformClick.
                CallByName(target, "PerformClick", CallType.Method)
            End If
        Finally
            Environment.CurrentDirectory = before
        End Try
        ' The launched process runs separately, so the marker may appear after the click returns;
        ' this waits up to 10 seconds, checking every 50 ms.
        Dim until = Now.AddSeconds(10)
        While Not File.Exists(browser & ".ran") AndAlso Now < until
            Threading.Thread.Sleep(50)
        End While
        Dim ran = File.Exists(browser & ".ran")
        ' The result is read before the folder is deleted, so cleanup happens even when the
        ' assertion then fails.
        Directory.Delete(folder, True)
        Assert.True(ran, address)
    End Sub

    <Theory>
    <InlineData("Algocod")>
    <InlineData("SurveyM")>
    <InlineData("CashC")>
    <InlineData("DailyTr")>
    <InlineData("Tiki")>
    <InlineData("SendME")>
    <InlineData("Freedownloads")>
    <InlineData("FreeStuffBonanza")>
    <InlineData("About")>
    Public Sub CloseButtonClosesWindow(window As String)
        Dim f = OpenWindow(window)
        Assert.False(f.ControlBox)
        DirectCast(Member(f, "Button3"), Button).PerformClick()
        ' Closing a shown modeless form hides it, so Visible reads False.
        Assert.False(f.Visible)
    End Sub

    ''' <summary>A Friend control or menu item of a window, by its name.</summary>
    Private Shared Function Member(owner As Object, name As String) As Object
        ' GetProperty returns Nothing for an unknown name and GetValue then throws, so a
        ' misspelled control name fails the test instead of passing.
        Return owner.GetType().GetProperty(name, Hidden).GetValue(owner)
    End Function

    Private Shared Function OpenWindow(name As String) As Form
        ' The name is resolved in the BriroNo namespace of the main program's assembly, so "Tiki"
        ' gives BriroNo.Tiki; Show makes later clicks and Visible checks act on a live window.
        Dim f = DirectCast(Activator.CreateInstance(GetType(BriroNo.BonanzaMain).Assembly.GetType("BriroNo." & name)), Form)
        f.Show()
        Return f
    End Function
End Class
