Imports Look = MyFramePanelNET.MyFramePanelNET.ecAppearance
Imports Theme = MyFramePanelNET.MyFramePanelNET.ecAppearanceThemes

Public Class AppearanceTests

    ''' <summary>
    ''' The test reads the General page's controls back from the sample panel. The appearance
    ''' combo's index is shifted by one before the cast, so index 0 maps to Solid (value 1), and
    ''' NONE (0) has no entry. The theme combo's index maps straight across, so index 4 maps to
    ''' Theme5.
    ''' </summary>
    <Fact>
    Public Sub GeneralControlsChangeTheWholeSample()
        Using form As New FrmMain()
            form.Show()
            form.ToolStripButton2.PerformClick()
            Dim sample = form.pnlGeneral_Sample
            Assert.Equal(sample.Appearance, CType(form.cboGeneral_Appearance.SelectedIndex + 1, Look))
            Assert.Equal(sample.AppearanceTheme, CType(form.cboGeneral_Theme.SelectedIndex, Theme))
            Assert.Equal(CInt(sample.CornerTopLeft), form.hsbGeneral_Corner_TopL.Value)
            ' The body's own look is checked on its own, apart from the panel-wide Appearance read
            ' just above.
            Assert.Equal(Look.Disable, sample.Body.Appearance)
            Dim before = Drawn(sample)
            form.cboGeneral_Appearance.SelectedItem = "Mac Aqua"
            ' One choice on the General page sets all three parts to the same look.
            Assert.Equal({Look.Glass, Look.Glass, Look.Glass}, {sample.Header.Appearance, sample.Body.Appearance, sample.Footer.Appearance})
            Dim glass = Drawn(sample)
            Assert.NotEqual(before, glass)
            form.cboGeneral_Theme.SelectedItem = "Black Theme"
            Assert.Equal({Theme.Theme5, Theme.Theme5, Theme.Theme5}, {sample.Header.AppearanceTheme, sample.Body.AppearanceTheme, sample.Footer.AppearanceTheme})
            Dim black = Drawn(sample)
            Assert.NotEqual(glass, black)
            ScrollToEnd(form.hsbGeneral_Corner_BotR)
            ' Only the scrolled corner changes: the bottom-right corner ends at 35 while the
            ' top-left corner keeps its 12.
            Assert.Equal(35S, sample.CornerBottomRight)
            Assert.Equal(12S, sample.CornerTopLeft)
            Assert.NotEqual(black, Drawn(sample))
            ' The tooltip text is empty until the check box is ticked, and it is empty again once
            ' the box is cleared.
            Assert.Equal("", sample.ToolTipText)
            form.chkGeneral_ToolTip.Checked = True
            Assert.NotEqual("", sample.ToolTipText)
            form.chkGeneral_ToolTip.Checked = False
            Assert.Equal("", sample.ToolTipText)
        End Using
    End Sub

    <Fact>
    Public Sub PartsControlsChangeTheChosenPartOnly()
        Using form As New FrmMain()
            form.Show()
            form.ToolStripButton3.PerformClick()
            Dim sample = form.pnlParts_Sample
            ' The Parts page opens on the header, so its height and first colour control start out
            ' holding the header's values.
            Assert.Equal("Header", form.cboParts_Select.SelectedItem)
            Assert.Equal(CInt(sample.Header.Height), form.hsbParts_Height.Value)
            Assert.Equal(sample.Header.BackColor, form.lblParts_Color1.BackColor)
            Dim before = Drawn(sample)
            form.chkParts_Visible.Checked = False
            Assert.False(sample.Header.Visible)
            Dim hidden = Drawn(sample)
            Assert.NotEqual(before, hidden)

            ' Picking a part loads the controls from it and changes nothing on the panel.
            form.cboParts_Select.SelectedItem = "Footer"
            Assert.Equal(hidden, Drawn(sample))
            Assert.False(form.chkParts_Visible.Checked)
            Assert.Equal(CInt(sample.Footer.Height), form.hsbParts_Height.Value)
            Assert.Equal(sample.Footer.GradientColor2, form.lblParts_Color2.BackColor)
            Assert.False(sample.Header.Visible)

            form.chkParts_Visible.Checked = True
            form.cboParts_Appearance.SelectedItem = "Windows XP"
            form.cboParts_Theme.SelectedItem = "Royal Theme"
            Assert.Equal(Look.ThemeTopDown, sample.Footer.Appearance)
            Assert.Equal(Theme.Theme4, sample.Footer.AppearanceTheme)
            Assert.Equal(Look.ThemeTopDown, sample.Header.Appearance)
            Dim royal = Drawn(sample)
            Assert.NotEqual(hidden, royal)
            form.cboParts_Appearance.SelectedItem = "Gradient"
            form.cboParts_GradientMode.SelectedItem = "Horizontal"
            ' After "Gradient" is picked, the chosen gradient direction reaches the footer, which
            ' is the part selected at this point.
            Assert.Equal(Drawing2D.LinearGradientMode.Horizontal, sample.Footer.GradientMode)
            Dim gradient = Drawn(sample)
            ScrollToEnd(form.hsbParts_Height)
            ' Scrolling the height bar to its end gives the footer a height of 60.
            Assert.Equal(60S, sample.Footer.Height)
            Assert.NotEqual(gradient, Drawn(sample))
        End Using
    End Sub

    <Fact>
    Public Sub CancelInTheColourDialogChangesNothing()
        ' The timer closes the modal colour dialog from inside its own message loop. A Windows
        ' Forms timer ticks on the UI thread, so it still fires while the dialog blocks the click
        ' handler.
        Using form As New FrmMain(), closer As New Timer() With {.Interval = 200}
            form.Show()
            form.ToolStripButton3.PerformClick()
            Dim colour = form.pnlParts_Sample.Header.BackColor
            Dim before = Drawn(form.pnlParts_Sample)
            AddHandler closer.Tick, Sub()
                                        ' The timer is stopped first so the handler runs only
                                        ' once. A second tick could cancel a form opened later.
                                        closer.Stop()
                                        ' A colour chosen, then Cancel.
                                        form.cdlg.Color = Color.Red
                                        For Each open In Application.OpenForms.Cast(Of Form)().ToArray()
                                            If open IsNot form Then open.DialogResult = DialogResult.Cancel
                                        Next
                                    End Sub
            closer.Start()
            ' This call returns only after the timer has cancelled the dialog. The asserts below
            ' then show that a colour picked before Cancel reaches neither the part, the label nor
            ' the drawing.
            Raise(form.lblParts_Color1, "OnClick")
            Assert.Equal(colour, form.pnlParts_Sample.Header.BackColor)
            Assert.Equal(colour, form.lblParts_Color1.BackColor)
            Assert.Equal(before, Drawn(form.pnlParts_Sample))
        End Using
    End Sub

End Class
