Partial Friend Class AboutForm

End Class
