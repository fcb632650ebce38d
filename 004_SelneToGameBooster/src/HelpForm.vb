' Declares three ReadOnly tip strings, assignable only in initializers or constructors.
Partial Friend Class HelpForm

    Private ReadOnly _activateGbTip As String
    Private ReadOnly _serialUpgradeTip As String
    Private ReadOnly _trialExpiredTip As String

End Class
