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

End Class
