Imports System.Data.Common

Namespace Fennoren.Shopaid.Data4Sql
  Public Class Factory
    ''' <summary>A parameter of the connection's provider with that name and value.</summary>
    Public Shared Function CreateParameter(ByVal con As DbConnection, ByVal name As String, ByVal value As Object) As DbParameter
      Using cmd As DbCommand = con.CreateCommand()
        Dim param As DbParameter = cmd.CreateParameter()
        param.ParameterName = name
        param.Value = value
        Return param
      End Using
    End Function
  End Class
End Namespace
