' Value-type record of one display mode: index, resolution, orientation, colour depth and refresh
' rate.
Namespace SystemDisplay
    Public Structure DisplaySettings
        Public Property Index As Integer

        ''' <summary>
        ''' Width, height, bit count and frequency are unsigned, so none can be negative.
        ''' </summary>
        Public Property Width As UInteger

        Public Property Height As UInteger

        Public Property Orientation As DisplayOrientation

        Public Property BitCount As UInteger

        Public Property Frequency As UInteger
    End Structure
End Namespace
