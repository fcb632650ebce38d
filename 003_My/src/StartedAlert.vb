Partial Class StartedAlert

End Class
