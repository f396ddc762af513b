Imports System.Diagnostics
Imports System.IO
Imports Xunit
Imports Resources = WindowsApplication1.My.Resources.Resources

Public Class ProgramTests

    <Fact>
    Public Sub ResourcesGiveAllEightPicturesAndSounds()
        ' These six pictures plus the two sounds below make the eight resources the test name
        ' counts.
        Dim pictures = {Resources.untitled, Resources._321321321, Resources._321321,
                        Resources.檢查, Resources.結束, Resources.開始}
        For Each picture In pictures
            Assert.IsType(Of System.Drawing.Bitmap)(picture)
        Next
        For Each sound In {Resources.SOUND5, Resources._20070709_ef0cadaf042cc64968821A2iHUbZ5kwD}
            ' Only non-emptiness is checked, so sound content is not validated.
            Assert.True(sound.Length > 0)
        Next
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        ' The path is quoted so a base directory with spaces still reaches mono as one argument.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' WaitForExit returns False when five seconds pass without exit, so the test
                ' passes only if startup neither crashes nor quits.
                Assert.False(program.WaitForExit(5000))
            Finally
                ' Killing in Finally stops the process even when the assertion fails.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub IntroductionHidesAndTheSameInstanceShowsAgain()
        Dim forms = Global.WindowsApplication1.My.MyProject.Forms
        forms.Form1.Show()
        forms.Form1.Button1.PerformClick()
        Dim introduction = forms.Form5
        Assert.True(introduction.Visible)
        ' Form5's Button1 is expected to hide the form without disposing it.
        introduction.Button1.PerformClick()
        Assert.False(introduction.Visible)
        Assert.False(introduction.IsDisposed)
        forms.Form1.Button1.PerformClick()
        ' A disposed default instance would be recreated, so sameness proves the form was only
        ' hidden.
        Assert.Same(introduction, forms.Form5)
        Assert.True(introduction.Visible)
        forms.Form1.Close()
    End Sub
End Class
