' Builds the printable report for one internal purchase order. The caller sets the order's date,
' series, number, store code, mode, pending flag and type through the properties, then calls
' CreatePrint. CreatePrint opens a connection, fetches the header and line XML through
' IPOPrintHelper, and loads each into a DataSet. It then looks up store details by stored
' procedure twice: once for the header's warehouse code and once for the store code. Those details
' fill the report's labels, after which the lines are bound as the report's data source and the
' totals are written.
Imports System.Data.Common
Imports Fennoren.Web.Util4POPrint
Imports System.Xml
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4IPOPrint
Imports System.IO
Imports System.Configuration

Public Class BraveTro
    Implements IPOPrint

    ''' <summary>
    ''' Backing fields for the IPOPrint properties; CreatePrint reads the order key and options from
    ''' them, so they must be set before it is called.
    ''' </summary>
    Private m_FilePath As String
    Private m_ImagePath As String
    Private m_Mode As String
    Private m_IPOSeries As String
    Private m_Type As String
    Private m_IPODate As Date
    Private m_IPONumber As Integer
    Private m_TerminalNumber As Integer
    Private m_StoreCode As Integer
    Private m_isPending As Boolean


    ''' <summary>
    ''' Opened at the start of CreatePrint and closed in its Finally block, so it is only open while
    ''' a print is being built.
    ''' </summary>
    Private Con As DbConnection
    Private Cmd As DbCommand
    Private ParentFolderName As String
    Private ParamTable As Hashtable
    Private Adp As DbDataAdapter
    Private Result As Object
    ''' <summary>
    ''' The order date as a yyyy-MM-dd string, the form sent to the header and detail queries as
    ''' gDate.
    ''' </summary>
    Private m_date As String
    ''' <summary>
    ''' Series and number joined with no separator, the same text as the printed serial number.
    ''' </summary>
    Private m_IPONo As String

    ''' <summary>
    ''' Loads the order header and lines and both stores' details, then fills an RIPO4Norneno
    ''' report and returns it. The connection is opened here and always closed before returning.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IPOPrint.CreatePrint
        Dim strCaption As String

        Dim StoreAddress As New Text.StringBuilder()

        Dim ds As Data.DataSet
        Dim ds1 As Data.DataSet
        Dim xmlParser As XmlDocument
        Dim nSelect As XmlNode
        Dim strOutput As String
        Dim nRows As Integer
        Dim drow As DataRow
        Dim strSerialNo As String
        Dim strPrintText As String
        Dim ReportObject As String = ""
        strPrintText = ""
        Dim strPrecision As String
        Dim strRepPrecision As String
        Dim NornenoReport As RIPO4Norneno
        ' Never changed in CreatePrint, so the round-off cell always prints 0.00.
        Dim dblROD As Double = 0.0
        Dim sReader As StringReader
        Dim HeaderMessage As String
        Try

            Dim EnableIPOConnection As String
            ' Any non-empty value of the EnableIPOConnection setting switches to the carry-bag
            ' connection; a value of "0" still counts as set and selects it.
            EnableIPOConnection = "0"

            If ConfigurationManager.AppSettings("EnableIPOConnection") IsNot Nothing Then
                If Not ConfigurationManager.AppSettings("EnableIPOConnection").ToString = "" Then
                    EnableIPOConnection = "1"
                End If
            End If
            If EnableIPOConnection = "1" Then
                Con = Helper.GetCarryBagConnection()
            Else
                Con = Helper.GetConnection()
            End If
            ' Opens the connection only if the helper did not return it already open.
            If Con.State <> ConnectionState.Open Then Con.Open()

            ' ReportObject records how far CreatePrint has got, as a stage marker that is
            ' overwritten as each block starts.
            ReportObject = "1"

            NornenoReport = New RIPO4Norneno

            Dim paramList As Hashtable = New Hashtable

            m_date = Format(m_IPODate, "yyyy-MM-dd")

            ReportObject = "2"
            ' One parameter table serves both the header and the detail query; TransID is fixed at
            ' 61 and Mode must be numeric text, because CType converts it to Integer for RCode.
            paramList.Add("gDate", m_date)
            paramList.Add("gSeries", m_IPOSeries)
            paramList.Add("gNumber", m_IPONumber)
            paramList.Add("SCode", m_StoreCode)
            paramList.Add("RCode", CType(m_Mode, Integer))
            paramList.Add("TransID", 61)
            strOutput = IPOPrintHelper.GetInternalPOCopyHeader4Print(Con, paramList, m_isPending)
            ' Serial number is series then number, so series "A" with number 12 prints as "A12".
            strSerialNo = m_IPOSeries & m_IPONumber

            ReportObject = "3"

            ' The detail query reuses the same parameters and pending flag, so header and lines
            ' always describe the same order.
            strPrintText = IPOPrintHelper.GetInternalPOCopyDetail4Print(Con, paramList, m_isPending, 0)


            m_IPONo = m_IPOSeries & m_IPONumber

            ReportObject = "4"

            ' The header helper returns the text "No Record Found" when there is no order; in that
            ' case the report is returned without being filled.
            If Not strOutput = "No Record Found" Then


                sReader = New StringReader(strOutput)

                ds = New DataSet
                ' ReadXml infers tables from the XML; the header fields are read from row 0 of the
                ' first table.
                ds.ReadXml(sReader)
                sReader = New StringReader(strPrintText)
                ds1 = New DataSet
                ds1.ReadXml(sReader)

                ' Renamed so that DataMember "Product" and the "Product.Column" binding paths
                ' below resolve to the line table.
                ds1.Tables(0).TableName = "Product"

                ReportObject = "5"

                ' The first store lookup uses the header's warehouse code. It fills the
                ' issuing store's caption, address and tax numbers. When the warehouse code
                ' is 0, those blocks keep their designed text.
                If ds.Tables(0).Rows(0)("WarehouseCode") <> 0 Then
                    strOutput = POPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", ds.Tables(0).Rows(0)("WarehouseCode"))

                    ' A reply without a StoreDetails element is treated as an error message and
                    ' thrown with the procedure name appended.
                    If strOutput.Contains("<StoreDetails>") Then

                        xmlParser = New XmlDocument
                        xmlParser.LoadXml(strOutput)

                    Else

                        Throw New ApplicationException(strOutput & " - ssp_GetStoreDetails4PrintOut")

                    End If

                    nSelect = xmlParser.DocumentElement.SelectSingleNode("//StoreDetails/Store")

                    ReportObject = "6"

                    ' The brand name takes priority as the caption; the plain store name is used
                    ' only when the brand name is empty.
                    If Not nSelect.Attributes("StoreBrandName").Value = "" Then
                        strCaption = nSelect.Attributes("StoreBrandName").Value
                    Else
                        strCaption = nSelect.Attributes("StoreName").Value
                    End If

                    NornenoReport.cellStrBrName.Text = strCaption
                    NornenoReport.CellStoreBrand.Text = nSelect.Attributes("StoreBrandName1").Value
                End If

                Dim strChk As String = ""

                ReportObject = "7"

                ' The type is matched case-insensitively, so "Duplicate Copy" prints as given,
                ' while any type without "copy" prints as "Internal Purchase Order".
                strChk = LCase(m_Type)
                If strChk.Contains("copy") Then
                    NornenoReport.cellBillCopy.Visible = True
                    NornenoReport.cellBillCopy.Text = m_Type
                Else
                    NornenoReport.cellBillCopy.Visible = True
                    NornenoReport.cellBillCopy.Text = "Internal Purchase Order"
                End If

                ReportObject = "8"

                If ds.Tables(0).Rows(0)("WarehouseCode") <> 0 Then
                    ' Each non-empty address line ends with a comma and line break; empty lines
                    ' are left out entirely.
                    If Not nSelect.Attributes("Address1").Value = "" Then
                        StoreAddress.Append(nSelect.Attributes("Address1").Value + "," + vbCrLf)
                    End If

                    If Not nSelect.Attributes("Address2").Value = "" Then
                        StoreAddress.Append(nSelect.Attributes("Address2").Value + "," + vbCrLf)
                    End If

                    If Not nSelect.Attributes("Address3").Value = "" Then
                        StoreAddress.Append(nSelect.Attributes("Address3").Value + "," + vbCrLf)
                    End If

                    ' City and pincode are joined with " - " only when both are present; otherwise
                    ' only the city is written, so an empty city with a pincode still yields a
                    ' lone ".".
                    If (Not nSelect.Attributes("CityName").Value = "") And (Not nSelect.Attributes("Pincode").Value = "") Then
                        StoreAddress.Append(nSelect.Attributes("CityName").Value + " - " + nSelect.Attributes("Pincode").Value + "." + vbCrLf)
                    Else
                        StoreAddress.Append(nSelect.Attributes("CityName").Value + "." + vbCrLf)
                    End If

                    ' Mobile and landline share one line when both exist; with neither, nothing is
                    ' written except the line break that follows.
                    If (Not nSelect.Attributes("Mobile").Value = "") And (Not nSelect.Attributes("LandLine").Value = "") Then
                        StoreAddress.Append("Mobile : " + nSelect.Attributes("Mobile").Value + " , Telephone No : " + nSelect.Attributes("LandLine").Value + "")
                    ElseIf (Not nSelect.Attributes("Mobile").Value = "") Then
                        StoreAddress.Append("Mobile : " + nSelect.Attributes("Mobile").Value + " ")
                    ElseIf (Not nSelect.Attributes("LandLine").Value = "") Then
                        StoreAddress.Append("Telephone No : " + nSelect.Attributes("LandLine").Value + " ")
                    End If
                    ' The line break is added unconditionally, so the fax/email line always starts
                    ' on its own line.
                    StoreAddress.Append(vbCrLf)

                    If (Not nSelect.Attributes("Fax").Value = "") And (Not nSelect.Attributes("Email").Value = "") Then
                        StoreAddress.Append("Fax : " + nSelect.Attributes("Fax").Value + " , Email : " + nSelect.Attributes("Email").Value)
                    ElseIf (Not nSelect.Attributes("Fax").Value = "") Then
                        StoreAddress.Append("Fax : " + nSelect.Attributes("Fax").Value + " ")
                    ElseIf (Not nSelect.Attributes("Email").Value = "") Then
                        StoreAddress.Append("Email :  " + nSelect.Attributes("Email").Value + " ")
                    End If

                    ReportObject = "9"
                    NornenoReport.lblStoreAdd.Text = StoreAddress.ToString()

                    ReportObject = "10"

                    ' An empty TIN hides the title, colon and value together so no bare caption is
                    ' left on the page.
                    If Not nSelect.Attributes("TINNumber").Value = "" Then
                        NornenoReport.lblTin.Text = nSelect.Attributes("TINNumber").Value
                    Else
                        NornenoReport.lblTinTitle.Visible = False
                        NornenoReport.lblTinColon.Visible = False
                        NornenoReport.lblTin.Visible = False
                    End If

                    ReportObject = "11"

                    If Not nSelect.Attributes("CSTNumber").Value = "" Then
                        NornenoReport.lblCST.Text = nSelect.Attributes("CSTNumber").Value
                    Else
                        NornenoReport.lblCstTitle.Visible = False
                        NornenoReport.lblCstColon.Visible = False
                        NornenoReport.lblCST.Visible = False
                    End If

                    ReportObject = "12"

                    ' The service tax label carries its own caption text, so a single label is
                    ' hidden when the number is empty.
                    If Not nSelect.Attributes("ServiceTaxNumber").Value = "" Then
                        NornenoReport.lblTax.Text = "Service Tax No. : " + nSelect.Attributes("ServiceTaxNumber").Value
                    Else
                        NornenoReport.lblTax.Visible = False
                    End If
                End If

                ReportObject = "12.1"
                ' The heading is a per-store option; when it is empty the report keeps its
                ' designed heading.
                HeaderMessage = Helper.GetOptionValue4ParamKey("IPOHeaderMessage", m_StoreCode, Con, Nothing)
                If Not HeaderMessage = "" Then
                    NornenoReport.lblHeading.Text = HeaderMessage
                End If

                ReportObject = "13"

                ' The branch label shows the warehouse store's name, which is only loaded when the
                ' warehouse code is not 0.
                If ds.Tables(0).Rows(0)("WarehouseCode") <> 0 Then NornenoReport.lblBranch.Text = nSelect.Attributes("StoreName").Value

                ' A fresh builder, so nothing from the warehouse address carries over.
                StoreAddress = New Text.StringBuilder

                ReportObject = "14"

                ' The second lookup is for the order's own store code; it fills the customer and
                ' delivery blocks and is skipped when the code is 0.
                If Not m_StoreCode = 0 Then
                    strOutput = POPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", m_StoreCode)
                    If strOutput.Contains("<StoreDetails>") Then
                        xmlParser = New XmlDocument
                        xmlParser.LoadXml(strOutput)

                    Else
                        Throw New ApplicationException(strOutput & " - ssp_GetStoreDetails4PrintOut")
                    End If
                End If
                nSelect = xmlParser.DocumentElement.SelectSingleNode("//StoreDetails/Store")

                ReportObject = "15"
                If Not m_StoreCode = 0 Then
                    NornenoReport.lblCustomerName.Text = nSelect.Attributes("StoreName").Value
                    NornenoReport.lblAddress1.Text = Trim(nSelect.Attributes("Address1").Value)
                    NornenoReport.lblCustomerAdd2.Text = Trim(nSelect.Attributes("Address2").Value)
                    NornenoReport.lblCusAdd3.Text = Trim(nSelect.Attributes("Address3").Value)

                    If (Not nSelect.Attributes("CityName").Value = "") And (Not nSelect.Attributes("Pincode").Value = "") Then
                        ' City with pincode is cut to 46 characters, a lone city or pincode to 15,
                        ' so a 20-character city name prints its first 15 characters.
                        NornenoReport.lblCAddCitPin.Text = Left(nSelect.Attributes("CityName").Value + " - " + nSelect.Attributes("Pincode").Value, 46)
                    ElseIf Not nSelect.Attributes("CityName").Value = "" Then
                        NornenoReport.lblCAddCitPin.Text = Left(nSelect.Attributes("CityName").Value, 15)
                    ElseIf Not nSelect.Attributes("Pincode").Value = "" Then
                        NornenoReport.lblCAddCitPin.Text = Left(nSelect.Attributes("Pincode").Value, 15)
                    End If

                    If (Not nSelect.Attributes("LandLine").Value = "") And (Not nSelect.Attributes("Mobile").Value = "") Then
                        ' With both numbers present the landline comes first, separated by "/".
                        NornenoReport.lblMblNum.Text = nSelect.Attributes("LandLine").Value + "/" + nSelect.Attributes("Mobile").Value
                    ElseIf Not nSelect.Attributes("Mobile").Value = "" Then
                        NornenoReport.lblMblNum.Text = nSelect.Attributes("Mobile").Value
                    ElseIf Not nSelect.Attributes("LandLine").Value = "" Then
                        NornenoReport.lblMblNum.Text = nSelect.Attributes("LandLine").Value
                    End If

                    ReportObject = "16"
                    If Not Trim(nSelect.Attributes("Email").Value) = "" Then
                        ' Appended with += so the email follows whatever text the label was
                        ' designed with.
                        NornenoReport.lblEmailId.Text += nSelect.Attributes("Email").Value
                    End If

                    ReportObject = "17"

                    NornenoReport.cellDaName.Text = Trim(nSelect.Attributes("StoreName").Value)

                    NornenoReport.cellDaAdd1.Text = Trim(nSelect.Attributes("Address1").Value)
                    NornenoReport.cellDaAdd2.Text = Trim(nSelect.Attributes("Address2").Value)
                    NornenoReport.cellDaAdd3.Text = Trim(nSelect.Attributes("Address3").Value)

                    If (Not nSelect.Attributes("CityName").Value = "") And (Not nSelect.Attributes("Pincode").Value = "") Then
                        ' City and pincode are appended directly to the third delivery address
                        ' line, with no separator between them.
                        NornenoReport.cellDaAdd3.Text += Left(nSelect.Attributes("CityName").Value + " - " + nSelect.Attributes("Pincode").Value, 46)
                    ElseIf Not nSelect.Attributes("CityName").Value = "" Then
                        NornenoReport.cellDaAdd3.Text += Left(nSelect.Attributes("CityName").Value, 15)
                    ElseIf Not nSelect.Attributes("Pincode").Value = "" Then
                        NornenoReport.cellDaAdd3.Text += Left(nSelect.Attributes("Pincode").Value, 15)
                    End If

                    If Not nSelect.Attributes("TINNumber").Value = "" Then
                        NornenoReport.lblCusTin.Text = nSelect.Attributes("TINNumber").Value
                    Else
                        ' Hides the whole customer TIN table, not only the value.
                        NornenoReport.tblCusTin.Visible = False
                    End If
                End If
                ReportObject = "18"

                NornenoReport.lblInvoiceNo.Text = strSerialNo

                ReportObject = "19"

                ' The printed date is taken from the header's IPoDateNew column as returned, not
                ' from the date the caller set.
                NornenoReport.lblDate.Text = ds.Tables(0).Rows(0)("IPoDateNew")


                ReportObject = "20"
                strPrecision = Helper.GetPrecision4Trans()
                ReportObject = "10.E"
                ' The report precision is the format string applied to the rate and amount
                ' bindings below.
                strRepPrecision = Helper.GetPrecision4Reports()


                ReportObject = "11"

                ' "FIXED" prints at least one integer digit and two decimals; Val turns
                ' non-numeric text into 0, so a TotalAmount of "12.5" prints as 12.50.
                NornenoReport.cellROD.Text = Format(dblROD, "FIXED")
                NornenoReport.cellTotal.Text = Format(Val(ds.Tables(0).Rows(0)("TotalAmount")), "FIXED")

                NornenoReport.cellGross.Text = Format(Val(ds.Tables(0).Rows(0)("SubTotal")), "FIXED")
                NornenoReport.cellTotalVAT.Text = Format(Val(ds.Tables(0).Rows(0)("TotalVat")), "FIXED")
                NornenoReport.lblAmtInWords.Text = Helper.AmountInWords(Val(ds.Tables(0).Rows(0)("TotalAmount")))
                ' The product count is taken before the blank rows are added, so 3 lines with a
                ' net quantity of 10 print as "3/10".
                NornenoReport.celllblto.Text = "Tot Prod/Qty     :" + CStr(ds1.Tables(0).Rows.Count) & "/" & ds.Tables(0).Rows(0)("NetQuantity")

                ' Uses whichever store node was loaded last into nSelect.
                NornenoReport.lblName.Text = nSelect.Attributes("StoreName").Value
                ReportObject = "13"
                nRows = ds1.Tables(0).Rows.Count

                ' Pads the line table to five rows so the grid always shows at least five rows; 2
                ' lines gain 3 blank rows, while five or more are left as they are.
                If nRows < 5 Then
                    For index As Integer = 1 To 5 - nRows
                        drow = ds1.Tables(0).NewRow()
                        ds1.Tables(0).Rows.Add(drow)
                    Next
                End If
                ' Marks the padding rows as unchanged so the table and DataSet hold no pending
                ' additions when bound.
                ds1.Tables(0).AcceptChanges()
                ds1.AcceptChanges()


                ReportObject = "14"

                NornenoReport.DataSource = ds1
                NornenoReport.DataMember = "Product"

                ' Each cell is bound to a column of the Product table; blank padding rows bind as
                ' empty values.
                NornenoReport.cellDescCode.DataBindings.Add("Text", ds1, "Product.ProductName")
                NornenoReport.cellQty.DataBindings.Add("Text", ds1, "Product.IndentQuantity")
                NornenoReport.cellAmt.DataBindings.Add("Text", ds1, "Product.TotalPrice", strRepPrecision)
                NornenoReport.cellRate.DataBindings.Add("Text", ds1, "Product.PurchasePrice", strRepPrecision)
                NornenoReport.cellTdesc.DataBindings.Add("Text", ds1, "Product.TaxDescription")
                NornenoReport.cellSize.DataBindings.Add("Text", ds1, "Product.Size")
                NornenoReport.cellColor.DataBindings.Add("Text", ds1, "Product.Color")
                NornenoReport.cellSno.DataBindings.Add("Text", ds1, "Product.Article")


                ReportObject = "15"


                Dim nTotAmount As Double = 0
                Dim nTotalMRP As Double = 0

                ' Blank padding rows have DBNull values, which count as 0, so they do not change
                ' either total.
                For Each drow In ds1.Tables(0).Rows

                    nTotAmount = nTotAmount + IIf(IsDBNull(drow("TotalPrice")), 0, drow("TotalPrice"))

                    ' The second total is purchase price times indent quantity for each row, so a
                    ' price of 50 with quantity 2 adds 100.
                    nTotalMRP = nTotalMRP + (IIf(IsDBNull(drow("PurchasePrice")), 0, drow("PurchasePrice")) * (IIf(IsDBNull(drow("IndentQuantity")), 0, drow("IndentQuantity"))))
                Next
                ReportObject = "16"

                NornenoReport.cellTotalAmt.Text = Format(nTotAmount, "FIXED")
                NornenoReport.cellmrptotal.Text = Format(nTotalMRP, "FIXED")

                ' Store-specific terms are used first, such as Terms/101.rtf for store 101, then
                ' the shared Terms.rtf; the client name has its spaces removed to form the folder.
                ' This needs a current HTTP request.
                If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/internalpopages/" & Replace(Setup.GetClientName(Con), " ", "") & "/Terms/" & m_StoreCode & ".rtf")) Then
                    NornenoReport.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/internalpopages/" & Replace(Setup.GetClientName(Con), " ", "") & "/Terms/" & m_StoreCode & ".rtf"))
                ElseIf System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/internalpopages/" & Replace(Setup.GetClientName(Con), " ", "") & "/Terms/Terms.rtf")) Then
                    NornenoReport.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/internalpopages/" & Replace(Setup.GetClientName(Con), " ", "") & "/Terms/Terms.rtf"))
                End If

                ' Remarks are printed after a fixed "Remarks : " prefix.
                NornenoReport.lblRemarks.Text = "Remarks : " & ds.Tables(0).Rows(0)("Remarks")
            End If

            Return NornenoReport
        Catch ex As Exception
            ' Exceptions are rethrown to the caller; the connection is still closed by the Finally
            ' block.
            Throw ex
        Finally
            ' Closes only when the connection is not already closed, whether CreatePrint returns
            ' or throws.
            If Con.State <> ConnectionState.Closed Then Con.Close()

        End Try

    End Function
    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.FilePath
        Get
            Return m_FilePath
        End Get
        Set(ByVal value As String)
            m_FilePath = value
        End Set
    End Property

    Public Property ImagePath() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.ImagePath
        Get
            Return m_ImagePath
        End Get
        Set(ByVal value As String)
            m_ImagePath = value
        End Set
    End Property

    ''' <summary>
    ''' Passed to both the header and the detail query, so it selects which kind of order record is
    ''' read.
    ''' </summary>
    Public Property IsPending() As Boolean Implements Fennoren.Shopaid.Interfaces.IPOPrint.IsPending
        Get
            Return m_isPending
        End Get
        Set(ByVal value As Boolean)
            m_isPending = value
        End Set
    End Property

    ''' <summary>
    ''' Must hold numeric text; CreatePrint converts it to Integer for the RCode parameter.
    ''' </summary>
    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.Mode
        Get
            Return m_Mode
        End Get
        Set(ByVal value As String)
            m_Mode = value
        End Set
    End Property
    ''' <summary>
    ''' Drives the second store lookup, the heading option and the terms file name; 0 skips the
    ''' customer and delivery blocks.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.StoreCode
        Get
            Return m_StoreCode
        End Get
        Set(ByVal value As Integer)
            m_StoreCode = value
        End Set
    End Property
    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.TerminalNumber
        Get
            Return m_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            m_TerminalNumber = value
        End Set
    End Property
    ''' <summary>
    ''' CreatePrint formats this as yyyy-MM-dd for the queries.
    ''' </summary>
    Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionDate
        Get
            Return m_IPODate
        End Get
        Set(ByVal value As Date)
            m_IPODate = value
        End Set
    End Property

    ''' <summary>
    ''' Together with the series it forms the printed serial number and the query key.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionNumber
        Get
            Return m_IPONumber
        End Get
        Set(ByVal value As Integer)
            m_IPONumber = value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionSeries
        Get
            Return m_IPOSeries
        End Get
        Set(ByVal value As String)
            m_IPOSeries = value
        End Set
    End Property
    ''' <summary>
    ''' When the text contains "copy" in any case, it is printed as the copy caption; any other
    ''' value prints the fixed order caption.
    ''' </summary>
    Public Property [Type]() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.[Type]
        Get
            Return m_Type
        End Get
        Set(ByVal value As String)
            m_Type = value
        End Set
    End Property
End Class
