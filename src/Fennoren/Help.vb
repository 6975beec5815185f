Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>
    ''' The shop database's connections, store options and Web.config settings, and the amount
    ''' in words that prints follow their "Rupees" label with.
    ''' </summary>
    Public Class Helper

        Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>A new, closed connection to the shop database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("ShopaidConnection").ConnectionString)
        End Function

        ''' <summary>A new, closed connection to the carry-bag database.</summary>
        Public Shared Function GetCarryBagConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("CarryBagConnection").ConnectionString)
        End Function

        ''' <summary>The store's value of an option, or "" when the store has none.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal key As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal transaction As DbTransaction) As String
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.Transaction = transaction
            cmd.CommandText = "SELECT OptionValue FROM StoreOption WHERE ParamKey = @ParamKey AND StoreCode = @StoreCode"
            Dim param As DbParameter = cmd.CreateParameter()
            param.ParameterName = "ParamKey"
            param.Value = key
            cmd.Parameters.Add(param)
            param = cmd.CreateParameter()
            param.ParameterName = "StoreCode"
            param.Value = storeCode
            cmd.Parameters.Add(param)
            Dim value As Object = cmd.ExecuteScalar()
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return value.ToString()
        End Function

        ''' <summary>The format string for amounts on transactions.</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return ConfigurationManager.AppSettings("Precision4Trans")
        End Function

        ''' <summary>The format string for amounts on reports.</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return ConfigurationManager.AppSettings("Precision4Reports")
        End Function

        ''' <summary>
        ''' The amount in English words, in rupees and paise with Indian grouping: 1033.48 gives
        ''' "One Thousand Thirty Three and Forty Eight Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal amount As Double) As String
            Dim paise As Long = CLng(Math.Round(amount * 100))
            Dim words As String = NumberInWords(paise \ 100)
            If words = "" Then words = "Zero"
            If paise Mod 100 <> 0 Then words &= " and " & NumberInWords(paise Mod 100) & " Paise"
            Return words & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal n As Long) As String
            Dim words As String
            If n >= 10000000 Then
                words = NumberInWords(n \ 10000000) & " Crore " & NumberInWords(n Mod 10000000)
            ElseIf n >= 100000 Then
                words = NumberInWords(n \ 100000) & " Lakh " & NumberInWords(n Mod 100000)
            ElseIf n >= 1000 Then
                words = NumberInWords(n \ 1000) & " Thousand " & NumberInWords(n Mod 1000)
            ElseIf n >= 100 Then
                words = Ones(n \ 100) & " Hundred " & NumberInWords(n Mod 100)
            ElseIf n >= 20 Then
                words = Tens(n \ 10) & " " & Ones(n Mod 10)
            Else
                words = Ones(n)
            End If
            Return words.Trim()
        End Function
    End Class
End Namespace
