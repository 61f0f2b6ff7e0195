''' <summary>
''' The windows behind the terms: Intro and RifiutoTermini, and the small windows opened from Intro.
''' </summary>
Public Class WindowsTests
    <Fact>
    Sub IntroOpensEachWindowAndClosingItEndsTheProgram()
        ProgramThread.Run(
            Sub()
                Dim intro = Program.Forms.Intro
                intro.Show()
                ' Each button shows one window. The windows are read afterwards, so they are the
                ' very instances the buttons opened.
                intro.Button1.PerformClick()
                intro.Button2.PerformClick()
                intro.Button3.PerformClick()
                intro.Button4.PerformClick()
                intro.Button5.PerformClick()
                Dim windows As Form() = {Program.Forms.Visualizzatore, Program.Forms.Novità, Program.Forms.VisualizzaAllerte, Program.Forms.Rain_View, Program.Forms.Updater}
                Assert.All(windows, Sub(window) Assert.True(window.Visible))
                ' Intro's Closed handler calls Application.Exit, which closes every open form, and
                ' a form shown without a dialog is disposed when it closes.
                intro.Close()
                Assert.All(windows, Sub(window) Assert.True(window.IsDisposed))
            End Sub)
    End Sub

    <Fact>
    Sub RifiutoTerminiEndsTheProgram()
        ProgramThread.Run(
            Sub()
                Dim start = Program.Forms.Start
                start.Show()
                ' Start is hidden as on refusal. A hidden form still counts among the open forms,
                ' so ending the program disposes it too.
                start.Hide()
                Program.Forms.RifiutoTermini.Show()
                ' Button1 closes RifiutoTermini, whose Closed handler ends the program.
                Program.Forms.RifiutoTermini.Button1.PerformClick()
                Assert.True(start.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub NovitàLoadsTheNewsPageAndItsButtonClosesOnlyIt()
        ProgramThread.Run(
            Sub()
                Dim window = Program.Forms.Novità
                window.Show()
                ' The window loads its news page as it opens, and the browser keeps that address
                ' as its Text.
                Assert.Equal("http://weather-news.example/MeteoProgram/Win10/NewsPlusEdition_Wind10.htm", window.VisualizzatoreDelleNovità.Text)
                ClosesOnlyItself(window, window.Button1)
            End Sub)
    End Sub

    <Fact>
    Sub UpdaterLoadsTheUpdatePageAndItsButtonClosesOnlyIt()
        ProgramThread.Run(
            Sub()
                Dim window = Program.Forms.Updater
                window.Show()
                Assert.Equal("http://weatherstation.example/MeteoProgram/Win10/Update.htm", window.VisualizzatoreDegliAggiornamenti.Text)
                ClosesOnlyItself(window, window.Button1)
            End Sub)
    End Sub

    <Fact>
    Sub VisualizzaAllerteLoadsTheAlertTextAndItsButtonClosesOnlyIt()
        ProgramThread.Run(
            Sub()
                Dim window = Program.Forms.VisualizzaAllerte
                window.Show()
                ' This window loads a plain text address rather than a page.
                Assert.Equal("http://weather-alerts.example/allerta.txt", window.VisualizzatoreAllerteMeteo.Text)
                ClosesOnlyItself(window, window.Button1)
            End Sub)
    End Sub

    <Fact>
    Sub RainViewsButtonClosesOnlyIt()
        ProgramThread.Run(
            Sub()
                Dim window = Program.Forms.Rain_View
                window.Show()
                ' Only the closing is checked here, since no address of this window is asserted.
                ClosesOnlyItself(window, window.Button1)
            End Sub)
    End Sub

    ''' <summary>
    ''' With Intro open beside it, as when the program opens it, the window's button closes it alone.
    ''' </summary>
    Private Shared Sub ClosesOnlyItself(window As Form, button As Button)
        Dim intro = Program.Forms.Intro
        intro.Show()
        ' Intro is opened first, as it is whenever the program opens these windows. It still being
        ' visible afterwards proves the button ran no Application.Exit.
        button.PerformClick()
        Assert.True(window.IsDisposed)
        Assert.True(intro.Visible)
    End Sub
End Class
