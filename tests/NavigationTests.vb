''' <summary>
''' Checks which of FrmMain's five frame panels is visible at start, after each toolbar button and
''' after each press of Next, and that the vendor link hands its address to the system opener. Every
''' navigation check goes through ShownFrames, which expects exactly one visible frame. The link
''' test puts its own opener script first on PATH and restores PATH afterwards.
''' </summary>
Public Class NavigationTests

    Private Shared Function ShownFrames(ByVal form As FrmMain) As Control()
        ' Keeps the panels in a fixed order and filters them by Visible, so a correct page yields
        ' a one-element array that compares equal to the expected frame.
        Return {form.pnlHome, form.pnlTextEffects, form.pnlImageEffects, form.pnlGeneral, form.pnlParts}.Where(Function(p) p.Visible).ToArray()
    End Function

    <Fact>
    Public Sub StartsOnHomeAlone()
        Using form As New FrmMain()
            form.Show()
            Assert.Equal({form.pnlHome}, ShownFrames(form))
        End Using
    End Sub

    <Fact>
    Public Sub EachToolbarButtonShowsItsFrameAlone()
        Using form As New FrmMain()
            form.Show()
            Dim buttons = {form.ToolStripButton2, form.ToolStripButton3, form.ToolStripButton4, form.ToolStripButton5, form.ToolStripButton1}
            ' Pairs index by index with the buttons above, and ends on Home so the loop also
            ' covers returning from another page.
            Dim frames As Control() = {form.pnlGeneral, form.pnlParts, form.pnlTextEffects, form.pnlImageEffects, form.pnlHome}
            For i = 0 To buttons.Length - 1
                buttons(i).PerformClick()
                Assert.Equal({frames(i)}, ShownFrames(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NextWalksAllFramesBackToHome()
        Using form As New FrmMain()
            form.Show()
            ' What a user's click on the middle of Next reaches: the button, not the link beside it.
            Dim button = form.cmdNavigation
            ' Probes a quarter of the way across the button, where the link does not overlap it,
            ' and clicks whatever control is really there.
            Dim clicked = CType(form.GetChildAtPoint(New Point(button.Left + button.Width \ 4, button.Top + button.Height \ 2)), Button)
            ' Next moves through these frames in this order, and the fifth press wraps around to
            ' Home.
            Dim frames As Control() = {form.pnlTextEffects, form.pnlImageEffects, form.pnlGeneral, form.pnlParts, form.pnlHome}
            For Each frame In frames
                clicked.PerformClick()
                Assert.Equal({frame}, ShownFrames(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub VendorLinkOpensTheVendorSite()
        ' An xdg-open of the test's own, first on PATH, writes down the address it is given.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim opener = IO.Path.Combine(folder, "xdg-open"), opened = IO.Path.Combine(folder, "opened")
        Dim path = Environment.GetEnvironmentVariable("PATH")
        IO.Directory.CreateDirectory(folder)
        ' The script writes to a .part file and then renames it, so the file the test polls for
        ' never appears half written.
        IO.File.WriteAllText(opener, "#!/bin/sh" & vbLf & "printf '%s' ""$*"" > """ & opened & ".part"" && mv """ & opened & ".part"" """ & opened & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & opener & """").WaitForExit()
        ' Prepending the folder makes this opener win over any system one for the rest of the
        ' test.
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            Using form As New FrmMain()
                form.Show()
                Dim link = form.llNamtuk
                Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                Dim waited = Diagnostics.Stopwatch.StartNew()
                ' Polls every 50 ms for up to 5 seconds, because the opener runs as a separate
                ' process.
                Do Until IO.File.Exists(opened) OrElse waited.ElapsedMilliseconds > 5000
                    Threading.Thread.Sleep(50)
                Loop
                Assert.Equal("http://www.componentvendor.example", IO.File.ReadAllText(opened))
            End Using
        Finally
            ' Restored in Finally, so a failed assertion cannot leave later tests with the altered
            ' PATH.
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Class
