Imports System.Configuration
Imports System.Data.Common
Imports System.Globalization
Imports Fennoren.Shopaid.Data4Sql

Namespace Fennoren.Web.Help
  ''' <summary>
  ''' Data access from the settings of the program that loads the plug-in: the connection string
  ''' named "Shopaid" and its provider, registered under system.data in the same config.
  ''' </summary>
  Public Class Helper
    Const ConnectionName As String = "Shopaid"

    Private Shared Function GetFactory() As DbProviderFactory
      Return DbProviderFactories.GetFactory(ConfigurationManager.ConnectionStrings(ConnectionName).ProviderName)
    End Function

    ''' <summary>A new, closed connection to the program's database.</summary>
    Public Shared Function GetConnection() As DbConnection
      Dim con As DbConnection = GetFactory().CreateConnection()
      con.ConnectionString = ConfigurationManager.ConnectionStrings(ConnectionName).ConnectionString
      Return con
    End Function

    Public Shared Function GetCommand() As DbCommand
      Return GetFactory().CreateCommand()
    End Function

    Public Shared Function GetDataAdapter() As DbDataAdapter
      Return GetFactory().CreateDataAdapter()
    End Function

    ''' <summary>The store's number of decimal places for amounts, read over an open connection.</summary>
    Public Shared Function GetPrecision4XtraReports(ByVal con As DbConnection, ByVal option1 As Boolean, ByVal storeCode As Integer,
                                                    ByVal option2 As Boolean, ByVal value2 As Object,
                                                    ByVal option3 As Boolean, ByVal value3 As Object) As String
      Using cmd As DbCommand = con.CreateCommand()
        cmd.CommandText = "SELECT DecimalPlaces FROM Store WHERE StoreCode = @StoreCode"
        cmd.Parameters.Add(Factory.CreateParameter(con, "StoreCode", storeCode))
        Return Convert.ToString(cmd.ExecuteScalar())
      End Using
    End Function

    ''' <summary>The format string of the report's summaries, from the client's decimal places.</summary>
    Public Shared Function GetPrecision4Reports() As String
      Using con As DbConnection = GetConnection()
        con.Open()
        Using cmd As DbCommand = con.CreateCommand()
          cmd.CommandText = "SELECT DecimalPlaces FROM Setup"
          Return "{0:n" & Convert.ToString(cmd.ExecuteScalar()) & "}"
        End Using
      End Using
    End Function

    ''' <summary>
    ''' Runs the procedure with its one value and returns the text it gives, or a message text when
    ''' it gives no row or fails.
    ''' </summary>
    Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
      Try
        Using con As DbConnection = GetConnection()
          con.Open()
          Using cmd As DbCommand = con.CreateCommand()
            cmd.CommandText = "CALL " & procedureName & "(@Value)"
            cmd.Parameters.Add(Factory.CreateParameter(con, "Value", value))
            Dim result As Object = cmd.ExecuteScalar()
            If result Is Nothing OrElse IsDBNull(result) Then
              Return "No details found"
            End If
            Return Convert.ToString(result)
          End Using
        End Using
      Catch ex As Exception
        Return ex.Message
      End Try
    End Function

    ''' <summary>The date as printed on the order.</summary>
    Public Shared Function GetDate(ByVal value As Date) As String
      Return value.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
    End Function
  End Class
End Namespace
