Imports System.IO

''' <summary>
''' Start, the program's entry. Certification.txt is never created: what stands behind its check is
''' enabled by the tests themselves.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' Start's Load runs inside Show, and a message box is modal, so the closer timer ticks in the
    ''' box's own message loop. By the time Show returns, the single notice has already been counted
    ''' and closed.
    ''' </summary>
    <Fact>
    Sub WithoutCertificationOnlyLicenceAndSupportAreUsable()
        ProgramThread.Run(
            Sub()
                Dim start = Program.Forms.Start
                start.Show()
                Assert.Equal(1, ProgramThread.MessageBoxes)
                Assert.True(start.TextBox1.Visible)
                Assert.Contains("certificazione", start.TextBox1.Text)
                Assert.Equal("", start.VisualizzatoreLicenza.Text)
                ' Button1 accepts and Button2 refuses, as the tests below show. Without the
                ' certification both stay disabled, while Button3 (support) and Button4 remain
                ' usable.
                Assert.False(start.Button1.Enabled)
                Assert.False(start.Button2.Enabled)
                Assert.True(start.Button3.Enabled)
                Assert.True(start.Button4.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub WithoutLicenzaPdfTheProgramWarnsTwiceAndEnds()
        ' The folder is new and empty, so nothing the program looks for in the current directory
        ' is found there.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            ' Main returns only once the program has ended on its own. The count is read after Run
            ' has joined the thread, so it includes every box shown during the run.
            ProgramThread.Run(Sub() Start.Main())
        Finally
            ' The old directory is restored before deleting, because Windows won't delete a folder
            ' that is still the process's current directory. Directory.Delete without recursion
            ' also throws unless the program left the folder empty.
            Environment.CurrentDirectory = before
            Directory.Delete(folder)
        End Try
        Assert.Equal(3, ProgramThread.MessageBoxes)
    End Sub

    <Fact>
    Sub SupportLoadsTheSupportPage()
        ProgramThread.Run(
            Sub()
                Dim start = Program.Forms.Start
                start.Show()
                ' The support page loads into the licence viewer, whose browser keeps the address
                ' it was asked to load as its Text.
                start.Button3.PerformClick()
                Assert.Equal("http://weatherstation.example/MeteoProgram/Win10/Assistenza_Wind10.htm", start.VisualizzatoreLicenza.Text)
            End Sub)
    End Sub

    <Fact>
    Sub AcceptingHidesStartAndShowsIntro()
        ProgramThread.Run(
            Sub()
                Dim start = Program.Forms.Start
                start.Show()
                ' PerformClick raises Click only on an enabled button, so the test enables Button1
                ' as the certification check would.
                start.Button1.Enabled = True
                start.Button1.PerformClick()
                ' Start is hidden rather than closed, since closing it ends the program, as the
                ' last test shows.
                Assert.False(start.Visible)
                Assert.True(Program.Forms.Intro.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub RefusingShowsRifiutoTerminiAndHidesStart()
        ProgramThread.Run(
            Sub()
                Dim start = Program.Forms.Start
                start.Show()
                start.Button2.Enabled = True
                start.Button2.PerformClick()
                Assert.True(Program.Forms.RifiutoTermini.Visible)
                Assert.False(start.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub ClosingStartEndsTheProgram()
        ProgramThread.Run(
            Sub()
                Dim start = Program.Forms.Start
                start.Show()
                Dim intro = Program.Forms.Intro
                intro.Show()
                start.Close()
                ' Intro being disposed shows that the whole program ended, not just Start.
                Assert.True(intro.IsDisposed)
            End Sub)
    End Sub
End Class
