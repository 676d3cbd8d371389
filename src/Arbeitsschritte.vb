Public Partial Class Arbeitsschritte
End Class
