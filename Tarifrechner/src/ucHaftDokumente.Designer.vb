Partial Class ucHaftDokumente
    Inherits ucDokumente

End Class
