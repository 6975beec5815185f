Imports System.Data.Common
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4POPrint

    ''' <summary>Creates the print class that Web.config names for a print format.</summary>
    Public Class POFormatFactory

        ''' <summary>
        ''' The appSettings entry named after the format holds the print class's full name, for
        ''' example ElvezaXtraIPO = Fennoren.PO.Transaction.BraveTro.
        ''' </summary>
        Public Shared Function PlugFormat(ByVal formatName As String) As IPOPrint
            Dim className As String = ConfigurationManager.AppSettings(formatName)
            If String.IsNullOrEmpty(className) Then
                Throw New ApplicationException("No print class is set for the print format " & formatName)
            End If
            Return CType(Activator.CreateInstance(Type.GetType(className, True)), IPOPrint)
        End Function
    End Class

    Public Class POPrintHelper

        ''' <summary>
        ''' Runs a stored procedure with one parameter on a connection of its own and returns the
        ''' XML text it produces: "No Record Found" when it produces none, and the error's message
        ''' when it fails.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As String) As String
            Dim con As DbConnection = Helper.GetConnection()
            Try
                con.Open()
                Dim cmd As DbCommand = con.CreateCommand()
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = procedureName
                Dim param As DbParameter = cmd.CreateParameter()
                param.Value = value
                cmd.Parameters.Add(param)
                Dim result As Object = cmd.ExecuteScalar()
                If result Is Nothing OrElse IsDBNull(result) Then Return "No Record Found"
                Return result.ToString()
            Catch ex As Exception
                Return ex.Message
            Finally
                con.Close()
            End Try
        End Function
    End Class
End Namespace
