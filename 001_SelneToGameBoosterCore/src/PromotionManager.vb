' Describes promotions shown in the app. Each PromotionInfo has an id, a kind, a title, an image
' and its size, a link, start and end dates, and a recurring flag.
Public NotInheritable Class PromotionManager

#Region " NESTED CLASSES "

    Public NotInheritable Class PromotionInfo

        Public Id As Integer

        Public [Type] As PromotionType

        Public Title As String

        Public Graphic As Image

        Public GraphicSize As Size

        Public ActionUrl As Uri

        ''' <summary>
        ''' An unset date holds Date.MinValue.
        ''' </summary>
        Public StartDate As Date

        Public EndDate As Date

        Public IsRecurring As Boolean

        ''' <summary>
        ''' Kinds numbered 0 to 3, so an unset Type reads as ThisApp.
        ''' </summary>
        Public Enum PromotionType
            ThisApp = 0
            OtherApps = 1
            ThirdPartyApps = 2
            Other = 3
        End Enum

    End Class

#End Region

End Class
