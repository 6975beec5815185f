Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The test's own rows in the shop databases of src/Web.config, and ShowBraveTro.aspx as the
''' host that start.sh started serves it. The page always prints store 1's pending order
''' IPO 104 of 2017-05-17 in region 1, so every test writes that order's rows itself.
''' </summary>
Public Module ShopPage
    Public Const PageUrl As String = "http://127.0.0.1:8080/shopaid/internalpopages/ShowBraveTro.aspx"

    Public ReadOnly SiteFolder As String = FindSiteFolder()

    Private Function FindSiteFolder() As String
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(folder, "src", "Web.config"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Return Path.Combine(folder, "src")
    End Function

    Public Function ConnectionString(ByVal name As String) As String
        Return XDocument.Load(Path.Combine(SiteFolder, "Web.config")).Descendants("add") _
            .First(Function(e) CStr(e.Attribute("name")) = name).Attribute("connectionString").Value
    End Function

    ''' <summary>Runs SQL with @p0, @p1 ... taken from values.</summary>
    Public Sub Execute(ByVal sql As String, ParamArray values() As Object)
        ExecuteOn("ShopaidConnection", sql, values)
    End Sub

    Public Sub ExecuteOn(ByVal connectionName As String, ByVal sql As String, ParamArray values() As Object)
        Using con As New NpgsqlConnection(ConnectionString(connectionName))
            con.Open()
            Using cmd As New NpgsqlCommand(sql, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Empties both databases, then writes the client, requesting store 1, issuing store 2 and
    ''' the order, with every store field filled and no lines.
    ''' </summary>
    Public Sub NewOrder()
        For Each name As String In {"ShopaidConnection", "CarryBagConnection"}
            ExecuteOn(name, "TRUNCATE InternalPODetail, InternalPO, StoreOption, Store, Setup")
        Next
        Execute("INSERT INTO Setup VALUES ('Test Client')")
        AddStore(1, "Requesting Store")
        AddStore(2, "Issuing Store")
        Execute("INSERT INTO InternalPO VALUES (1, 1, 'IPO', 104, '2017-05-17', true, 2, 'Test remarks')")
    End Sub

    Public Sub AddStore(ByVal code As Integer, ByVal name As String)
        Execute("INSERT INTO Store VALUES (@p0, @p1, @p1 || ' Brand', @p1 || ' Fashions', @p1 || ' Road', 'Second Stage', " &
                "'Third Cross', 'Mysuru', '570001', '9000000001', '0821-2400001', '0821-2400002', 'store@test.example', " &
                "'TIN' || @p0, 'CST' || @p0, 'STX' || @p0)", code, name)
    End Sub

    Public Sub AddLine(ByVal lineNumber As Integer, ByVal product As String, ByVal quantity As Integer, ByVal price As Decimal, ByVal taxPercent As Decimal)
        Execute("INSERT INTO InternalPODetail VALUES (1, 1, 'IPO', 104, '2017-05-17', @p0, 'ART' || @p0, @p1, 'M', 'Red', @p2, @p3, @p4)",
                lineNumber, product, quantity, price, taxPercent)
    End Sub

    Public Function Fetch() As String
        Using client As New WebClient()
            Return client.DownloadString(PageUrl)
        End Using
    End Function

    ''' <summary>The text of each element with this id, in page order; tags inside are kept.</summary>
    Public Function Texts(ByVal html As String, ByVal id As String) As String()
        Return Regex.Matches(html, "<(?:div|span) id=""" & id & """>(.*?)</(?:div|span)>", RegexOptions.Singleline) _
            .Cast(Of Match)().Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value)).ToArray()
    End Function

    ''' <summary>The text of the one element with this id, or Nothing where the page has none.</summary>
    Public Function Text(ByVal html As String, ByVal id As String) As String
        Return Texts(html, id).SingleOrDefault()
    End Function
End Module
