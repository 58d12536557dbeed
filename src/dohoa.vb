Module dohoa
    ''' <summary>
    ''' Copies the given section of source into a new bitmap at its origin.
    ''' </summary>
    Function CropImage(ByVal source As Bitmap, ByVal section As Rectangle) As Bitmap
        Dim bmp As New Bitmap(section.Width, section.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.DrawImage(source, 0, 0, section, GraphicsUnit.Pixel)
        g.Dispose()
        Return bmp
    End Function

    ''' <summary>
    ''' Cuts the control to the path, then releases the path and the region it replaced: Mono's
    ''' Region setter keeps the old one.
    ''' </summary>
    Sub SetRegion(ByVal control As Control, ByVal path As Drawing2D.GraphicsPath)
        Dim vungcu As Region = control.Region
        control.Region = New Region(path)
        path.Dispose()
        If vungcu IsNot Nothing Then vungcu.Dispose()
    End Sub
End Module
