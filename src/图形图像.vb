' Checks whether a file decodes as an image, and rotates or flips the image shown in a PictureBox
' by a numeric code. The check opens the file read-only and lets Image.FromStream with data
' validation decide, turning any exception into False. The rotation works on a Bitmap copy, puts
' the copy into the PictureBox, and then disposes the old image.
Imports System
Imports System.Drawing
Imports System.IO

Public Class 图形图像
#Region "图片"
    '----------------------------------图片
    ''' <summary>
    ''' 文件是否为图片
    ''' </summary>
    ''' <param name="图片路径">图片路径</param>
    ''' <returns>True是图片，False不是或图片有误！</returns>
    Public Shared Function 文件是否为图片(ByVal 图片路径 As String) As Boolean
        Try
            '用文件流的方式初始化Image对象
            Using fs As System.IO.FileStream = New System.IO.FileStream(图片路径, IO.FileMode.Open, IO.FileAccess.Read)
                ' With validateImageData set to True, the image data must pass validation to load.
                ' The Image is disposed at once because only whether loading succeeds matters. A
                ' missing file, a locked file or a non-image all reach the Catch and return False.
                Using Img As Image = Image.FromStream(fs, True, True)
                    Return True
                End Using
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 旋转图片
    ''' </summary>
    ''' <param name="czkj">要旋转图片的PictureBox</param>
    ''' <param name="czkz">控制参数</param>
    Public Shared Sub 图像旋转或翻转(ByVal czkj As System.Windows.Forms.PictureBox, ByVal czkz As Byte)
        Try
            ' A copy is made so the box's current image can be disposed after the swap. If
            ' czkj.Image is Nothing, this throws and the empty Catch leaves the box unchanged.
            Dim bmp As New Bitmap(czkj.Image)
            ' Codes 9 to 16 repeat the transforms of codes 1 to 8. Code 3, and any value outside 1
            ' to 16, leaves the copy as it is, but it still replaces the original.
            Select Case czkz
                Case 1 '旋转180
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate180FlipNone)
                Case 2 '旋转180同时水平翻转
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate180FlipX)
                Case 3 '不旋转不翻转
                    bmp.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipNone)
                Case 4 '水平翻转
                    bmp.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipX)
                Case 5 '旋转270
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipNone)
                Case 6 '旋转270同时水平翻转
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipX)
                Case 7 '旋转90
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipNone)
                Case 8 '旋转90同时水平翻转
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipX)
                Case 9 '与7毫无区别
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipNone)
                Case 10 '与8毫无区别
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipX)
                Case 11 '与5毫无区别
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipNone)
                Case 12 '与6毫无区别
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipX)
                Case 13 '与3毫无区别
                    bmp.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipNone)
                Case 14 '与4毫无区别
                    bmp.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipX)
                Case 15 '与1毫无区别
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate180FlipNone)
                Case 16 '与2毫无区别
                    bmp.RotateFlip(System.Drawing.RotateFlipType.Rotate180FlipX)
            End Select
            ' The new bitmap is assigned before the old image is disposed, so the box never holds
            ' a disposed image.
            Dim 原图 As Image = czkj.Image
            czkj.Image = bmp
            原图.Dispose()
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
