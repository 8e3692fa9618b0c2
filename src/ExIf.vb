Imports System.Drawing.Drawing2D

Class ExIf

    ''' <summary>orientation of the image</summary>
    Enum ExifOrientations As Byte
        ''' <summary>Unknown</summary>
        Unknown = 0
        ''' <summary>Normal</summary>
        TopLeft = 1
        ''' <summary>Mirrored</summary>
        TopRight = 2
        ''' <summary>Upsidedown</summary>
        BottomRight = 3
        ''' <summary>Upsidedown + Mirrored</summary>
        BottomLeft = 4
        ''' <summary>90+ Mirrored</summary>
        LeftTop = 5
        ''' <summary>Right side top</summary>
        RightTop = 6
        ''' <summary>90- Mirrored</summary>
        RightBottom = 7
        ''' <summary>Left Side Bottom</summary>
        LeftBottom = 8
    End Enum

    ''' <summary>
    ''' 0x0112 (274) is the EXIF Orientation tag id.
    ''' </summary>
    Const OrientationId As Integer = &H112

    Public Function ImageOrientation(ByVal img As Image) As ExifOrientations
        ' GetPropertyItem throws when the tag is absent, so the id is looked up first.
        Dim index As Integer = Array.IndexOf(img.PropertyIdList, OrientationId)

        ' return Unknown if there isn't
        If index < 0 Then Return ExifOrientations.Unknown

        ' gets the Orientation from image
        Return CType(img.GetPropertyItem(OrientationId).Value(0), ExifOrientations)
    End Function

    Public Function OrientationImage(ByVal orientation As ExifOrientations) As Image
        Dim ret As New Bitmap(64, 64)

        Using grx As Graphics = Graphics.FromImage(ret)

            grx.Clear(Color.White)
            grx.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit

            ' Tag values outside 1 to 8 match no case and draw the letter upright.
            Select Case orientation
                Case ExifOrientations.TopLeft
                    ' nothing need to do here, this is the original
                Case ExifOrientations.TopRight
                    grx.ScaleTransform(-1, 1)
                Case ExifOrientations.BottomRight
                    grx.RotateTransform(180.0F)
                Case ExifOrientations.BottomLeft
                    grx.ScaleTransform(1, -1)
                Case ExifOrientations.LeftTop
                    grx.RotateTransform(90.0F)
                    ' Append puts the mirror after the 90 degree turn; swapping the two steps
                    ' gives a different result.
                    grx.ScaleTransform(-1, 1, MatrixOrder.Append)
                Case ExifOrientations.RightTop
                    grx.RotateTransform(-90.0F)
                Case ExifOrientations.RightBottom
                    grx.RotateTransform(90.0F)
                    grx.ScaleTransform(1, -1, MatrixOrder.Append)
                Case ExifOrientations.LeftBottom
                    grx.RotateTransform(90.0F)
            End Select
            ' Appended, so the shift runs after the turn or mirror: the letter is turned about the
            ' origin, then moved to (32, 32), the middle of the 64x64 bitmap.
            grx.TranslateTransform(32.0F, 32.0F, MatrixOrder.Append)

            ' Let's do on their center
            Using sf As New StringFormat()
                ' Centring both ways makes (0, 0) the middle of the letter, so it sits on the
                ' shifted origin.
                sf.LineAlignment = StringAlignment.Center
                sf.Alignment = StringAlignment.Center

                Using font As New Font("Times New Roman", 40, GraphicsUnit.Point)
                    If orientation = ExifOrientations.Unknown Then
                        grx.DrawString("?", font, Brushes.Black, 0.0F, 0.0F, sf)
                    Else
                        ' print something that cannot be confused with any 
                        ' orientation (F and its variants do quite well)
                        grx.DrawString("F", font, Brushes.Black, 0.0F, 0.0F, sf)
                    End If
                End Using
            End Using
        End Using

        Return ret
    End Function

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' An empty or missing path, or a file that is no picture, throws here; the label shows why.
        Dim file As Bitmap
        Try
            file = New Bitmap(txtFile.Text)
        Catch ex As Exception
            lblOrientation.Text = ex.Message
            Return
        End Try

        ' The pictures shown so far are released, and with them their file.
        picOriginal.Image?.Dispose()
        picOriginal.Image = file

        Dim ori As ExifOrientations = ImageOrientation(file)
        lblOrientation.Text = ori.ToString


        picOrientation.Image?.Dispose()
        picOrientation.Image = OrientationImage(ori)


    End Sub
End Class
