''' <summary>
''' Draws two custom controls: a tab control whose tab strip is painted entirely by hand, and a
''' top-docked panel filled with a colour gradient. Both draw each frame into an off-screen bitmap,
''' copy it to the screen and then call the base OnPaint. Each tab control property only stores its
''' value and calls Invalidate, so any change shows on the next paint.
''' </summary>
Public Class PSTabControl
    Inherits TabControl

#Region " Properties "

    ''' <summary>
    ''' Width in pixels of the left strip and of the selected-tab marker; each tab's background fill
    ''' starts this far in from the tab's left edge.
    ''' </summary>
    Private _LineLeftWidth As Integer
    ''' <summary>
    ''' Gets Sets The Line Width.
    ''' </summary>
    Public Property LineLeftWidth As Integer
        Get
            Return _LineLeftWidth
        End Get
        Set(ByVal value As Integer)
            _LineLeftWidth = value
            Invalidate()
        End Set
    End Property
    Private _UnSelectedColor As Color
    ''' <summary>
    ''' Gets Sets The Left Line Background Color.
    ''' </summary>
    Public Property UnSelectedColor As Color
        Get
            Return _UnSelectedColor
        End Get
        Set(ByVal value As Color)
            _UnSelectedColor = value
            Invalidate()
        End Set
    End Property
    Private _BackgroundColor As Color
    ''' <summary>
    ''' Gets Sets The Control Background Color.
    ''' </summary>
    Public Property BackgroundColor As Color
        Get
            Return _BackgroundColor
        End Get
        Set(ByVal value As Color)
            _BackgroundColor = value
            Invalidate()
        End Set
    End Property
    Private _SelectedColor As Color
    ''' <summary>
    ''' Gets Sets The Selected Tab Line Color.
    ''' </summary>
    Public Property SelectedColor As Color
        Get
            Return _SelectedColor
        End Get
        Set(ByVal value As Color)
            _SelectedColor = value
            Invalidate()
        End Set
    End Property

    Private _LineColor As Color
    ''' <summary>
    ''' Gets Sets The Border Line Color.
    ''' </summary>
    Public Property LineColor As Color
        Get
            Return _LineColor
        End Get
        Set(ByVal value As Color)
            _LineColor = value
            Invalidate()
        End Set
    End Property

    Private _ImageSize As Size
    ''' <summary>
    ''' Gets Sets The Image Size.
    ''' </summary>
    Public Property ImageSize As Size
        Get
            Return _ImageSize
        End Get
        Set(ByVal value As Size)
            _ImageSize = value
            Invalidate()
        End Set
    End Property

#End Region

#Region " Constructor "

    Sub New()
        ' UserPaint hands all drawing to OnPaint; the tab strip is drawn into a bitmap first.
        SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        DoubleBuffered = True
    End Sub

#End Region

