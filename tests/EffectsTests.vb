''' <summary>
''' Drives the text and image effect pages of FrmMain through their controls and checks that each
''' change reaches the sample panel's Body and alters what the panel draws. Each test opens the form
''' and switches to a page with a toolbar button. It then compares Drawn snapshots, the panel's
''' picture as base 64 PNG text, taken before and after a change. User input is imitated with Raise
''' and ScrollToEnd, so no real mouse or keyboard is needed.
''' </summary>
Public Class EffectsTests

    <Fact>
    Public Sub TextEffectsControlsChangeTheSampleBodyText()
        Using form As New FrmMain()
            form.Show()
            form.ToolStripButton4.PerformClick()
            Dim body = form.pnlTextEffects_Sample.Body
            ' The combo's selected index is cast straight to the effect enumeration, so this holds
            ' only while the combo lists its items in the enumeration's order.
            Assert.Equal(body.TextEffect, CType(form.cboTextEffects_Effect.SelectedIndex, MyFramePanelNET.MyFramePanelNET.ecTextEffect))
            ' TextAlpha is a Short, as the 100S and 255S below show, so it is widened to Integer
            ' before it is compared with the scroll bar value.
            Assert.Equal(CInt(body.TextAlpha), form.hsbTextEffects_Alpha.Value)
            Dim before = Drawn(form.pnlTextEffects_Sample)
            form.cboTextEffects_Effect.SelectedItem = "Mirror"
            Assert.Equal(MyFramePanelNET.MyFramePanelNET.ecTextEffect.Mirror, body.TextEffect)
            Dim mirrored = Drawn(form.pnlTextEffects_Sample)
            ' Equal pixels encode to the same text, so a different string means the Mirror effect
            ' changed the drawing.
            Assert.NotEqual(before, mirrored)
            form.cboTextEffects_Effect.SelectedItem = "Embossed"
            Assert.Equal(MyFramePanelNET.MyFramePanelNET.ecTextEffect.Embossed, body.TextEffect)
            form.hsbTextEffects_Alpha.Value = 100
            Assert.Equal(100S, body.TextAlpha)
            Dim faded = Drawn(form.pnlTextEffects_Sample)
            form.hsbTextEffects_Rotation.Value = 45
            Assert.Equal(45, body.TextRotation)
            ' Only the rotation changed since the faded snapshot, so any difference here comes
            ' from the rotation.
            Assert.NotEqual(faded, Drawn(form.pnlTextEffects_Sample))
            ' The far end of each bar is its top value.
            ScrollToEnd(form.hsbTextEffects_Alpha)
            Assert.Equal(255S, body.TextAlpha)
            ScrollToEnd(form.hsbTextEffects_Rotation)
            Assert.Equal(360, body.TextRotation)
        End Using
    End Sub

    <Fact>
    Public Sub ImageEffectsControlsChangeTheSampleBodyImage()
        Using form As New FrmMain()
            form.Show()
            form.ToolStripButton5.PerformClick()
            Dim body = form.pnlImageEffects_Sample.Body
            Assert.Equal(body.ImageEffect, CType(form.cboImageEffects_Effect.SelectedIndex, MyFramePanelNET.MyFramePanelNET.ecImageEffect))
            Assert.Equal(CInt(body.ImageAlpha), form.hsbImageEffects_Alpha.Value)
            ' Stretch starts unchecked, so checking it later is a real change that the sample must
            ' follow.
            Assert.False(form.chkImageEffects_Stretch.Checked)
            form.cboImageEffects_Effect.SelectedItem = "Mirror"
            Assert.Equal(MyFramePanelNET.MyFramePanelNET.ecImageEffect.Mirror, body.ImageEffect)
            Dim before = Drawn(form.pnlImageEffects_Sample)
            form.hsbImageEffects_Alpha.Value = 60
            Assert.Equal(60S, body.ImageAlpha)
            Dim faded = Drawn(form.pnlImageEffects_Sample)
            Assert.NotEqual(before, faded)
            ScrollToEnd(form.hsbImageEffects_Alpha)
            Assert.Equal(255S, body.ImageAlpha)
            form.chkImageEffects_Stretch.Checked = True
            Assert.True(body.ImageStretch)
            Assert.NotEqual(faded, Drawn(form.pnlImageEffects_Sample))
        End Using
    End Sub

    <Fact>
    Public Sub ImageEffectShowsOnlyWhileTheMouseIsOver()
        Using form As New FrmMain()
            form.Show()
            form.ToolStripButton5.PerformClick()
            Dim sample = form.pnlImageEffects_Sample
            form.cboImageEffects_Effect.SelectedItem = "None"
            Dim plain = Drawn(sample)
            form.cboImageEffects_Effect.SelectedItem = "Mirror"
            ' While the mouse is not over the panel, selecting Mirror leaves the picture equal to
            ' the one drawn with None.
            Assert.Equal(plain, Drawn(sample))
            ' Calls the protected OnMouseEnter directly, so the test does not depend on where the
            ' real cursor is.
            Raise(sample, "OnMouseEnter")
            Assert.NotEqual(plain, Drawn(sample))
        End Using
    End Sub

End Class
