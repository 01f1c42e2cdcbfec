Imports Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing.Imaging
Imports System
Imports System.Security
Imports System.Resources
Imports System.Text.RegularExpressions
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Windows
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Runtime.Remoting.Lifetime
Imports System.Security.Permissions
Imports System.Drawing.Drawing2D

''' <summary>
''' Shared helpers for image fingerprints and resizing; the private constructor means it is only
''' used through its shared members.
''' </summary>
Public NotInheritable Class ImageHelper

#Region "Declarations"

    ''' <summary>
    ''' One brush per byte value 0 to 255, filled once by the shared constructor and never replaced.
    ''' </summary>
    Private Shared brushArray(255) As Brush

    ' Color Matrix values to turn an image into Grayscale
    Private Shared ReadOnly grayMatrix As ColorMatrix = New ColorMatrix( _
        New Single()() {New Single() {0.3F, 0.3F, 0.3F, 0, 0}, _
                         New Single() {0.59F, 0.59F, 0.59F, 0, 0}, _
                         New Single() {0.11F, 0.11F, 0.11F, 0, 0}, _
                         New Single() {0, 0, 0, 1, 0}, _
                         New Single() {0, 0, 0, 0, 1}})

#End Region

#Region "Public Methods"

    Private Sub New()

    End Sub

    Shared Sub New()
        For i As Integer = 0 To 255
            ' Brush i has red i, green i / 3 and blue i / 2; CInt rounds halves to even, so i = 5
            ' gives green 2 and blue 2.
            brushArray(i) = New SolidBrush(Color.FromArgb(255, i, CInt(i / 3), CInt(i / 2)))
        Next
    End Sub

    ''' <summary>
    ''' Compare two byte arrays.
    ''' </summary>
    ''' <param name="source">The source byte array.</param>
    ''' <param name="destination">The destination byte array.</param>
    ''' <param name="size">The size of the byte array.</param>
    ''' <param name="variation">The amount a comparison of two bytes 
    ''' are allowed to vary.</param>
    ''' <returns>The amount of variance between the two arrays.</returns>
    Public Shared Function ComputeDifferencePercent(ByVal source() As Byte, _
                ByVal destination() As Byte, ByVal size As Integer, _
                ByVal variation As Integer) As Single

        ' diffCount counts bytes whose absolute difference is greater than variation; a difference
        ' equal to variation still counts as a match.
        Dim diffCount As Integer = 0 ' Difference count
        Dim sourceVal As Integer     ' Source value
        Dim destinationVal As Integer ' Destination value
        Dim diffVal As Integer       ' Difference value    

        ' A destination shorter than source makes the index throw, and the catch then returns 100,
        ' as different as the arrays can be.
        Try
            ' Compare each array and make sure they match
            For i As Integer = 0 To source.Length - 1

                ' Get the values
                sourceVal = (source(i))
                destinationVal = (destination(i))

                ' Check for greater or less
                If sourceVal > destinationVal Then
                    diffVal = sourceVal - destinationVal
                Else
                    diffVal = destinationVal - sourceVal
                End If

                ' Check to see if the values are within range
                If diffVal > variation Then
                    diffCount = diffCount + 1
                End If
            Next

            ' Get the percentage difference
            diffCount = CInt(((diffCount) / (size * size)) * 100)

            ' diffCount now holds a whole percentage of size * size, e.g. 40 differing bytes with
            ' size 16 gives 40 / 256 * 100 = 15.625, rounded to 16. With size 0 the division is
            ' not finite, CInt throws and 100 is returned.
            Return diffCount
        Catch excp As Exception
            Return 100
        End Try
    End Function
    ''' <summary>
    ''' Compare two byte arrays.
    ''' </summary>
    ''' <param name="source">The source byte array.</param>
    ''' <param name="destination">The destination byte array.</param>
    ''' <param name="size">The size of the byte array.</param>
    ''' <param name="variation">The amount a comparison of two bytes 
    ''' are allowed to vary.</param>
    ''' <param name="pixelVariation">The number of pixels that variation can occur.</param>
    ''' <returns><c>true</c> if similar; otherwise, <c>false</c>.</returns>
    Public Shared Function AreSimilar(ByVal source() As Byte, _
                ByVal destination() As Byte, ByVal size As Integer, _
                ByVal variation As Integer, ByVal pixelVariation As Integer) As Boolean

        Dim diffCount As Integer = 0 ' Difference count
        Dim sourceVal As Integer     ' Source value
        Dim destinationVal As Integer ' Destination value
        Dim diffVal As Integer       ' Difference value    

        ' Stops as soon as the count of out-of-range bytes reaches pixelVariation. With
        ' pixelVariation 0 or less even identical arrays return False, because the check runs
        ' after the first byte; two empty arrays return True.
        Try

            ' Check to see if the arrays are the same length.
            If (source.Length <> destination.Length) Then
                ' The length check lets the loop index both arrays without going out of range.
                Return False
            End If

            ' Compare each array and make sure they match
            For i As Integer = 0 To source.Length - 1

                ' Get the values
                sourceVal = (source(i))
                destinationVal = (destination(i))

                ' Check for greater or less
                If sourceVal > destinationVal Then
                    diffVal = sourceVal - destinationVal
                Else
                    diffVal = destinationVal - sourceVal
                End If

                ' Check to see if the values are within range
                If diffVal > variation Then

                    ' Increase the difference count.
                    diffCount = diffCount + 1

                End If

                ' Check if the image is greater than the specified size
                If diffCount >= pixelVariation Then

                    ' The images are not the same.
                    Return False

                End If
            Next

            ' Return that the images might match.
            Return True
        Catch excp As Exception
            ' Any exception, including a Nothing array, counts as not similar.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Get the resolution of each image.
    ''' </summary>
    Public Shared Sub UpdateImageInfo()

        ' The full-path column is read as the file path; the resolution, ratio and size columns
        ' get the horizontal DPI, the reduced ratio and the WxH size. A row that fails keeps its
        ' values, and the update goes on with the next row.
        ' Find the resolution of each and add it.
        For row As Integer = 0 To AppHelpers.FileTable.Rows.Count - 1
            Try

                ' Open the image to get the info
                Using fStream As Stream = File.Open(CStr(AppHelpers.FileTable.Rows(row)(ResourceStrings.DecodeString(-1519609677))), FileMode.Open, FileAccess.Read), _
                    sourceImage As Image = Image.FromStream(fStream, False, False)

                    ' Get the gcd
                    Dim gcd As Integer = AppHelpers.Gcd(sourceImage.Width, sourceImage.Height)

                    ' Get the resolution
                    Dim aspectRatio As String = String.Format("{0}:{1}", sourceImage.Width / gcd, sourceImage.Height / gcd)

                    ' Update the resolution in the table.
                    AppHelpers.FileTable.Rows(row)(ResourceStrings.DecodeString(-1519607831)) = sourceImage.HorizontalResolution
                    ' The ratio divides both sides by the Gcd result, e.g. 1920x1080 with 120 gives
                    ' "16:9".
                    AppHelpers.FileTable.Rows(row)(ResourceStrings.DecodeString(-1519608296)) = aspectRatio
                    AppHelpers.FileTable.Rows(row)(ResourceStrings.DecodeString(-1519594283)) = String.Format("{0}x{1}", sourceImage.Size.Width, sourceImage.Size.Height)
                End Using

            Catch excp As Exception
            End Try
        Next

    End Sub


    ''' <summary>
    ''' Get the fingerprint array.
    ''' </summary>
    ''' <param name="fileName">The filename.</param>
    ''' <param name="size">The size of the thumbnail.</param>
    ''' <param name="row">The current row in the table.</param>
    ''' <returns>The pixel array from the fingerprint.</returns>
    Public Shared Function GetThumbnailBytes(ByVal fileName As String, ByVal size As Integer, ByVal row As Integer) As Byte()

        ' Besides the fingerprint, this fills columns 5, 6 and 9 of the given FileTable row, like
        ' UpdateImageInfo does.
        Try
            ' Open the file and image; Using closes both even when reading fails.
            Using imageStream As Stream = System.IO.File.Open(fileName, FileMode.Open, FileAccess.Read), _
                sourceImage As Image = Image.FromStream(imageStream, False, False)

                ' Get the gcd
                Dim gcd As Integer = AppHelpers.Gcd(sourceImage.Width, sourceImage.Height)

                ' Get the resolution
                Dim aspectRatio As String = String.Format("{0}:{1}", sourceImage.Width / gcd, sourceImage.Height / gcd)

                ' Update the resolution in the table.
                AppHelpers.FileTable.Rows(row)(ResourceStrings.DecodeString(-1519607831)) = sourceImage.HorizontalResolution
                AppHelpers.FileTable.Rows(row)(ResourceStrings.DecodeString(-1519608296)) = aspectRatio
                AppHelpers.FileTable.Rows(row)(ResourceStrings.DecodeString(-1519594283)) = String.Format("{0}x{1}", sourceImage.Size.Width, sourceImage.Size.Height)

                ' Open a byte array
                Dim pixelArray(size * size - 1) As Byte

                ' Resize the image; the thumbnail and its greyscale copy are released after the loop.
                Using thumbnail As Image = sourceImage.GetThumbnailImage(size, size, New Image.GetThumbnailImageAbort(AddressOf NeverAbort), IntPtr.Zero), _
                    grayThumbnail As Bitmap = CType(ToGrayscale(thumbnail), Bitmap)

                    ' Reset index value
                    Dim index As Integer = 0

                    ' Loop through the bitmap
                    For x As Integer = 0 To size - 1
                        ' GetPixel takes (column, row), so with x as the row the array fills row by row at
                        ' index x * size + y. The thumbnail is always size x size whatever the aspect
                        ' ratio, so every fingerprint has size * size bytes.
                        For y As Integer = 0 To size - 1

                            ' Add each pixel to an array
                            ' After the gray matrix R, G and B are equal, so R alone carries the
                            ' brightness.
                            pixelArray(index) = grayThumbnail.GetPixel(y, x).R

                            ' Increment index
                            index = index + 1
                        Next
                    Next
                End Using

                ' Dispose of the streams
                imageStream.Dispose()
                sourceImage.Dispose()

                ' Return the array
                Return pixelArray
            End Using

        Catch excp As Exception
            ' Any failure gives AppHelpers.EmptyBytes rather than an exception; table columns
            ' written before the failure keep their new values.
            Return AppHelpers.EmptyBytes
        End Try
    End Function

    ''' <summary>
    ''' Get the fingerprint array.
    ''' </summary>
    ''' <param name="fileName">The filename.</param>
    ''' <param name="size">The size of the thumbnail.</param>
    ''' <param name="row">The current row in the table.</param>
    ''' <returns>The pixel array from the fingerprint.</returns>
    Public Shared Function GetThumbnailBytes(ByVal fileName As String, _
                    ByVal size As Integer, ByVal row As DataRow) As Byte()

        ' Same as the row-index overload, but it writes into the given DataRow, and Using closes
        ' the file and image even when reading fails.
        Try
            ' Open the file and image
            Using imageStream As System.IO.Stream = System.IO.File.Open( _
            fileName, FileMode.Open, FileAccess.Read), _
                sourceImage As Image = Image.FromStream(imageStream, False, False)

                ' Get the gcd
                Dim gcd As Integer = AppHelpers.Gcd(sourceImage.Width, sourceImage.Height)

                ' Get the resolution
                Dim aspectRatio As String = String.Format("{0}:{1}", sourceImage.Width / gcd, sourceImage.Height / gcd)

                ' Update the resolution in the table.
                row(ResourceStrings.DecodeString(-1519607831)) = sourceImage.HorizontalResolution
                row(ResourceStrings.DecodeString(-1519608296)) = aspectRatio
                row(ResourceStrings.DecodeString(-1519594283)) = String.Format("{0}x{1}", sourceImage.Size.Width, sourceImage.Size.Height)

                ' Open a byte array
                Dim pixelArray(size * size - 1) As Byte

                ' Resize the image; the thumbnail and its greyscale copy are released after the loop.
                Using thumbnail As Image = sourceImage.GetThumbnailImage(size, size, _
                New Image.GetThumbnailImageAbort(AddressOf NeverAbort), IntPtr.Zero), _
                    grayThumbnail As Bitmap = CType(ToGrayscale(thumbnail), Bitmap)

                    ' Reset index value
                    Dim index As Integer = 0

                    ' Loop through the bitmap
                    For x As Integer = 0 To size - 1
                        For y As Integer = 0 To size - 1

                            ' Add each pixel to an array
                            pixelArray(index) = grayThumbnail.GetPixel(y, x).R

                            ' Increment index
                            index = index + 1
                        Next
                    Next
                End Using

                ' Dispose of the streams
                imageStream.Dispose()
                sourceImage.Dispose()

                ' Return the array
                Return pixelArray
            End Using

        Catch excp As Exception
            Return AppHelpers.EmptyBytes
        End Try
    End Function

    ''' <summary>
    ''' Return a greyscale bitmap.
    ''' </summary>
    ''' <param name="image">The image to process.</param>
    ''' <returns>The greyscale image.</returns>
    Public Shared Function ToGrayscale(ByVal image As Image) As Image

        ' Each output channel is 0.3R + 0.59G + 0.11B, e.g. pure red (255, 0, 0) becomes about 77
        ' in every channel. The input image is not disposed; the caller owns both it and the
        ' returned bitmap.
        Dim bm As New Bitmap(image.Width, image.Height)

        ' Create a Graphics object from bitmap
        Dim g As Graphics = Graphics.FromImage(bm)

        ' Create image attributes using ColorMatrix
        Dim ia As New ImageAttributes()
        ia.SetColorMatrix(grayMatrix)

        ' Draw the image to the new bitmap
        g.DrawImage(image, New Rectangle(0, 0, image.Width, image.Height), 0, 0, image.Width, image.Height, _
                    GraphicsUnit.Pixel, ia)

        ' Dispose of the objects no longer needed.
        g.Dispose()
        ia.Dispose()

        ' Return the greyscale bitmap
        Return bm

    End Function

    ''' <summary>
    ''' The thumbnail callback.
    ''' </summary>
    ''' <returns>Always <c>false</c>.</returns>
    Public Shared Function NeverAbort() As Boolean
        ' Returning False lets thumbnail creation run to completion.
        Return False
    End Function

    ''' <summary>
    ''' Resize the image.
    ''' </summary>
    ''' <param name="img">The image to resize.</param>
    ''' <param name="newWidth">Width of the new.</param>
    ''' <param name="newHeight">Height of the new image.</param>
    ''' <returns>The resized bitmap.</returns>
    Public Shared Function Resize(ByVal img As Image, _
    ByVal newWidth As Integer, ByVal newHeight As Integer) As Image

        ' The output is exactly newWidth x newHeight and the source is stretched to fill it, so
        ' the aspect ratio is kept only if the caller passes matching sizes. The caller owns the
        ' returned image.
        Dim imgNew As Image = New Bitmap(newWidth, newHeight)

        Using g As Graphics = Graphics.FromImage(imgNew)
            g.SmoothingMode = SmoothingMode.HighQuality
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.PixelOffsetMode = PixelOffsetMode.HighQuality
            g.DrawImage(img, 0, 0, newWidth, newHeight)
        End Using
        Return imgNew
    End Function
#End Region


End Class
