Namespace edokadb
''' <summary>
''' Datenbank-Anschluss zur Datenbank, die sConnectionstring nennt.
''' </summary>
Public Class clsConnectionProvider

   ''' <summary>
   ''' Reads sConnectionstring now, as the config is loaded after conn is created; the caller closes it.
   ''' </summary>
   Public Function OpenConnection() As SqlConnection
      Dim connection As New SqlConnection(sConnectionstring)
      connection.Open()
      Return connection
   End Function

End Class
End Namespace
