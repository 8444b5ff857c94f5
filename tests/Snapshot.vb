Friend Module Snapshot

    ''' <summary>What the control draws now, as PNG bytes in base 64.</summary>
    Friend Function Drawn(ByVal control As Control) As String
        Using picture As New Bitmap(control.Width, control.Height), stream As New IO.MemoryStream()
            control.DrawToBitmap(picture, New Rectangle(Point.Empty, control.Size))
            picture.Save(stream, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(stream.ToArray())
        End Using
    End Function

End Module
