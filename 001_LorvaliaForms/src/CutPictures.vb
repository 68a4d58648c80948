' Cuts, stitches and rescales bitmaps for skinning a window: single columns or horizontal ranges
' are copied out of a source picture, eight border pieces are stretched around a new bitmap of a
' given size, and results can have a key colour turned transparent. Option Strict Off lets the
' functions without an As clause return Object, so they hand back either a Bitmap or the Integer 0
' when an exception is caught. Callers must test the type before using the result. PaintImage
' relies on CutImage, and GraphicsPic's two overloads differ only in the final transparency step.
Option Explicit On
Option Strict Off
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Security
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic
Imports System.Windows

''' <summary>
''' 图片剪切类
''' </summary>
''' <remarks></remarks>
Public Class CutPictures

    ''' <summary>
    ''' 图片拆分,用于创建图片背景
    ''' </summary>
    ''' <param name="PicImage">原图片</param>
    ''' <param name="Num">第几列图片</param>
    ''' <param name="NumCount">一共分为几列</param>
    ''' <param name="Tbg">背景是否透明，1透明，0不透明</param>
    ''' <returns>图片对象|0:操作失败</returns>
    ''' <remarks></remarks>
    Public Function Cut_Photo(ByVal PicImage As Image, ByVal Num As Integer, ByVal NumCount As Integer, ByVal Tbg As Integer)
        Try
            ' The cast throws for an Image that is not a Bitmap, which lands in the Catch and
            ' yields 0.
            Dim PhotoBig As Bitmap = CType(PicImage, Bitmap)
            Dim PhotoBitWidth As Integer
            Dim PhotoBitHeight As Integer
            PhotoBitWidth = PhotoBig.Width
            PhotoBitHeight = PhotoBig.Height
            Dim PhotoWidth As Integer
            ' Integer division here is floating-point and then rounded on assignment, for example
            ' width 100 over 3 columns gives 33. A NumCount of 0 produces Infinity, whose
            ' conversion overflows and also yields 0.
            PhotoWidth = PhotoBitWidth / NumCount
            Dim bm As Bitmap = New Bitmap(PhotoWidth, PhotoBitHeight, PixelFormat.Format32bppRgb)
            Dim g As Graphics = Graphics.FromImage(bm)
            ' Num is 1-based: with width 300 and 3 columns, PhotoWidth is 100 and Num 2 starts the
            ' source at x = 200 - 100 = 100.
            Dim srcRect As Rectangle = New Rectangle((Num * PhotoWidth) - PhotoWidth, 0, PhotoWidth, PhotoBitHeight)
            Dim destRect As Rectangle = New Rectangle(0, 0, PhotoWidth, PhotoBitHeight)
            g.DrawImage(PhotoBig, destRect, srcRect, GraphicsUnit.Pixel)
            g.Dispose()
            ' Any nonzero Tbg, not only 1, takes the transparent branch below.
            If Tbg = 0 Then
                Return bm

            End If
            ' DeepPink serves as the key colour, so only pixels of exactly that colour in the cut
            ' column become transparent.
            bm.MakeTransparent(Color.DeepPink)
            Return bm

        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' X轴的图片拆分,用于创建图片背景
    ''' </summary>
    ''' <param name="PicPath">图片路径</param>
    ''' <param name="BeginWidth">开始建立X轴的位置</param>
    ''' <param name="EndWidth">结束建立X轴的位置</param>
    ''' <returns>图片对象|0:操作失败</returns>
    ''' <remarks></remarks>
    Public Function CutX_Photo(ByVal PicPath As String, ByVal BeginWidth As Integer, ByVal EndWidth As Integer)
        Try
            Dim PhotoBig As Bitmap = CType(Image.FromFile(PicPath), Bitmap)
            Dim PhotoBitWidth As Integer
            Dim PhotoBitHeight As Integer
            PhotoBitWidth = PhotoBig.Width
            PhotoBitHeight = PhotoBig.Height
            Dim PhotoWidth As Integer
            ' Begin 10 and End 60 copy a 50-pixel-wide slice starting at x = 10. An End not
            ' greater than Begin makes the Bitmap constructor throw, giving 0.
            PhotoWidth = EndWidth - BeginWidth
            Dim bm As Bitmap = New Bitmap(PhotoWidth, PhotoBitHeight, PixelFormat.Format32bppRgb)
            Dim g As Graphics = Graphics.FromImage(bm)
            Dim srcRect As Rectangle = New Rectangle(BeginWidth, 0, PhotoWidth, PhotoBitHeight)
            Dim destRect As Rectangle = New Rectangle(0, 0, PhotoWidth, PhotoBitHeight)
            g.DrawImage(PhotoBig, destRect, srcRect, GraphicsUnit.Pixel)
            g.Dispose()
            PhotoBig.Dispose()
            Return bm
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' 切图片(重载1)
    ''' </summary>
    ''' <param name="Images">读取图片对象</param>
    ''' <param name="Rects">数据源</param>
    ''' <returns>成功：图象对象,失败：0</returns>
    ''' <remarks></remarks>
    Public Function CutImage(ByVal Images As Image, ByVal Rects As Rectangle)
        Try
            ' The destination always starts at the origin, so the piece at Rects is moved to the
            ' top-left corner of a bitmap sized exactly to it.
            Dim rec As Rectangle = New Rectangle(0, 0, Rects.Width, Rects.Height)
            Dim map As Bitmap = New Bitmap(Rects.Width, Rects.Height, PixelFormat.Format32bppRgb)
            Dim g As Graphics = Graphics.FromImage(map)
            g.DrawImage(Images, rec, Rects, GraphicsUnit.Pixel)
            g.Dispose()
            Return map
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' 绘制图片(重载1)
    ''' </summary>
    ''' <param name="frm">修改窗体</param>
    ''' <param name="Image">窗体背景</param>
    ''' <remarks></remarks>
    Public Sub PaintImage(ByVal frm As Windows.Forms.Form, ByVal Image As Image)
        ' Drawing goes straight onto the form's surface rather than into a stored background, so
        ' it is lost when the form next repaints.
        Dim g As Graphics = frm.CreateGraphics()
        Dim rc As Rectangle = New Rectangle(0, 0, 4, 40)
        Dim image1 As Image = CutImage(Image, rc)
        g.DrawImage(image1, rc)
        ' The second strip is the rightmost 4 by 40 pixels of the picture, placed at the form's
        ' own right edge. This keeps the corners aligned when the form is wider than the picture.
        rc = New Rectangle((Image.Width - 4), 0, 4, 40)
        Dim rf As Rectangle = New Rectangle((frm.Width - 4), 0, 4, 40)
        Dim image2 As Image = CutImage(Image, rc)
        g.DrawImage(image2, rf)
        g.Dispose()
        image1.Dispose()
        image2.Dispose()
    End Sub

    ''' <summary>
    ''' 改变窗体大小
    ''' </summary>
    ''' <param name="FormWidth">窗体长度</param>
    ''' <param name="FormHeight">窗体宽度</param>
    ''' <param name="img1">1图片对象|左上角</param>
    ''' <param name="img2">2图片对象|顶部中间部位</param>
    ''' <param name="img3">3图片对象|右上角</param>
    ''' <param name="img4">4图片对象|左边边缘</param>
    ''' <param name="img5">5图片对象|右边边缘</param>
    ''' <param name="img6">6图片对象|左下角</param>
    ''' <param name="img7">7图片对象|底部边缘</param>
    ''' <param name="img8">8图片对象|右下角</param>
    ''' <returns>图片对象</returns>
    ''' <remarks></remarks>
    Public Function ChangeSize(ByVal FormWidth As Integer, ByVal FormHeight As Integer, ByVal img1 As Image, ByVal img2 As Image, ByVal img3 As Image, ByVal img4 As Image, ByVal img5 As Image, ByVal img6 As Image, ByVal img7 As Image, ByVal img8 As Image)
        ' The new bitmap starts fully transparent, and no piece fills the middle, so the centre
        ' stays clear.
        Dim bm As Bitmap = New Bitmap(FormWidth, FormHeight)
        Dim g As Graphics = Graphics.FromImage(bm)
        Dim srect0 As Rectangle = New Rectangle(0, 0, img1.Width, img1.Height)
        g.DrawImage(img1, srect0)
        ' Corners keep their native size while edges are stretched between them. With FormWidth
        ' 200 and corner widths 10 and 12, the top strip starts at x = 10 and is 178 wide.
        Dim srect1 As Rectangle = New Rectangle(img1.Width, 0, (FormWidth - (img1.Width + img3.Width)), img2.Height)
        g.DrawImage(img2, srect1)
        Dim srect2 As Rectangle = New Rectangle((FormWidth - img3.Width), 0, img3.Width, img3.Height)
        g.DrawImage(img3, srect2)
        ' The side edges span the height left between the top and bottom corners on the same side,
        ' so corners of differing heights still meet the edges.
        Dim srect3 As Rectangle = New Rectangle(0, img1.Height, img4.Width, (FormHeight - (img1.Height + img6.Height)))
        g.DrawImage(img4, srect3)
        Dim srect4 As Rectangle = New Rectangle((FormWidth - img5.Width), img3.Height, img5.Width, (FormHeight - (img3.Height + img8.Height)))
        g.DrawImage(img5, srect4)
        Dim srect5 As Rectangle = New Rectangle(0, (FormHeight - img6.Height), img6.Width, img6.Height)
        g.DrawImage(img6, srect5)
        Dim srect6 As Rectangle = New Rectangle(img6.Width, (FormHeight - img7.Height), (FormWidth - (img6.Width + img8.Width)), img7.Height)
        g.DrawImage(img7, srect6)
        Dim srect7 As Rectangle = New Rectangle((FormWidth - img8.Width), (FormHeight - img8.Height), img8.Width, img8.Height)
        g.DrawImage(img8, srect7)
        g.Dispose()
        Return bm
    End Function

    ''' <summary>
    ''' 图片底部透明处理
    ''' </summary>
    ''' <param name="img"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MakeBackgroundAlphaZero(ByVal img As Bitmap)
        Dim newc As Color
        ' The bottom-left pixel is read before MakeTransparent changes it, so its RGB can be
        ' written back afterwards.
        Dim beforec As Color = img.GetPixel(0, img.Height - 1)
        img.MakeTransparent()
        ' Whatever MakeTransparent did to that corner, it ends with its original RGB and alpha 0.
        ' The passed bitmap is changed in place and the same instance is returned.
        newc = Color.FromArgb(0, beforec)
        img.SetPixel(0, img.Height - 1, newc)
        Return img
    End Function

    ''' <summary>
    ''' 图片缩放GraphicsPic
    ''' </summary>
    ''' <param name="Img">图片</param>
    ''' <param name="Width">缩放后宽度</param>
    ''' <param name="Height">缩放后高度</param>
    ''' <param name="FormRect">源图片所在区域</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GraphicsPic(ByVal Img As Bitmap, ByVal Width As Integer, ByVal Height As Integer, ByVal FormRect As Rectangle)
        Dim map As Bitmap = New Bitmap(Width, Height)
        Dim _gs As Graphics = Graphics.FromImage(map)
        Dim rec As Rectangle = New Rectangle(0, 0, Width, Height)
        ' Mapping FormRect onto the full Width by Height rectangle scales the region, stretching
        ' or shrinking it on each axis independently.
        _gs.DrawImage(Img, rec, FormRect, GraphicsUnit.Pixel)
        _gs.Dispose()
        Return map
    End Function

    ''' <summary>
    '''  图片缩放GraphicsPic(重载1)(对4个脚透明)
    ''' </summary>
    ''' <param name="Img">图片</param>
    ''' <param name="Width">缩放后宽度</param>
    ''' <param name="Height">缩放后高度</param>
    ''' <param name="FormRect">源图片所在区域</param>
    ''' <param name="MakeTransparentColor"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GraphicsPic(ByVal Img As Bitmap, ByVal Width As Integer, ByVal Height As Integer, ByVal FormRect As Rectangle, ByVal MakeTransparentColor As Color)
        Dim map As Bitmap = New Bitmap(Width, Height)
        Dim _gs As Graphics = Graphics.FromImage(map)
        Dim rec As Rectangle = New Rectangle(0, 0, Width, Height)
        _gs.DrawImage(Img, rec, FormRect, GraphicsUnit.Pixel)
        _gs.Dispose()
        ' Transparency is applied after scaling, so only pixels that still exactly match the
        ' colour after interpolation become clear. Blended edge pixels keep some of the colour.
        map.MakeTransparent(MakeTransparentColor)
        Return map
    End Function

End Class
