' Stand-in for the PureComponents NicePanel control library, which can't be had here.
' Only the members that Form1.Designer.vb sets: a panel that paints its header, body and footer
' in plain fills, closes its form from the header's close button and moves the form by its header.
Imports System.Drawing
Imports System.Windows.Forms

Namespace PureComponents.NicePanel

    ''' <summary>
    ''' Paints a Panel as plain solid fills: the ContainerStyle back colour, a header band at the
    ''' top and, only when OriginalFooterVisible is set, a footer band at the bottom, each as tall
    ''' as its PanelHeaderSize value in pixels, then a one-pixel border and, with CloseButton, a
    ''' cross in the header's top-right square. A left press in the header, outside that square,
    ''' records a point that later moves shift the form by until release, and a click in the square
    ''' closes the form. Fade colours, fill styles and images are stored but never read, and Style
    ''' must be set before painting or mouse input.
    ''' </summary>
    Public Enum ImageClipArt
        None
    End Enum

    Public Enum ContainerImageSize
        Small
    End Enum

    Public Enum MouseMoveTarget
        [Parent]
    End Enum

    Public Enum BorderStyle
        FourSide
    End Enum

    Public Enum CaptionAlign
        Left
    End Enum

    Public Enum FillStyle
        DiagonalForward
        Vertical
        Gradient
    End Enum

    Public Enum Shape
        [Default]
    End Enum

    ' The values are the band heights in pixels.
    Public Enum PanelHeaderSize
        Small = 16
        [Default] = 24
    End Enum

    Public Class ContainerImage
        Public Property Alignment As ContentAlignment
        Public Property ClipArt As ImageClipArt
        Public Property Image As Image
        Public Property Size As ContainerImageSize
        Public Property Transparency As Integer
    End Class

    Public Class HeaderImage
        Public Property ClipArt As ImageClipArt
        Public Property Image As Image
    End Class

    Public Class ContainerStyle
        Public Property BackColor As Color
        Public Property BaseColor As Color
        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property CaptionAlign As CaptionAlign
        Public Property FadeColor As Color
        Public Property FillStyle As FillStyle
        Public Property FlashItemBackColor As Color
        Public Property FocusItemBackColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Shape As Shape
    End Class

    Public Class PanelHeaderStyle
        Public Property BackColor As Color
        Public Property ButtonColor As Color
        Public Property FadeColor As Color
        Public Property FillStyle As FillStyle
        Public Property FlashBackColor As Color
        Public Property FlashFadeColor As Color
        Public Property FlashForeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Size As PanelHeaderSize
    End Class

    Public Class PanelStyle
        Public Property ContainerStyle As ContainerStyle
        Public Property FooterStyle As PanelHeaderStyle
        Public Property HeaderStyle As PanelHeaderStyle
    End Class

    Public Class NicePanel
        Inherits Panel

        Private dragStart As Point?

        Public Property CloseButton As Boolean
        Public Property CollapseButton As Boolean
        Public Property ContainerImage As ContainerImage
        Public Property ContextMenuButton As Boolean
        Public Property FooterImage As HeaderImage
        Public Property FooterText As String
        Public Property HeaderImage As HeaderImage
        Public Property HeaderText As String
        Public Property IsExpanded As Boolean
        Public Property MouseMoveTarget As MouseMoveTarget
        Public Property OriginalFooterVisible As Boolean
        Public Property OriginalHeight As Integer
        Public Property Resizable As Boolean
        Public Property Style As PanelStyle

        Private ReadOnly Property CloseButtonBounds As Rectangle
            Get
                Dim side As Integer = Style.HeaderStyle.Size
                Return New Rectangle(Width - side, 0, side, side)
            End Get
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            Dim body As ContainerStyle = Style.ContainerStyle
            e.Graphics.Clear(body.BackColor)
            PaintBand(e.Graphics, Style.HeaderStyle, HeaderText, 0)
            If OriginalFooterVisible Then
                PaintBand(e.Graphics, Style.FooterStyle, FooterText, Height - Style.FooterStyle.Size)
            End If
            Using border As New Pen(body.BorderColor)
                e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
            End Using
            If CloseButton Then
                Dim cross As Rectangle = CloseButtonBounds
                cross.Inflate(-7, -7)
                Using pen As New Pen(Style.HeaderStyle.ButtonColor, 2)
                    e.Graphics.DrawLine(pen, cross.Left, cross.Top, cross.Right, cross.Bottom)
                    e.Graphics.DrawLine(pen, cross.Left, cross.Bottom, cross.Right, cross.Top)
                End Using
            End If
        End Sub

        Private Sub PaintBand(ByVal g As Graphics, ByVal band As PanelHeaderStyle, ByVal text As String, ByVal top As Integer)
            Dim bounds As New Rectangle(0, top, Width, band.Size)
            Using back As New SolidBrush(band.BackColor), fore As New SolidBrush(band.ForeColor),
                  format As New StringFormat With {.LineAlignment = StringAlignment.Center}
                g.FillRectangle(back, bounds)
                bounds.X += 4
                g.DrawString(text, band.Font, fore, bounds, format)
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left AndAlso MouseMoveTarget = MouseMoveTarget.Parent AndAlso
               e.Y < Style.HeaderStyle.Size AndAlso Not (CloseButton AndAlso CloseButtonBounds.Contains(e.Location)) Then
                dragStart = e.Location
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If dragStart.HasValue Then
                FindForm().Location += New Size(e.X - dragStart.Value.X, e.Y - dragStart.Value.Y)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            dragStart = Nothing
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If CloseButton AndAlso CloseButtonBounds.Contains(e.Location) Then FindForm().Close()
        End Sub

    End Class

End Namespace
