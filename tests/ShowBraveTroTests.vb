Imports System.IO
Imports System.Threading

''' <summary>ShowBraveTro.aspx printing the order through BraveTro, as the host serves it.</summary>
Public Class ShowBraveTroTests

    <Fact>
    Public Sub PrintsTheOrderWithItsIssuingStoreLinesAndTotals()
        NewOrder()
        AddLine(1, "Cotton Kurta", 2, 50D, 5D)
        AddLine(2, "Linen Shirt", 3, 10D, 12D)

        Dim html As String = Fetch()

        Assert.Equal("Issuing Store Brand", Text(html, "cellStrBrName"))
        Assert.Equal("IPO104", Text(html, "lblInvoiceNo"))
        Assert.Equal({"Cotton Kurta", "Linen Shirt", "", "", ""}, Texts(html, "cellDescCode"))
        Assert.Equal({"105.00", "33.60", "", "", ""}, Texts(html, "cellAmt"))
        Assert.Equal("138.60", Text(html, "cellTotal"))
        Assert.Equal("One Hundred Thirty Eight and Sixty Paise Only", Text(html, "lblAmtInWords"))
    End Sub

    <Fact>
    Public Sub IssuingStoreShowsCaptionAddressAndOnlyTheTaxNumbersItHas()
        NewOrder()
        AddLine(1, "Cotton Kurta", 1, 10D, 0D)

        Dim html As String = Fetch()
        Assert.Equal("Issuing Store Road,<br/>Second Stage,<br/>Third Cross,<br/>Mysuru - 570001.<br/>" &
                     "Mobile : 9000000001 , Telephone No : 0821-2400001<br/>Fax : 0821-2400002 , Email : store@test.example",
                     Text(html, "lblStoreAdd"))
        Assert.Equal("TIN2", Text(html, "lblTin"))
        Assert.Equal("CST2", Text(html, "lblCST"))
        Assert.Equal("Service Tax No. : STX2", Text(html, "lblTax"))

        Execute("UPDATE Store SET StoreBrandName = '', Address2 = NULL, Address3 = NULL, Pincode = NULL, Mobile = '', " &
                "Fax = NULL, TINNumber = NULL, CSTNumber = '', ServiceTaxNumber = NULL WHERE StoreCode = 2")
        html = Fetch()
        Assert.Equal("Issuing Store", Text(html, "cellStrBrName"))
        Assert.Equal("Issuing Store Road,<br/>Mysuru.<br/>Telephone No : 0821-2400001 <br/>Email :  store@test.example ",
                     Text(html, "lblStoreAdd"))
        For Each id As String In {"lblTinTitle", "lblTinColon", "lblTin", "lblCstTitle", "lblCstColon", "lblCST", "lblTax"}
            Assert.Null(Text(html, id))
        Next

        ' Warehouse code 0: no issuing store, its blocks as designed, the rest printed.
        Execute("UPDATE InternalPO SET WarehouseCode = 0")
        html = Fetch()
        Assert.Equal("", Text(html, "cellStrBrName"))
        Assert.Equal("", Text(html, "lblStoreAdd"))
        Assert.Equal("Internal Purchase Order", Text(html, "cellBillCopy"))
        Assert.Equal("Requesting Store", Text(html, "lblCustomerName"))
    End Sub

    <Fact>
    Public Sub RequestingStoreCutsCityAndPincodeAndHidesAnEmptyTin()
        NewOrder()
        AddLine(1, "Cotton Kurta", 1, 10D, 0D)
        Execute("UPDATE Store SET CityName = 'Chamarajanagara Yelandur Kollegal Taluk' WHERE StoreCode = 1")

        Dim html As String = Fetch()
        Assert.Equal("Chamarajanagara Yelandur Kollegal Taluk - 5700", Text(html, "lblCAddCitPin"))
        Assert.Equal("Third CrossChamarajanagara Yelandur Kollegal Taluk - 5700", Text(html, "cellDaAdd3"))
        Assert.Equal("0821-2400001/9000000001", Text(html, "lblMblNum"))
        Assert.Equal("TIN1", Text(html, "lblCusTin"))

        Execute("UPDATE Store SET Pincode = '', TINNumber = '' WHERE StoreCode = 1")
        html = Fetch()
        Assert.Equal("Chamarajanagara", Text(html, "lblCAddCitPin"))
        Assert.DoesNotContain("id=""tblCusTin""", html)
    End Sub

    <Fact>
    Public Sub HeaderMessageOptionReplacesTheHeading()
        NewOrder()
        AddLine(1, "Cotton Kurta", 1, 10D, 0D)
        Assert.Equal("TAX INVOICE", Text(Fetch(), "lblHeading"))

        Execute("INSERT INTO StoreOption VALUES (1, 'IPOHeaderMessage', 'STOCK TRANSFER REQUEST')")
        Assert.Equal("STOCK TRANSFER REQUEST", Text(Fetch(), "lblHeading"))
    End Sub

    <Fact>
    Public Sub TermsComeFromTheStoresFileElseTheClientsTermsFile()
        NewOrder()
        AddLine(1, "Cotton Kurta", 1, 10D, 0D)
        Dim clientFolder As String = Path.Combine(SiteFolder, "TestClient")
        Try
            Directory.CreateDirectory(Path.Combine(clientFolder, "Terms"))
            File.WriteAllText(Path.Combine(clientFolder, "Terms", "Terms.rtf"), "{\rtf1\ansi Goods once sold\par are not taken back.}")
            Assert.Contains("Goods once sold<br/>are not taken back.", Fetch())

            File.WriteAllText(Path.Combine(clientFolder, "Terms", "1.rtf"), "{\rtf1\ansi{\fonttbl{\f0 Tahoma;}}\f0 Store 1 \{terms\}}")
            Assert.Contains(">Store 1 {terms}<", Fetch())
        Finally
            Directory.Delete(clientFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub ProductGridIsPaddedToFiveRowsAndTotalledInFiguresAndWords()
        NewOrder()
        AddLine(1, "Cotton Kurta", 2, 50D, 5D)
        AddLine(2, "Linen Shirt", 3, 10D, 12D)

        Dim html As String = Fetch()
        Assert.Equal(5, Texts(html, "cellSno").Length)
        Assert.Equal("Tot Prod/Qty     :2/5", Text(html, "celllblto"))
        Assert.Equal("138.60", Text(html, "cellTotalAmt"))
        Assert.Equal("130.00", Text(html, "cellmrptotal"))

        For line As Integer = 3 To 6
            AddLine(line, "Denim Jeans", 1, 31215.35D, 0D)
        Next
        html = Fetch()
        Assert.Equal(6, Texts(html, "cellSno").Length)
        Assert.Equal("Tot Prod/Qty     :6/9", Text(html, "celllblto"))
        Assert.Equal("125000.00", Text(html, "cellTotalAmt"))
        Assert.Equal("124991.40", Text(html, "cellmrptotal"))
        Assert.Equal("One Lakh Twenty Five Thousand Only", Text(html, "lblAmtInWords"))
    End Sub

    <Fact>
    Public Sub OrderThatDoesNotExistLeavesTheReportBlank()
        NewOrder()
        AddLine(1, "Cotton Kurta", 1, 10D, 0D)
        Execute("UPDATE InternalPO SET IsPending = false")

        Dim html As String = Fetch()
        Assert.Equal("TAX INVOICE", Text(html, "lblHeading"))
        Assert.Equal("", Text(html, "lblInvoiceNo"))
        Assert.Equal("", Text(html, "cellDescCode"))
        Assert.DoesNotContain("Cotton Kurta", html)
    End Sub

    <Fact>
    Public Sub IssuingStoreThatDoesNotExistShowsOnlyTheError()
        NewOrder()
        AddLine(1, "Cotton Kurta", 1, 10D, 0D)
        Execute("UPDATE InternalPO SET WarehouseCode = 9")

        Dim html As String = Fetch()
        Assert.Equal("No Record Found - ssp_GetStoreDetails4PrintOut", Text(html, "lblResult"))
        For Each id As String In {"rptToolbar", "rptViewer", "Reporttoolbar1"}
            Assert.DoesNotContain("id=""" & id & """", html)
        Next
    End Sub

    <Fact>
    Public Sub WebConfigChoosesThePrintClassAndTheConnection()
        NewOrder()
        AddLine(1, "Cotton Kurta", 1, 10D, 0D)
        ExecuteOn("CarryBagConnection", "INSERT INTO Setup VALUES ('Carry Bag Client')")
        ExecuteOn("CarryBagConnection", "INSERT INTO InternalPO VALUES (1, 1, 'IPO', 104, '2017-05-17', true, 2, 'Carry bag remarks')")
        ExecuteOn("CarryBagConnection", "INSERT INTO InternalPODetail VALUES (1, 1, 'IPO', 104, '2017-05-17', 1, 'CB1', 'Carry Bag', '', '', 1, 5, 0)")
        Dim webConfig As String = Path.Combine(SiteFolder, "Web.config")
        Dim original As String = File.ReadAllText(webConfig)
        Try
            File.WriteAllText(webConfig, original.Replace("key=""EnableIPOConnection"" value=""""", "key=""EnableIPOConnection"" value=""0"""))
            Assert.Equal("Remarks : Carry bag remarks", FetchAfterRestart("lblRemarks", "Remarks : Carry bag remarks"))
            Assert.Contains(">Carry Bag<", Fetch())

            File.WriteAllText(webConfig, original.Replace("key=""ElvezaXtraIPO""", "key=""OtherFormat"""))
            Assert.Equal("No print class is set for the print format ElvezaXtraIPO",
                         FetchAfterRestart("lblResult", "No print class is set for the print format ElvezaXtraIPO"))
        Finally
            File.WriteAllText(webConfig, original)
            FetchAfterRestart("lblRemarks", "Remarks : Test remarks")
        End Try
    End Sub

    ''' <summary>
    ''' The site restarts when Web.config changes, and a request that comes while it unloads
    ''' fails: the element's text once it is expected, or as last seen.
    ''' </summary>
    Private Function FetchAfterRestart(ByVal id As String, ByVal expected As String) As String
        Dim seen As String = Nothing
        For attempt As Integer = 1 To 30
            Thread.Sleep(2000)
            Try
                seen = Text(Fetch(), id)
            Catch ex As Net.WebException
                seen = ex.Message
            End Try
            If seen = expected Then Exit For
        Next
        Return seen
    End Function
End Class
