<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The members take the values 0 to 4 in this order, so ecMain is also the default value of any
    ''' field of this type.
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
    ''' Starts on ecMain. Leaving out the initializer would still give ecMain, because it is the
    ''' zero value.
    ''' </summary>
    Private _FrameId As ecFrame = ecFrame.ecMain

    ''' <summary>
    ''' InitializeComponent has to run first, because every control field stays Nothing until it has
    ''' run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects must
            ' not be touched. The container can also be Nothing if the form never created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must run last so the base form releases its handle and child controls after
            ' this class has cleaned up its own members.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the one frame given and hides the others.
    ''' </summary>
    Private Sub ShowFrame(ByVal frame As ecFrame)
        _FrameId = frame
        pnlHome.Visible = (frame = ecFrame.ecMain)
        pnlTextEffects.Visible = (frame = ecFrame.ecTextEffects)
        pnlImageEffects.Visible = (frame = ecFrame.ecImageEffects)
        pnlGeneral.Visible = (frame = ecFrame.ecGeneral)
        pnlParts.Visible = (frame = ecFrame.ecParts)
    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowFrame(_FrameId)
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
        Dim site As String = "http://" & llNamtuk.Text
        ' Mono hands no web address to the shell: on Unix the desktop's own opener takes it.
        If System.Environment.OSVersion.Platform = System.PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", site)
        Else
            System.Diagnostics.Process.Start(site)
        End If
    End Sub

End Class
