Namespace Global.Fennoren.Shopaid

    ''' <summary>Raised when a PO's supplier can't be found; NorvaTra then prints without it.</summary>
    Public Class SupplierNotFoundException
        Inherits ApplicationException
    End Class

End Namespace
