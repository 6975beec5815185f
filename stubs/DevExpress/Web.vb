' Stand-in for the DevExpress.XtraReports.Web controls (report engine 8.2, not served here).
' ReportViewer writes its report into the page as plain HTML: the report header band, the
' detail band once for each row of the DataSource's DataMember table, then the report footer.
' No layout, fonts, paging, export or printing.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportToolbar
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    Public Class ReportViewer
        Inherits WebControl

        Public Property Report As XtraReport

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            For Each band As Band In Report.Bands.FindAll(Function(b) TypeOf b Is ReportHeaderBand)
                RenderControl(writer, band, -1)
            Next
            Dim data As DataSet = TryCast(Report.DataSource, DataSet)
            Dim rowCount As Integer = 1
            If data IsNot Nothing AndAlso data.Tables.Contains(Report.DataMember) Then
                rowCount = data.Tables(Report.DataMember).Rows.Count
            End If
            For Each band As Band In Report.Bands.FindAll(Function(b) TypeOf b Is DetailBand)
                For row As Integer = 0 To rowCount - 1
                    RenderControl(writer, band, row)
                Next
            Next
            For Each band As Band In Report.Bands.FindAll(Function(b) TypeOf b Is ReportFooterBand)
                RenderControl(writer, band, -1)
            Next
        End Sub

        Private Overloads Sub RenderControl(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As Integer)
            If Not control.Visible Then Return
            If TypeOf control Is XRTable Then
                writer.Write("<table id=""" & control.Name & """>")
                For Each tableRow As XRTableRow In CType(control, XRTable).Rows
                    If Not tableRow.Visible Then Continue For
                    writer.Write("<tr>")
                    For Each cell As XRTableCell In tableRow.Cells
                        writer.Write("<td>")
                        RenderControl(writer, cell, row)
                        writer.Write("</td>")
                    Next
                    writer.Write("</tr>")
                Next
                writer.Write("</table>")
            ElseIf control.Controls.Count > 0 Then
                writer.Write("<div id=""" & control.Name & """>")
                For Each child As XRControl In control.Controls
                    RenderControl(writer, child, row)
                Next
                writer.Write("</div>")
            ElseIf Not TypeOf control Is XRPictureBox Then
                writer.Write("<div id=""" & control.Name & """>")
                writer.Write(HttpUtility.HtmlEncode(BoundText(control, row)).Replace(vbCrLf, "<br/>"))
                writer.Write("</div>")
            End If
        End Sub

        ''' <summary>The control's Text, or, where it is bound, the value of its "Table.Column"
        ''' in the given row with the binding's format string applied.</summary>
        Private Shared Function BoundText(ByVal control As XRControl, ByVal row As Integer) As String
            Dim binding As XRBinding = control.DataBindings.Find(Function(b) b.PropertyName = "Text")
            If binding Is Nothing Then Return control.Text
            Dim parts() As String = binding.DataMember.Split("."c)
            Dim data As DataSet = TryCast(binding.DataSource, DataSet)
            If row < 0 OrElse data Is Nothing OrElse Not data.Tables.Contains(parts(0)) Then Return ""
            Dim table As DataTable = data.Tables(parts(0))
            If row >= table.Rows.Count OrElse Not table.Columns.Contains(parts(1)) Then Return ""
            Dim value As Object = table.Rows(row)(parts(1))
            If String.IsNullOrEmpty(binding.FormatString) Then Return value.ToString()
            Return String.Format(binding.FormatString, value)
        End Function
    End Class
End Namespace
