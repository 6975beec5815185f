' Loads a print report into the page's viewer from a fixed XML Output record. The XML is parsed,
' and its PrintFormat attribute makes POFormatFactory pick an IPOPrint implementation. The other
' attributes are copied onto that object before CreatePrint builds the report. Any failure hides
' the viewer and toolbars and shows the exception message in a label.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Util4POPrint
Imports Fennoren.Web.Util4IPOPrint
Imports System.Xml
Partial Public Class ShowBraveTro
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim xmlResult As String
            xmlResult = "<Result><Output StoreCode='1' RegionCode='1' IndentSeries='IPO' IndentNumber='104' IndentDate='2017-05-17' Type='InternalPO' TerminalNumber='1' PrintFormat='ElvezaXtraIPO' IsPending='true' /></Result>"
            ' Turns URL-encoded spaces back into spaces; the current literal contains none.
            xmlResult = xmlResult.Replace("%20", " ")
            Dim xmlDoc As XmlDocument
            xmlDoc = New XmlDocument
            xmlDoc.LoadXml(xmlResult)

            Dim xmloutput As XmlNode
            ' If the path matches nothing, this returns Nothing and the attribute reads below
            ' throw, landing in the Catch.
            xmloutput = xmlDoc.DocumentElement.SelectSingleNode("//Result/Output")

            Dim pr As IPOPrint
            ' A missing attribute makes .Value throw, which the Catch below handles.
            pr = POFormatFactory.PlugFormat(xmloutput.Attributes("PrintFormat").Value)
            With pr
                .StoreCode = xmloutput.Attributes("StoreCode").Value
                .TerminalNumber = xmloutput.Attributes("TerminalNumber").Value
                .TransactionDate = xmloutput.Attributes("IndentDate").Value
                .TransactionNumber = xmloutput.Attributes("IndentNumber").Value
                .TransactionSeries = xmloutput.Attributes("IndentSeries").Value
                .Mode = xmloutput.Attributes("RegionCode").Value
                .Type = xmloutput.Attributes("Type").Value
                .IsPending = xmloutput.Attributes("IsPending").Value
                ' MapPath("") gives the physical folder of the current request.
                .FilePath = Server.MapPath("")
                ' CreatePrint must come last so that every property above is already set.
                rptViewer.Report = .CreatePrint
            End With
        Catch ex As Exception
            ' Showing the message in place of a broken report.
            rptToolbar.Visible = False
            rptViewer.Visible = False
            Reporttoolbar1.Visible = False
            lblResult.Visible = True
            lblResult.InnerText = ex.Message
        End Try
    End Sub
End Class
