Partial Class ucGewerbeDokumente
    Inherits ucDokumente

End Class
