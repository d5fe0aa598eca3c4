Partial Class ucGebäudeDokumente
    Inherits ucDokumente

End Class
