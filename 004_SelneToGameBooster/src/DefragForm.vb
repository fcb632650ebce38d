' Keeps the defragmentation window's state: flags for stopping and running, time and percent
' counters, output and file-list text, before-and-after reports, and a report text property.
Partial Friend Class DefragForm
    Dim bolStopDefrag As Boolean
    Dim bolDefragging As Boolean
    Dim intTimeElapsed As Integer
    Dim intTimeDefrag As Integer
    Dim intTimeDefragging As Integer
    Dim intPercentDefrag As Integer
    Dim intPercentDone As Integer
    Dim strOutput As String
    Dim strDefraggedFiles As String
    Dim strUnmovableFiles As String
    Dim strBeforeDefragReport As String
    Dim strAfterDefragReport As String

    Friend Property ReportText As String
End Class
