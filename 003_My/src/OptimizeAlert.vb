Partial Class OptimizeAlert

End Class
