' Holds module-wide state shared by the whole program (connection settings, a shared connection
' provider, an override flag and two DataTables), plus a helper that returns the startup folder.
Imports System.Timers
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports C1.Win.C1TrueDBGrid
Imports Plugin_Aufhebung.edokadb

Module Globals

#Region "Globale Variablen für Config-File"


   Public sConnectionstring As String = ""

   Public Mitarbeiternr As Integer
   Public hasmessage As Integer

   'dient der Erwiterung für eine schnellen Wechselkonfig
   Public ConnectionFilename As String = ""

   'Datenbank-Anschluss
   Public conn As New clsConnectionProvider

   Public Connection_Overwritten As Boolean = False


#End Region

#Region "Allgemeine Application-/Funktions-Angaben"

   Public Function ApplicationPath() As String
      ' Appends a backslash so callers can attach a file name directly; the folder is the entry
      ' assembly's, not necessarily this module's.
      Return Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly.Location) & "\"
   End Function

   Public Vorlagendata_vollstaendig As New DataTable

   Public Vorlagendata As New DataTable

#End Region

End Module
