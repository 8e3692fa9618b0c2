Imports System.IO

''' <summary>
''' Tests the EXIF orientation helper: reading the tag from a sample photo, drawing the letter F
''' turned or mirrored for each of the eight tag values, and the viewer window opened from Rahmen's
''' menu. Abweichungen counts strongly differing pixels between two drawings. Lage reduces a drawing
''' to where its dark ink leans and whether its bounding box is tall or wide.
''' </summary>
Public Class ExIfTests
    Private ReadOnly exif As New ExIf()
    Private Shared ReadOnly Datei As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Daten", "RightTop.jpg")

    ''' <summary>Number of pixels whose brightness differs clearly between two 64x64 images.</summary>
    Private Shared Function Abweichungen(ByVal a As Bitmap, ByVal b As Bitmap) As Integer
        Dim n As Integer = 0
        For x As Integer = 0 To 63
            For y As Integer = 0 To 63
                ' Only the red channel is compared, with a threshold of 96, so small differences
                ' at edges are not counted. Both bitmaps must be at least 64x64, or GetPixel
                ' throws.
                If Math.Abs(CInt(a.GetPixel(x, y).R) - b.GetPixel(x, y).R) > 96 Then n += 1
            Next
        Next
        Return n
    End Function

    <Fact>
    Public Sub ImageOrientation_liest_den_Tag()
        ' A fresh 8x8 bitmap carries no property items, so its orientation reads as Unknown.
        Using foto As New Bitmap(Datei), ohne As New Bitmap(8, 8)
            Assert.Equal(ExIf.ExifOrientations.RightTop, exif.ImageOrientation(foto))
            Assert.Equal(ExIf.ExifOrientations.Unknown, exif.ImageOrientation(ohne))
        End Using
    End Sub

    ''' <summary>Where the letter's ink leans inside its own box, and whether the box stands upright.</summary>
    Private Shared Function Lage(ByVal bild As Bitmap) As String
        ' The bounds start inverted so the first dark pixel sets them.
        Dim links As Integer = 64, rechts As Integer = 0, oben As Integer = 64, unten As Integer = 0
        Dim sx As Integer = 0, sy As Integer = 0, n As Integer = 0
        For x As Integer = 0 To 63
            For y As Integer = 0 To 63
                If bild.GetPixel(x, y).R < 128 Then
                    links = Math.Min(links, x) : rechts = Math.Max(rechts, x)
                    oben = Math.Min(oben, y) : unten = Math.Max(unten, y)
                    sx += x : sy += y : n += 1
                End If
            Next
        Next
        ' The ink's mean x, sx/n, is compared with the box centre (links+rechts)/2, both
        ' multiplied by 2n to stay in integers. For example, an x sum of 300 over 20 pixels
        ' against bounds 10 and 24 gives 600 < 680, so the result is "links".
        Return If(2 * sx < (links + rechts) * n, "links ", "rechts ") & If(2 * sy < (oben + unten) * n, "oben ", "unten ") &
               If(rechts - links < unten - oben, "hoch", "quer")
    End Function

    <Theory>
    <InlineData(1, "links oben hoch")>
    <InlineData(2, "rechts oben hoch")>
    <InlineData(3, "rechts unten hoch")>
    <InlineData(4, "links unten hoch")>
    <InlineData(5, "links oben quer")>
    <InlineData(6, "links unten quer")>
    <InlineData(7, "rechts unten quer")>
    <InlineData(8, "rechts oben quer")>
    Public Sub OrientationImage_dreht_oder_spiegelt_das_F(ByVal tag As Integer, ByVal erwartet As String)
        Assert.Equal(erwartet, Lage(exif.OrientationImage(tag)))
    End Sub

    <Fact>
    Public Sub OrientationImage_ohne_Tag_zeigt_Fragezeichen()
        Dim f As Bitmap = exif.OrientationImage(ExIf.ExifOrientations.TopLeft)
        ' Unknown draws a different figure, so more than 100 of the 4096 pixels must differ from
        ' the upright F.
        Assert.True(Abweichungen(exif.OrientationImage(ExIf.ExifOrientations.Unknown), f) > 100)
        ' A value outside 1 to 8 draws the upright F.
        Assert.Equal(0, Abweichungen(exif.OrientationImage(9), f))
    End Sub

    <Fact>
    Public Sub Öffnen_zeigt_Bild_und_Ausrichtung()
        Formulare.Rahmen.M_Bildausrichtung.PerformClick()
        Dim fenster As ExIf = Formulare.ExIf
        ' The field's own "F" names no picture: the label says why, and nothing is shown.
        fenster.btnOpen.PerformClick()
        Assert.Null(fenster.picOriginal.Image)
        ' Any text other than the designer's "Label1" shows the failed open was reported.
        Assert.NotEqual("Label1", fenster.lblOrientation.Text)
        fenster.txtFile.Text = Datei
        fenster.btnOpen.PerformClick()
        ' picOriginal holds an image the size of the 8x8 sample.
        Assert.Equal(New Size(8, 8), fenster.picOriginal.Image.Size)
        Assert.Equal("RightTop", fenster.lblOrientation.Text)
        ' The preview must match the F drawn for the tag read from the file.
        Assert.Equal(0, Abweichungen(fenster.picOrientation.Image, exif.OrientationImage(ExIf.ExifOrientations.RightTop)))
        fenster.Close()
    End Sub
End Class
