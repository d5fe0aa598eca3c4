Partial Class ucLWDokumente
    Inherits ucDokumente

End Class
