''' <summary>
''' Opens the real help window and checks its two jobs: the drawn notes and the close button.
''' </summary>
Public Class 使用法Tests

    ''' <summary>
    ''' Scans every pixel in rows top through bottom, both inclusive, and reports whether any pixel
    ''' is mostly opaque (alpha above 127) and darker than half brightness; a transparent or light
    ''' band gives False.
    ''' </summary>
    Private Shared Function HasDarkPixel(bm As Bitmap, top As Integer, bottom As Integer) As Boolean
        For y As Integer = top To bottom
            For x As Integer = 0 To bm.Width - 1
                Dim c = bm.GetPixel(x, y)
                If c.A > 127 AndAlso c.GetBrightness() < 0.5 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub OpeningPlacesTheWindowAndDrawsTitleAndLastNote()
        Using f As New PELDEBEX.使用法()
            f.Show()
            Dim pic = CType(f.Controls("Pic1"), PictureBox)
            Assert.Equal(FormStartPosition.Manual, f.StartPosition)
            Assert.Equal(New Point(100, 50), f.Location)
            Assert.Equal(New Size(800, 450), pic.Size)
            ' The expected width is the picture's left offset plus its 800 width plus a 40 margin;
            ' for a picture at left 12 that is 852.
            Assert.Equal(New Size(pic.Left + 800 + 40, 520), f.Size)
            Dim bm = CType(pic.Image, Bitmap)
            Assert.Equal(New Size(800, 450), bm.Size)
            Assert.True(HasDarkPixel(bm, 5, 20), "title row is empty")
            Assert.True(HasDarkPixel(bm, 410, 425), "note 16's row is empty")
        End Using
    End Sub

    <Fact>
    Public Sub PictureFitsTheWindowAtTheFontItWasLaidOutFor()
        Using f As New PELDEBEX.使用法()
            ' Undo the scaling to this machine's smaller default font: lay it out as designed (10 x 18).
            f.Scale(New SizeF(10 / f.CurrentAutoScaleDimensions.Width, 18 / f.CurrentAutoScaleDimensions.Height))
            f.Show()
            Dim pic = f.Controls("Pic1")
            ' Right is Left plus Width, so this passes only when the whole picture lies inside the
            ' client area.
            Assert.True(pic.Right <= f.ClientSize.Width, "the picture's right part is cut off")
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheWindow()
        Dim f As New PELDEBEX.使用法()
        f.Show()
        CType(f.Controls("Close1"), Button).PerformClick()
        ' No Using is needed, because closing a form shown with Show disposes it, which is what
        ' this checks.
        Assert.True(f.IsDisposed)
    End Sub

End Class
