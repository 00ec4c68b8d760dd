Imports System.Data.Common

Namespace Fennoren.Shopaid.Data4Sql
  Public Class Setup
    ''' <summary>The client's name from the setup row.</summary>
    Public Shared Function GetClientName(ByVal con As DbConnection) As String
      Using cmd As DbCommand = con.CreateCommand()
        cmd.CommandText = "SELECT ClientName FROM Setup"
        Return Convert.ToString(cmd.ExecuteScalar())
      End Using
    End Function
  End Class
End Namespace
