' User choices kept in the configuration: the update versions the user skipped and the promotion
' ids the user dismissed.
Imports System.ServiceProcess
Imports Newtonsoft.Json

''' <summary>
''' Provides the system-wide user settings.
''' </summary>
Public NotInheritable Class UserConfig

#Region " PUBLIC FIELDS "

    ''' <summary>
    ''' No initializer, so this list is Nothing until assigned.
    ''' </summary>
    Public SkippedUpdates As List(Of String)

    ''' <summary>
    ''' Integer ids, the same type as PromotionInfo.Id.
    ''' </summary>
    Public SkippedPromotions As List(Of Integer)

#End Region

End Class
