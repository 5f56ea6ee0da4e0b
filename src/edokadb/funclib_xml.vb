Namespace edokadb
''' <summary>
''' Result code; AllOk is zero, so an unset value also reads as success.
''' </summary>
Public Enum LLBLError
   AllOk = 0
End Enum

Public Interface ICommonDBAccess
#Region " Interface Methoden"
   'Methoden, die von den abgeleiteten Klassen implementiert werden müssen


   Function Insert() As Boolean

   Function Update() As Boolean

   Function Delete() As Boolean

   Function SelectOne() As DataTable

   Function SelectAll() As DataTable


#End Region

End Interface
End Namespace
