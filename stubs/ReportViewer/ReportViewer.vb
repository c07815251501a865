' STAND-IN for the Microsoft ReportViewer control (a report renderer, not served here).
' It renders nothing: RefreshReport reads the .rdlc at LocalReport.ReportPath and, for each
' <DataSet> that the definition declares, shows the rows of the data source of the same name in
' the definition's <Field> columns as plain text. Only the members that POS calls are here.
Imports System.Collections.ObjectModel
Imports System.Drawing.Printing
Imports System.Linq
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportDataSource
        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly Isi As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(Isi)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        Public Property ZoomMode As ZoomMode
        ''' <summary>
        ''' Zoom values are only stored and the text never scales, unlike the real viewer.
        ''' </summary>
        Public Property ZoomPercent As Integer = 100
        Public ReadOnly Property DisplayMode As DisplayMode
        Public ReadOnly Property PageSettings As PageSettings

        ''' <summary>The text the viewer shows: each data set's name, its field names and its rows.</summary>
        Public Overrides Property Text As String
            Get
                Return Isi.Text
            End Get
            Set(value As String)
                Isi.Text = value
            End Set
        End Property

        ''' <summary>
        ''' Only records the mode; the view does not switch to a print layout as the real viewer's
        ''' does.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
            _DisplayMode = mode
        End Sub

        Public Sub SetPageSettings(settings As PageSettings)
            _PageSettings = settings
        End Sub

        Public Sub RefreshReport()
            Dim path = LocalReport.ReportPath
            If String.IsNullOrEmpty(path) OrElse Not IO.File.Exists(path) Then
                Text = "An error occurred during local report processing." & vbCrLf & "The report definition '" & path & "' has not been specified or could not be found."
                Return
            End If
            Dim hasil As New Text.StringBuilder
            For Each dataSet In XDocument.Load(path).Descendants().Where(Function(x) x.Name.LocalName = "DataSet")
                Dim nama = CStr(dataSet.Attribute("Name"))
                Dim kolom = dataSet.Descendants().Where(Function(x) x.Name.LocalName = "DataField").Select(Function(x) x.Value).ToList()
                Dim sumber = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = nama)
                hasil.AppendLine(nama)
                If sumber Is Nothing Then
                    hasil.AppendLine("A data source instance has not been supplied for the data source '" & nama & "'.")
                    Continue For
                End If
                hasil.AppendLine(String.Join(vbTab, kolom))
                ' Each data source value is cast to DataTable, while the real ReportDataSource
                ' also takes lists such as an IEnumerable. ReportEmbeddedResource is never read
                ' here, unlike the real viewer.
                Dim tabel As DataTable = sumber.Value
                For Each baris As DataRow In tabel.Rows
                    hasil.AppendLine(String.Join(vbTab, kolom.Select(Function(k) If(tabel.Columns.Contains(k), baris(k).ToString(), ""))))
                Next
            Next
            Text = hasil.ToString()
        End Sub
    End Class

End Namespace