#Region " Draw Control "

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim B As New Bitmap(Width, Height)
        Dim G As Graphics = Graphics.FromImage(B)

        G.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        G.Clear(BackgroundColor)
        G.DrawRectangle(New Pen(LineColor, 1), New Rectangle(0, 0, ItemSize.Height, Height - 1))
        ' The whole left strip is filled with UnSelectedColor first, and the selected tab's marker
        ' is then painted over its own part of it.
        G.FillRectangle(New SolidBrush(UnSelectedColor), New Rectangle(0, 0, LineLeftWidth, Height))

        For i As Integer = 0 To TabCount - 1
            Dim TabRect As Rectangle = GetTabRect(i)

            ' Tab rectangles are shifted 2 pixels left and up from GetTabRect, and the page-colour
            ' fill leaves the first LineLeftWidth pixels free for the marker.
            G.FillRectangle(New SolidBrush(TabPages(i).BackColor), New Rectangle(TabRect.X - 2 + LineLeftWidth, TabRect.Y - 2, TabRect.Width - LineLeftWidth, TabRect.Height))
            If i = SelectedIndex Then
                G.FillRectangle(New SolidBrush(SelectedColor), New Rectangle(TabRect.X - 2, TabRect.Y - 2, LineLeftWidth, TabRect.Height))
            End If

            If ImageList IsNot Nothing Then
                If TabPages(i).ImageIndex <> -1 Then
                    ' Centres the image on ItemSize.Height across and ItemSize.Width down, then
                    ' lifts it 8 pixels; TabRect at (2,2), ItemSize 136x44 and a 24x24 image give
                    ' x = 2+22-12 = 12 and y = 2+68-12-8 = 50.
                    G.DrawImage(ImageList.Images.Item(TabPages(i).ImageIndex), New Rectangle(CInt(TabRect.X + ItemSize.Height / 2 - ImageSize.Width / 2), CInt(TabRect.Y + ItemSize.Width / 2 - ImageSize.Height / 2 - 8), _ImageSize.Width, _ImageSize.Height))
                End If
            End If
            ' Text is centred across like the image, with its bottom 8 pixels above TabRect.Y +
            ' ItemSize.Width; with those numbers, text measuring 40x15 starts at x = 4, y =
            ' 2+136-15-8 = 115.
            G.DrawString(TabPages(i).Text, Font, New SolidBrush(TabPages(i).ForeColor), New Rectangle(CInt(TabRect.X + ItemSize.Height / 2 - TextToSize(TabPages(i).Text).Width / 2), TabRect.Y + ItemSize.Width - TextToSize(TabPages(i).Text).Height - 8, 0, 0))
        Next

        e.Graphics.DrawImage(B, 0, 0)
        B.Dispose()
        G.Dispose()
        ' Calling the base after drawing raises the Paint event, so handlers draw over the
        ' finished strip.
        MyBase.OnPaint(e)
    End Sub

    ''' <summary>
    ''' Measures with TextRenderer in the given font, or in the control's Font when none is passed,
    ''' as in each call here.
    ''' </summary>
    Private Function TextToSize(Text As String, Optional Font As Font = Nothing) As Size
        If Font Is Nothing Then
            Return TextRenderer.MeasureText(Text, Me.Font)
        Else
            Return TextRenderer.MeasureText(Text, Font)
        End If
    End Function

#End Region

End Class
Public Class PSTopBAR
    Inherits Panel

#Region " Properties "
#End Region

#Region " Constructor "

    Sub New()
        SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        DoubleBuffered = True
        Dock = DockStyle.Top
    End Sub

#End Region

#Region " Draw Control "

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim B As New Bitmap(Width, Height)
        Dim G As Graphics = Graphics.FromImage(B)

        ' The upper band covers all but the bottom 14 pixels, with the gradient running from top
        ' to bottom at 90 degrees.
        Dim Bounds1 As New Rectangle(0, 0, Width, Height - 14)
        Dim GradientBrush1 As New Drawing2D.LinearGradientBrush(Bounds1, _
                                             Color.FromArgb(40, 121, 255), _
                                             Color.FromArgb(1, 222, 127), _
                                             90)
        G.FillRectangle(GradientBrush1, GradientBrush1.Rectangle)

        ' The bottom 15 pixels overlap the upper band by one pixel and fade from the same green to
        ' transparent, so the bar blends into whatever is painted beneath it.
        Dim Bounds As New Rectangle(0, Height - 15, Width, 15)
        Dim GradientBrush As New Drawing2D.LinearGradientBrush(Bounds, _
                                             Color.FromArgb(1, 222, 127), _
                                             Color.Transparent, _
                                             90)
        G.FillRectangle(GradientBrush, GradientBrush.Rectangle)

        e.Graphics.DrawImage(B, 0, 0)
        B.Dispose() : G.Dispose() : GradientBrush1.Dispose() : GradientBrush.Dispose()
        MyBase.OnPaint(e)
    End Sub

#End Region

End Class
