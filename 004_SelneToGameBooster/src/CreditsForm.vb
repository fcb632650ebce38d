Partial Class CreditsForm

End Class
