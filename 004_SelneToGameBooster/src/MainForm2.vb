Partial Class MainForm2

End Class
