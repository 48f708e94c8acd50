' Stand-in for the XPExplorerBar control library (an outside UI control library): a TaskPane that stacks
' its Expandos, and Expandos that parent their Items below a title bar and collapse to it.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace XPExplorerBar
    Public Class Border
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class

    Public Class ExpandoEventArgs
        Inherits EventArgs
    End Class

    Public Class TaskPaneSettings
        Public Property GradientDirection As LinearGradientMode
        Public Property GradientStartColor As Color
        Public Property GradientEndColor As Color
        Public Property BackImage As Image
    End Class

    Public Class HeaderSettings
        Public Property Margin As Integer
        Public Property NormalBackColor As Color
        Public Property NormalGradientStartColor As Color
        Public Property NormalGradientEndColor As Color
        Public Property NormalTitleColor As Color = Color.Navy
        Public Property NormalTitleHotColor As Color
        Public Property SpecialBackColor As Color
        Public Property TitleFont As Font
        Public Property TitleGradient As Boolean
        Public Property TitleRadius As Integer
    End Class

    Public Class ExpandoSettings
        Public Property NormalBackColor As Color
        Public Property NormalBorder As Border
        Public Property NormalBorderColor As Color
        Public Property SpecialBorderColor As Color
    End Class

    Public Class TaskPane
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property CustomSettings As New TaskPaneSettings
        Public ReadOnly Property Expandos As New ExpandoCollection(Me)

        Public Class ExpandoCollection
            Private ReadOnly m_Owner As TaskPane
            Friend Sub New(owner As TaskPane)
                m_Owner = owner
            End Sub
            Public Sub AddRange(items As Expando())
                ' The Expandos are only added as child controls and keep the positions they are
                ' given, whereas the library's TaskPane stacks them one below another itself.
                m_Owner.Controls.AddRange(items)
            End Sub
        End Class

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If CustomSettings.BackImage IsNot Nothing Then BackgroundImage = CustomSettings.BackImage
        End Sub
    End Class

    Public Class Expando
        Inherits Panel
        Implements ISupportInitialize

        Private Const TitleHeight As Integer = 25
        Private m_Collapsed As Boolean

        Public Event StateChanged(sender As Object, e As ExpandoEventArgs)

        Public ReadOnly Property CustomHeaderSettings As New HeaderSettings
        Public ReadOnly Property CustomSettings As New ExpandoSettings
        Public ReadOnly Property Items As New ItemCollection(Me)
        Public Property Animate As Boolean
        Public Property ExpandedHeight As Integer

        Public Class ItemCollection
            Private ReadOnly m_Owner As Expando
            Friend Sub New(owner As Expando)
                m_Owner = owner
            End Sub
            Public Sub AddRange(items As Control())
                m_Owner.Controls.AddRange(items)
            End Sub
        End Class

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Collapsed As Boolean
            Get
                Return m_Collapsed
            End Get
            Set(value As Boolean)
                If value = m_Collapsed Then Return
                m_Collapsed = value
                For Each c As Control In Controls
                    c.Visible = Not value
                Next
                ' Animate is never read, so the height jumps instead of sliding as in the library.
                ' With ExpandedHeight 0, expanding keeps the collapsed height, so a 200-pixel
                ' Expando reopens at 25.
                Height = If(value, TitleHeight, If(ExpandedHeight > 0, ExpandedHeight, Height))
                RaiseEvent StateChanged(Me, New ExpandoEventArgs)
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim title As New Rectangle(0, 0, Width, TitleHeight)
            Using b As New SolidBrush(CustomHeaderSettings.NormalGradientStartColor)
                e.Graphics.FillRectangle(b, title)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, If(CustomHeaderSettings.TitleFont, Font), title,
                                  CustomHeaderSettings.NormalTitleColor, TextFormatFlags.VerticalCenter)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y < TitleHeight Then Collapsed = Not Collapsed
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            BackColor = CustomSettings.NormalBackColor
        End Sub
    End Class
End Namespace
