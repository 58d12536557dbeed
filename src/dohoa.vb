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
End Module
