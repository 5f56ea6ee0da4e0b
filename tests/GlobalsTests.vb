''' <summary>
''' Checks that ApplicationPath() plus the entry assembly's file name gives an existing file, and
''' that conn reads sConnectionstring at each open, throwing InvalidOperationException before it is
''' set and SqlException once it names an unreachable server.
''' </summary>
Public Class GlobalsTests

   <Fact>
   Public Sub ApplicationPathTakesAFileName()
      Dim entry = System.Reflection.Assembly.GetEntryAssembly.Location
      Assert.True(File.Exists(ApplicationPath() & Path.GetFileName(entry)))
   End Sub

   <Fact>
   Public Sub ConnOpensTheDatabaseThatSConnectionstringNames()
      Assert.Equal(0, Vorlagendata.Rows.Count)
      Assert.Equal(0, Vorlagendata_vollstaendig.Rows.Count)
      Assert.Throws(Of InvalidOperationException)(Function() conn.OpenConnection())
      ' Port 1 with a one-second timeout makes the open fail quickly.
      sConnectionstring = "Server=127.0.0.1,1;Connect Timeout=1"
      Try
         Assert.Throws(Of SqlException)(Function() conn.OpenConnection())
      Finally
         sConnectionstring = ""
      End Try
   End Sub

End Class
