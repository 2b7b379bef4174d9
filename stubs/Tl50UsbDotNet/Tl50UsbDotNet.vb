' Stand-in for Tl50UsbDotNet (the USB tower light driver; not served by any registry). The light
' is a USB device and none is attached here: Init and SetSegment are accepted and do nothing. The
' code passes every enum value as a number, so each enum names only its zero value (Value0).

Namespace Tl50UsbDotNet

    Public Class Tl50UsbDotNet

        Public Enum SegmentAnimation
            Value0 = 0
        End Enum

        Public Enum Color
            Value0 = 0
        End Enum

        Public Enum Intensity
            Value0 = 0
        End Enum

        Public Enum Speed
            Value0 = 0
        End Enum

        Public Enum FlashPattern
            Value0 = 0
        End Enum

        Public Enum RotationalDirection
            Value0 = 0
        End Enum

        Public Sub Init()
        End Sub

        Public Sub SetSegment(segment As Integer, animation As SegmentAnimation, color1 As Color, intensity1 As Intensity, speed As Speed, pattern As FlashPattern, color2 As Color, intensity2 As Intensity, direction As RotationalDirection)
        End Sub
    End Class

End Namespace
