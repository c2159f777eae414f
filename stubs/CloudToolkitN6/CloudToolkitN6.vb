' Stand-in for the third-party CloudToolkitN6 controls that the designers use. These are plain
' Windows Forms controls (a Button, a Panel) that keep the look properties the designers set;
' ButtonText is the text the button shows.
Namespace Global.CloudToolkitN6

    Public Class CloudButton
        Inherits System.Windows.Forms.Button

        Public Enum IconBitmapAlign
            Left
            Right
            Top
            Bottom
            Center
        End Enum

        Public Enum ButtonTextImageRelation
            TextAboveImage
            ImageAboveText
            TextBeforeImage
            ImageBeforeText
            Overlay
        End Enum

        Public Property ButtonText() As String
            Get
                Return Me.Text
            End Get
            Set(ByVal value As String)
                Me.Text = value
            End Set
        End Property

        Public Property Icon As System.Drawing.Image
        Public Property IconAlign As IconBitmapAlign
        Public Property IconSpacingX As Integer
        Public Property IconSpacingY As Integer
        Public Property IconTransparency As Single
        Public Property FontSize As Integer
        Public Property TextSpacingX As Integer
        Public Property TextSpacingY As Integer
        Public Shadows Property TextImageRelation As ButtonTextImageRelation
        Public Property DisabledColors As System.Drawing.Color()
        Public Property MouseDown_Colors As System.Drawing.Color()
        Public Property MouseOn_Colors As System.Drawing.Color()
        Public Property Normal_Colors As System.Drawing.Color()
    End Class

    Namespace Windows.Vista

        Public Class CloudStartMenuButton
            Inherits System.Windows.Forms.Button

            Public Enum TextIconRelation_Enum
                Text
                TextOnly
                Text_Only
                Text_OnlyVisible
                TextCenter
                Text_Center
                TextLeft
                TextNextToIcon
                Text_Left_Icon_Right
                Text_Off_Icon_Off
                NoIcon
                IconRelation_NoIcon
                IconLeft_TextRight
                Icon_Left_Of_Text
            End Enum

            Public Property ButtonText() As String
                Get
                    Return Me.Text
                End Get
                Set(ByVal value As String)
                    Me.Text = value
                End Set
            End Property

            Public Property Icon As System.Drawing.Image
            Public Property TextIconRelation As TextIconRelation_Enum
            Public Property AnimationOpacityChange As Double
            Public Property MaximumGlowOpacity As Double
            Public Property IsAnimated As Boolean
            Public Property DrawHoverOverIcon As Boolean
            Public Property ControlOpacity As Byte
            Public Property CornerRadius As Integer
            Public Property StartMenuIndex As Integer
            Public Property TextCentered As Boolean
            Public Property TextDistanceFromBorder As Integer
            Public Property GlowColor As System.Drawing.Color
            Public Property ClickedColors_1 As System.Drawing.Color
            Public Property ClickedColors_2 As System.Drawing.Color
            Public Property ClickedColors_3 As System.Drawing.Color
            Public Property ClickedColors_4 As System.Drawing.Color
            Public Property NormalColors_1 As System.Drawing.Color
            Private normalColor2 As System.Drawing.Color

            ''' <summary>Also the button's face, so that its text (often white) can be read.</summary>
            Public Property NormalColors_2 As System.Drawing.Color
                Get
                    Return normalColor2
                End Get
                Set(ByVal value As System.Drawing.Color)
                    normalColor2 = value
                    BackColor = value
                End Set
            End Property

            Public Property NormalColors_3 As System.Drawing.Color
            Public Property NormalColors_4 As System.Drawing.Color
        End Class

        Public Class CloudStartMenu
            Inherits System.Windows.Forms.Panel

            Public Enum ControlOrientation
                Horizontal
                Vertical
            End Enum

            Public Property Orientation As ControlOrientation
            Public Property ButtonsStartPosition As Integer
            Public Property ControlOpacity As Byte
            Public Property HorizontalButtonSpacing As Integer
            Public Property VerticalButtonSpacing As Integer
            Public Property TaskbarText As String
            Public Property FillColor1 As System.Drawing.Color
            Public Property FillColor2 As System.Drawing.Color
            Public Property FillColor3 As System.Drawing.Color
            Public Property FillColor4 As System.Drawing.Color
            Public Property LineColor1 As System.Drawing.Color
            Public Property LineColor2 As System.Drawing.Color
        End Class

    End Namespace

    Namespace Windows.Seven

        Public Class CloudStartMenuSeven
            Inherits Global.CloudToolkitN6.Windows.Vista.CloudStartMenu
        End Class

    End Namespace

End Namespace
