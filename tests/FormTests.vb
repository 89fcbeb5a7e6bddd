Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the forms as the program joins them: the default instances of My.Forms, their real
''' timers pumped by the message loop, and clicks on their buttons.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Pumps the message loop on the test thread so the forms' timers tick here; it returns when
    ''' done is true or after 30 seconds, without failing, so a timeout surfaces in the asserts that
    ''' follow.
    ''' </summary>
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim watch = Stopwatch.StartNew()
        Do Until done() OrElse watch.Elapsed.TotalSeconds > 30
            Application.DoEvents()
            ' The one-millisecond sleep keeps the wait from spinning a core between pumps.
            Threading.Thread.Sleep(1)
        Loop
    End Sub

    Private Shared Function ShowLoadingScreen() As Form1
        ' Default instance from My.Forms; closing a form shown with Show disposes it, so the next
        ' test reads a fresh instance.
        Dim loading = Global.TextDrive.My.Forms.Form1
        loading.Show()
        ' Button1 becoming visible is the sign that loading has finished.
        PumpUntil(Function() loading.Button1.Visible)
        Return loading
    End Function

    <Fact>
    Public Sub LoadingScreenFillsTheBarThenUncoversStartDocument()
        Dim loading = ShowLoadingScreen()

        Assert.True(loading.Button1.Visible)
        Assert.Equal(704, loading.PictureBox2.Width)
        Assert.Equal(115, loading.Height)
        loading.Close()
    End Sub

    <Fact>
    Public Sub StartDocumentOpensTheDocumentAndHidesTheLoadingScreen()
        Dim loading = ShowLoadingScreen()

        loading.Button1.PerformClick()

        ' Reading the default Form3 yields the instance the click showed, so its visibility proves
        ' the click opened it.
        Dim document = Global.TextDrive.My.Forms.Form3
        Assert.True(document.Visible)
        Assert.False(loading.Visible)
        document.Close()
        loading.Close()
    End Sub

    <Fact>
    Public Sub AboutButtonOfTheDocumentOpensTheAboutScreen()
        Dim document = Global.TextDrive.My.Forms.Form3
        document.Show()

        document.Button3.PerformClick()

        Dim about = Global.TextDrive.My.Forms.Form2
        Assert.True(about.Visible)
        about.Close()
        document.Close()
    End Sub

    <Fact>
    Public Sub AboutScreenGrowsItsBarThenReturnCloses()
        Dim about = Global.TextDrive.My.Forms.Form2
        about.Show()
        Assert.Contains("simple program for writing a document", about.Label2.Text)

        ' Waits until Timer1 is disabled, so the bar height and the button are checked only after
        ' that.
        PumpUntil(Function() Not about.Timer1.Enabled)

        Assert.Equal(513, about.PictureBox5.Height)
        Assert.True(about.Button8.Visible)
        about.Button8.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
