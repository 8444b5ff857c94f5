Friend Module FormHelpers

    ''' <summary>What the control draws now, as PNG bytes in base 64.</summary>
    Friend Function Drawn(ByVal control As Control) As String
        Using picture As New Bitmap(control.Width, control.Height), stream As New IO.MemoryStream()
            control.DrawToBitmap(picture, New Rectangle(Point.Empty, control.Size))
            picture.Save(stream, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(stream.ToArray())
        End Using
    End Function

    ''' <summary>Calls a protected event method of the control (OnClick, OnMouseEnter, OnLinkClicked, OnKeyDown), as a user's click, mouse or key does.</summary>
    Friend Sub Raise(ByVal control As Control, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        control.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Takes the scroll bar to its far end, as a user's End key does.</summary>
    Friend Sub ScrollToEnd(ByVal bar As ScrollBar)
        Raise(bar, "OnKeyDown", New KeyEventArgs(Keys.End))
    End Sub

End Module
