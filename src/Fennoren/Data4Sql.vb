Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>The client's setup in the shop database.</summary>
    Public Class Setup

        ''' <summary>The client's name, as the Setup table holds it.</summary>
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandText = "SELECT ClientName FROM Setup"
            Dim value As Object = cmd.ExecuteScalar()
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return value.ToString()
        End Function
    End Class
End Namespace
