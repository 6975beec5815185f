' Stand-in for the DevExpress.XtraReports.UI controls and bands (report engine 8.2, not served
' here), written from what RIPO4Norneno's designer and BraveTro use. Controls keep their text,
' visibility, children and data bindings for ReportViewer to render; layout, fonts and
' styles are only held.
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class StylePriority
        Public UseBorders, UseFont, UseTextAlignment, UseBackColor, UseBorderColor, UseBorderWidth As Boolean
    End Class

    ''' <summary>One DataBindings entry: a property filled from "Table.Column" of a data set.</summary>
    Public Class XRBinding
        Public PropertyName As String
        Public DataSource As Object
        Public DataMember As String
        Public FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(propertyName, dataSource, dataMember, "")
        End Sub

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember, .FormatString = formatString})
        End Sub
    End Class

    Public Class XRControl
        Implements ComponentModel.ISupportInitialize

        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property BackColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As New List(Of XRTableRow)
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Sizing As ImageSizeMode
    End Class

    ''' <summary>Rich text: keeps the RTF it is given and shows its plain text.</summary>
    Public Class XRRichText
        Inherits XRControl

        Private m_Rtf As String

        Public Property SerializableRtfString As String
            Get
                Return m_Rtf
            End Get
            Set(ByVal value As String)
                m_Rtf = value
                Text = RtfToText(value)
            End Set
        End Property

        Public Sub LoadFile(ByVal path As String)
            SerializableRtfString = IO.File.ReadAllText(path)
        End Sub

        ''' <summary>The text of an RTF document: groups such as the font and colour tables and
        ''' {\* ...} destinations are skipped, \par and \line become line breaks.</summary>
        Private Shared Function RtfToText(ByVal rtf As String) As String
            Dim result As New System.Text.StringBuilder
            Dim skipStack As New Stack(Of Boolean)
            Dim skip As Boolean = False
            Dim i As Integer = 0
            While i < rtf.Length
                Dim c As Char = rtf(i)
                If c = "{"c Then
                    skipStack.Push(skip)
                    i += 1
                ElseIf c = "}"c Then
                    If skipStack.Count > 0 Then skip = skipStack.Pop()
                    i += 1
                ElseIf c = "\"c AndAlso i + 1 < rtf.Length Then
                    Dim n As Char = rtf(i + 1)
                    If Char.IsLetter(n) Then
                        Dim j As Integer = i + 1
                        While j < rtf.Length AndAlso Char.IsLetter(rtf(j))
                            j += 1
                        End While
                        Dim word As String = rtf.Substring(i + 1, j - i - 1)
                        While j < rtf.Length AndAlso (Char.IsDigit(rtf(j)) OrElse rtf(j) = "-"c)
                            j += 1
                        End While
                        If j < rtf.Length AndAlso rtf(j) = " "c Then j += 1
                        Select Case word
                            Case "par", "line"
                                If Not skip Then result.Append(vbCrLf)
                            Case "tab"
                                If Not skip Then result.Append(vbTab)
                            Case "fonttbl", "colortbl", "stylesheet", "info", "pict"
                                skip = True
                        End Select
                        i = j
                    ElseIf n = "*"c Then
                        skip = True
                        i += 2
                    ElseIf n = "'"c AndAlso i + 3 < rtf.Length Then
                        If Not skip Then result.Append(Chr(Convert.ToInt32(rtf.Substring(i + 2, 2), 16)))
                        i += 4
                    Else
                        If Not skip AndAlso (n = "\"c OrElse n = "{"c OrElse n = "}"c) Then result.Append(n)
                        i += 2
                    End If
                Else
                    If Not skip AndAlso c <> vbCr AndAlso c <> vbLf Then result.Append(c)
                    i += 1
                End If
            End While
            Return result.ToString().TrimEnd()
        End Function
    End Class

    Public Class Band
        Inherits XRControl
        Public Property Height As Integer
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    ''' <summary>A report: its bands, page settings and the data its detail band repeats over.</summary>
    Public Class XtraReport
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Font As Font
        Public Property Margins As Printing.Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As Printing.PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
