' Stand-in for CloudToolkitN6's CloudStartMenuButton (an outside UI control library): a flat button that
' paints its ButtonText and raises Click, with the designer properties the program's forms set.
Namespace CloudToolkitN6.Windows.Vista
    Public Class CloudStartMenuButton
        Inherits Control

        Public Enum TextIconRelation_Enum
            Horizontal = 0
            Horizontal_Text_Icon
            IconLeftCentered
            IconLeft_TextRight
            IconOnly
            IconTopCenter
            Icon_Left_of_text
            RelatedTo_Icon_Center_Vertically_Text_At_Right
            TXTEND
            Text
            TextAndIcon
            TextCenteredHorizentally_IconNextToIt
            TextLeftIconRight
            TextNext_IconPrevious
            TextOnly
            TextOverIcon
            TextRightIconLeft
            Text_Centered
            Text_Only
            Text_RelationShip_To_Icon_Center_Align
            Text_sensitive_to_Image
            Way1
        End Enum

        Private m_ButtonText As String = ""

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ButtonText As String
            Get
                Return m_ButtonText
            End Get
            Set(value As String)
                m_ButtonText = value
                Invalidate()
            End Set
        End Property

        Public Property AnimationOpacityChange As Double
        Public Property ClickedColors_1 As Color
        Public Property ClickedColors_2 As Color
        Public Property ClickedColors_3 As Color
        Public Property ClickedColors_4 As Color
        Public Property ControlOpacity As Integer
        Public Property CornerRadius As Integer
        Public Property DrawHoverOverIcon As Boolean
        Public Property GlowColor As Color
        Public Property Icon As Image
        Public Property IsAnimated As Boolean
        Public Property MaximumGlowOpacity As Double
        Public Property NormalColors_1 As Color = Color.SteelBlue
        Public Property NormalColors_2 As Color
        Public Property NormalColors_3 As Color
        Public Property NormalColors_4 As Color
        Public Property StartMenuIndex As Integer
        Public Property TextCentered As Boolean
        Public Property TextDistanceFromBorder As Integer
        Public Property TextIconRelation As TextIconRelation_Enum

        ''' <summary>
        ''' Only a flat NormalColors_1 fill (ControlDark when disabled), a gray frame and centred
        ''' ButtonText are drawn. Icon, CornerRadius and the glow and animation properties are kept
        ''' but never used, where the library's button draws them.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r As Rectangle = ClientRectangle
            r.Width -= 1 : r.Height -= 1
            Using b As New SolidBrush(If(Enabled, NormalColors_1, SystemColors.ControlDark))
                e.Graphics.FillRectangle(b, r)
            End Using
            e.Graphics.DrawRectangle(Pens.Gray, r)
            TextRenderer.DrawText(e.Graphics, m_ButtonText, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
