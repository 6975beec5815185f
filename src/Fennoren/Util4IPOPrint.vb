Imports System.Data.Common

Namespace Global.Fennoren.Web.Util4IPOPrint

    ''' <summary>The internal purchase order's header and lines, as XML for the print.</summary>
    Public Class IPOPrintHelper

        ''' <summary>
        ''' The order's header as &lt;IPOHeader&gt;&lt;Header .../&gt;&lt;/IPOHeader&gt;, or
        ''' "No Record Found" when no order fits the parameters.
        ''' </summary>
        Public Shared Function GetInternalPOCopyHeader4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal isPending As Boolean) As String
            Dim result As Object = RunProcedure(con, "ssp_GetInternalPOCopyHeader4Print", params, isPending)
            If result Is Nothing OrElse IsDBNull(result) Then Return "No Record Found"
            Return result.ToString()
        End Function

        ''' <summary>
        ''' The order's lines as &lt;IPODetails&gt;&lt;Product .../&gt;...&lt;/IPODetails&gt;.
        ''' The lines do not depend on n.
        ''' </summary>
        Public Shared Function GetInternalPOCopyDetail4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal isPending As Boolean, ByVal n As Integer) As String
            Dim result As Object = RunProcedure(con, "ssp_GetInternalPOCopyDetail4Print", params, isPending)
            If result Is Nothing OrElse IsDBNull(result) Then Return ""
            Return result.ToString()
        End Function

        ''' <summary>
        ''' Runs the procedure on the caller's open connection with each entry of params as a
        ''' named parameter, and gPending choosing between pending orders and the others.
        ''' </summary>
        Private Shared Function RunProcedure(ByVal con As DbConnection, ByVal procedureName As String, ByVal params As Hashtable, ByVal isPending As Boolean) As Object
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = procedureName
            Dim param As DbParameter
            For Each entry As DictionaryEntry In params
                param = cmd.CreateParameter()
                param.ParameterName = entry.Key
                param.Value = entry.Value
                cmd.Parameters.Add(param)
            Next
            param = cmd.CreateParameter()
            param.ParameterName = "gPending"
            param.Value = isPending
            cmd.Parameters.Add(param)
            Return cmd.ExecuteScalar()
        End Function
    End Class
End Namespace
