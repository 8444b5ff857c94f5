' Drives a demo form for the framed panel control, with one sample panel per feature area. A
' toolbar and a Next button switch frames through ShowFrame, which records the current frame in
' _FrameId. On load, each control is filled from its sample's current values while the _Loading
' flag keeps the change handlers from writing back. After that, every handler pushes its control's
' value straight into the sample. The parts frame edits whichever header, body or footer part
' SelectedPart returns, and reloads its controls whenever that selection changes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The members' order matters: cmdNavigation_Click steps to the next frame by adding one to the
    ''' current value. The toolbar buttons pick frames in a different order from this one.
    ''' </summary>
    Private Enum ecFrame As Integer
        ecMain
        ecTextEffects
        ecImageEffects
        ecGeneral
        ecParts
    End Enum

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboParts_GradientMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblGradientMode As System.Windows.Forms.Label
    Friend WithEvents lblGradientEnd As System.Windows.Forms.Label
    Friend WithEvents lblParts_Color2 As System.Windows.Forms.Label
    Friend WithEvents pnlHome As MyFramePanelNET.MyFramePanelNET
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents llNamtuk As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Starts at ecMain, so the first ShowFrame call in FrmMain_Load opens the home frame.
    ''' </summary>
    Private _FrameId As ecFrame = ecFrame.ecMain

    ''' <summary>
    ''' True while controls are set by the designer code or filled from a sample, so that their
    ''' handlers leave the samples as they are.
    ''' </summary>
    Private _Loading As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the one frame given and hides the others.
    ''' </summary>
    Private Sub ShowFrame(ByVal frame As ecFrame)
        ' Stored so that cmdNavigation_Click knows where Next starts from.
        _FrameId = frame
        ' Every panel is given a visibility on each call, so exactly one frame stays shown
        ' whatever was visible before.
        pnlHome.Visible = (frame = ecFrame.ecMain)
        pnlTextEffects.Visible = (frame = ecFrame.ecTextEffects)
        pnlImageEffects.Visible = (frame = ecFrame.ecImageEffects)
        pnlGeneral.Visible = (frame = ecFrame.ecGeneral)
        pnlParts.Visible = (frame = ecFrame.ecParts)
    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowFrame(_FrameId)
        ' Each control shows its sample's current value; the lists follow their enums' order.
        cboTextEffects_Effect.SelectedIndex = pnlTextEffects_Sample.Body.TextEffect
        hsbTextEffects_Alpha.Value = pnlTextEffects_Sample.Body.TextAlpha
        hsbTextEffects_Rotation.Value = pnlTextEffects_Sample.Body.TextRotation
        cboImageEffects_Effect.SelectedIndex = pnlImageEffects_Sample.Body.ImageEffect
        hsbImageEffects_Alpha.Value = pnlImageEffects_Sample.Body.ImageAlpha
        chkImageEffects_Stretch.Checked = pnlImageEffects_Sample.Body.ImageStretch
        ' A value of Disable becomes -1, which leaves the list with no selection.
        cboGeneral_Appearance.SelectedIndex = AppearanceIndex(pnlGeneral_Sample.Appearance)
        cboGeneral_Theme.SelectedIndex = pnlGeneral_Sample.AppearanceTheme
        hsbGeneral_Corner_TopL.Value = pnlGeneral_Sample.CornerTopLeft
        hsbGeneral_Corner_TopR.Value = pnlGeneral_Sample.CornerTopRight
        hsbGeneral_Corner_BotL.Value = pnlGeneral_Sample.CornerBottomLeft
        hsbGeneral_Corner_BotR.Value = pnlGeneral_Sample.CornerBottomRight
        ' The box is checked only when the sample already has tooltip text.
        chkGeneral_ToolTip.Checked = (pnlGeneral_Sample.ToolTipText <> "")
        ' Must stay last: its handler sets _Loading to False when it ends, so any control set
        ' after this line would write its value back into a sample. It also fills the parts
        ' controls from the header part, index 0.
        cboParts_Select.SelectedIndex = 0
        _Loading = False
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ShowFrame(ecFrame.ecMain)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ShowFrame(ecFrame.ecGeneral)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ShowFrame(ecFrame.ecParts)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ShowFrame(ecFrame.ecTextEffects)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ShowFrame(ecFrame.ecImageEffects)
    End Sub

    Private Sub cmdNavigation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNavigation.Click
        ' ecParts is the last frame: Next comes back to ecMain.
        ShowFrame(If(_FrameId = ecFrame.ecParts, ecFrame.ecMain, _FrameId + 1))
    End Sub

    Private Sub llNamtuk_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llNamtuk.LinkClicked
        ' The link text is turned into an address by putting a scheme in front of it.
        Dim site As String = "http://" & llNamtuk.Text
        ' Mono hands no web address to the shell: on Unix the desktop's own opener takes it.
        If System.Environment.OSVersion.Platform = System.PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", site)
        Else
            System.Diagnostics.Process.Start(site)
        End If
    End Sub

    ''' <summary>
    ''' The appearance lists start at Solid; NONE and Disable are in no list.
    ''' </summary>
    Private Function AppearanceIndex(ByVal look As MyFramePanelNET.MyFramePanelNET.ecAppearance) As Integer
        ' Disable maps to -1 so the combo box clears its selection.
        If look = MyFramePanelNET.MyFramePanelNET.ecAppearance.Disable Then Return -1
        ' Otherwise the index is the enum value minus one, e.g. 1 gives index 0. The appearance
        ' handlers add one back when they write a selection to a sample.
        Return look - 1
    End Function

    Private Sub cboTextEffects_Effect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTextEffects_Effect.SelectedIndexChanged
        ' Each handler below uses the same guard, so values set during loading or while a part is
        ' being shown are not pushed back into the samples.
        If _Loading Then Exit Sub
        pnlTextEffects_Sample.Body.TextEffect = cboTextEffects_Effect.SelectedIndex
    End Sub

    Private Sub hsbTextEffects_Alpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbTextEffects_Alpha.ValueChanged
        If _Loading Then Exit Sub
        pnlTextEffects_Sample.Body.TextAlpha = hsbTextEffects_Alpha.Value
    End Sub

    Private Sub hsbTextEffects_Rotation_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbTextEffects_Rotation.ValueChanged
        If _Loading Then Exit Sub
        pnlTextEffects_Sample.Body.TextRotation = hsbTextEffects_Rotation.Value
    End Sub

    Private Sub cboImageEffects_Effect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboImageEffects_Effect.SelectedIndexChanged
        If _Loading Then Exit Sub
        pnlImageEffects_Sample.Body.ImageEffect = cboImageEffects_Effect.SelectedIndex
    End Sub

    Private Sub hsbImageEffects_Alpha_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbImageEffects_Alpha.ValueChanged
        If _Loading Then Exit Sub
        pnlImageEffects_Sample.Body.ImageAlpha = hsbImageEffects_Alpha.Value
    End Sub

    Private Sub chkImageEffects_Stretch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkImageEffects_Stretch.CheckedChanged
        If _Loading Then Exit Sub
        pnlImageEffects_Sample.Body.ImageStretch = chkImageEffects_Stretch.Checked
    End Sub

    Private Sub cboGeneral_Appearance_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGeneral_Appearance.SelectedIndexChanged
        If _Loading Then Exit Sub
        ' Undoes the shift in AppearanceIndex: index 0 sets appearance value 1.
        pnlGeneral_Sample.Appearance = cboGeneral_Appearance.SelectedIndex + 1
    End Sub

    Private Sub cboGeneral_Theme_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGeneral_Theme.SelectedIndexChanged
        If _Loading Then Exit Sub
        pnlGeneral_Sample.AppearanceTheme = cboGeneral_Theme.SelectedIndex
    End Sub

    ''' <summary>
    ''' One handler serves all four corner bars, so moving any one of them writes all four corners
    ''' again from the bars' current values.
    ''' </summary>
    Private Sub hsbGeneral_Corner_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbGeneral_Corner_TopL.ValueChanged, hsbGeneral_Corner_TopR.ValueChanged, hsbGeneral_Corner_BotL.ValueChanged, hsbGeneral_Corner_BotR.ValueChanged
        If _Loading Then Exit Sub
        pnlGeneral_Sample.CornerTopLeft = hsbGeneral_Corner_TopL.Value
        pnlGeneral_Sample.CornerTopRight = hsbGeneral_Corner_TopR.Value
        pnlGeneral_Sample.CornerBottomLeft = hsbGeneral_Corner_BotL.Value
        pnlGeneral_Sample.CornerBottomRight = hsbGeneral_Corner_BotR.Value
    End Sub

    Private Sub chkGeneral_ToolTip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGeneral_ToolTip.CheckedChanged
        If _Loading Then Exit Sub
        ' Clearing the check stores an empty string, which FrmMain_Load reads as "no tooltip" when
        ' it sets the check box.
        pnlGeneral_Sample.ToolTipText = If(chkGeneral_ToolTip.Checked, "A framed panel can show a tooltip of its own.", "")
    End Sub

    ''' <summary>
    ''' The part of pnlParts_Sample that cboParts_Select picks: Header, Body or Footer.
    ''' </summary>
    Private Function SelectedPart() As MyFramePanelNET.MyFramePanelNET.Part
        ' Indexes a new three-element array, so the selection must lie between 0 and 2: 0 gives
        ' Header, 1 Body and 2 Footer. Each call reads the combo box again, so edits always go to
        ' the part shown at that moment.
        Return {pnlParts_Sample.Header, pnlParts_Sample.Body, pnlParts_Sample.Footer}(cboParts_Select.SelectedIndex)
    End Function

    Private Sub cboParts_Select_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboParts_Select.SelectedIndexChanged
        ' This handler has no _Loading guard because it has to run during load as well. It raises
        ' the flag itself while it fills the other parts controls, which keeps their handlers from
        ' writing the values they are only displaying.
        Dim part = SelectedPart()
        _Loading = True
        chkParts_Visible.Checked = part.Visible
        ' Same index shift as in the general frame. A part whose appearance is Disable shows no
        ' selection.
        cboParts_Appearance.SelectedIndex = AppearanceIndex(part.Appearance)
        cboParts_Theme.SelectedIndex = part.AppearanceTheme
        cboParts_GradientMode.SelectedIndex = part.GradientMode
        ' The part's height must fall within the scroll bar's range, or setting Value fails.
        hsbParts_Height.Value = part.Height
        ' The two colour labels show their colours through BackColor. lblParts_Color_Click reads
        ' that colour back to start the dialog.
        lblParts_Color1.BackColor = part.BackColor
        lblParts_Color2.BackColor = part.GradientColor2
        ' Clears the flag without restoring an earlier value. That is why FrmMain_Load's own reset
        ' afterwards has no effect.
        _Loading = False
    End Sub

    Private Sub chkParts_Visible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkParts_Visible.CheckedChanged
        If _Loading Then Exit Sub
        SelectedPart().Visible = chkParts_Visible.Checked
    End Sub

    Private Sub cboParts_Appearance_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboParts_Appearance.SelectedIndexChanged
        If _Loading Then Exit Sub
        ' The selected index plus one restores the enum value that AppearanceIndex lowered by one.
        SelectedPart().Appearance = cboParts_Appearance.SelectedIndex + 1
    End Sub

    Private Sub cboParts_Theme_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboParts_Theme.SelectedIndexChanged
        If _Loading Then Exit Sub
        SelectedPart().AppearanceTheme = cboParts_Theme.SelectedIndex
    End Sub

    Private Sub cboParts_GradientMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboParts_GradientMode.SelectedIndexChanged
        If _Loading Then Exit Sub
        SelectedPart().GradientMode = cboParts_GradientMode.SelectedIndex
    End Sub

    Private Sub hsbParts_Height_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbParts_Height.ValueChanged
        If _Loading Then Exit Sub
        SelectedPart().Height = hsbParts_Height.Value
    End Sub

    Private Sub lblParts_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblParts_Color1.Click, lblParts_Color2.Click
        ' Both colour labels share this handler, so sender tells which one was clicked.
        Dim label = CType(sender, System.Windows.Forms.Label)
        ' The dialog opens on the label's current colour.
        cdlg.Color = label.BackColor
        ' Cancelling leaves the label and the part unchanged.
        If cdlg.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        label.BackColor = cdlg.Color
        If label Is lblParts_Color1 Then
            ' The first colour sets both the part's BackColor and the gradient's start colour, so
            ' the two stay the same. The second label changes only the gradient's end colour.
            SelectedPart().BackColor = cdlg.Color
            SelectedPart().GradientColor1 = cdlg.Color
        Else
            SelectedPart().GradientColor2 = cdlg.Color
        End If
    End Sub

End Class
