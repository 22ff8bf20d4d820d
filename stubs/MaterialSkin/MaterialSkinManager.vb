' Stand-in for the MaterialSkin library (not served by any registry here): the skin manager, its
' colour scheme and the enums the program names. Written from the program's calls only.
Imports System.Collections.Generic

Namespace MaterialSkin

    Public Enum MouseState
        HOVER
        DOWN
        OUT
    End Enum

    ' Colours as 0xRRGGBB.
    Public Enum Primary As Integer
        BlueGrey200 = &HB0BEC5
        BlueGrey800 = &H37474F
        BlueGrey900 = &H263238
        Teal200 = &H80CBC4
        Teal700 = &H796B
        Teal800 = &H695C
        Indigo200 = &H9FA8DA
        Indigo500 = &H3F51B5
        Indigo700 = &H303F9F
    End Enum

    Public Enum Accent As Integer
        LightBlue200 = &H80D8FF
        DeepOrange200 = &HFF9E80
        Pink200 = &HFF80AB
    End Enum

    Public Enum TextShade As Integer
        WHITE = &HFFFFFF
        BLACK = &H212121
    End Enum

    Public Class ColorScheme
        Public ReadOnly PrimaryColor, DarkPrimaryColor, LightPrimaryColor, AccentColor, TextColor As Color

        Public Sub New(primary As Primary, darkPrimary As Primary, lightPrimary As Primary, accent As Accent, textShade As TextShade)
            Me.New(CInt(primary), CInt(darkPrimary), CInt(lightPrimary), CInt(accent), textShade)
        End Sub

        ' Each Integer is read as 0xRRGGBB, like the Primary values.
        Public Sub New(primary As Integer, darkPrimary As Integer, lightPrimary As Integer, accent As Integer, textShade As TextShade)
            PrimaryColor = FromRgb(primary)
            DarkPrimaryColor = FromRgb(darkPrimary)
            LightPrimaryColor = FromRgb(lightPrimary)
            AccentColor = FromRgb(accent)
            TextColor = FromRgb(textShade)
        End Sub

        Private Shared Function FromRgb(rgb As Integer) As Color
            Return Color.FromArgb(255, (rgb >> 16) And 255, (rgb >> 8) And 255, rgb And 255)
        End Function
    End Class

    Public Class MaterialSkinManager
        Public Enum fontType
            H5
            Subtitle1
            Subtitle2
            Button
        End Enum

        Public Shared ReadOnly Property Instance As New MaterialSkinManager()

        Private ReadOnly forms As New List(Of Form)
        Private _scheme As New ColorScheme(Primary.Indigo500, Primary.Indigo700, Primary.Indigo200, Accent.Pink200, TextShade.WHITE)

        ' Setting a scheme recolours every managed form's title bar.
        Public Property ColorScheme As ColorScheme
            Get
                Return _scheme
            End Get
            Set(value As ColorScheme)
                _scheme = value
                For Each f In forms.ToArray()
                    If Not f.IsDisposed Then f.Invalidate()
                Next
            End Set
        End Property

        Friend Sub AddForm(form As Form)
            forms.Add(form)
        End Sub

        ''' <summary>
        ''' Fonts come from the system default family at fixed point sizes, unlike MaterialSkin,
        ''' which uses its own Roboto fonts.
        ''' </summary>
        Friend Shared Function FontFor(type As fontType) As Font
            Select Case type
                Case fontType.H5
                    Return New Font(SystemFonts.DefaultFont.FontFamily, 14, FontStyle.Bold)
                Case fontType.Subtitle1
                    Return New Font(SystemFonts.DefaultFont.FontFamily, 10.5)
                Case Else
                    Return New Font(SystemFonts.DefaultFont.FontFamily, 9.5)
            End Select
        End Function
    End Class
End Namespace
