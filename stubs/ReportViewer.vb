' Plain stand-in for Microsoft.Reporting.WinForms (the ReportViewer control). ReportViewer can't be
' had here, so this replacement is written from its callers, F_Printer and F_Print_GLAF and their
' designers. It has only the members they use. It is not a renderer:
' - LocalReport loads the .rdlc named by ReportEmbeddedResource from this program's embedded
'   resources. A missing or unreadable report throws an InvalidOperationException naming it.
' - SetParameters throws for a name that the report does not declare in <ReportParameters>.
' - RefreshReport shows the report as plain text in a read-only TextBox. The text holds the
'   parameter values, then the rows of each data set with the fields the report names, then the
'   rows each subreport gets through SubreportProcessing. An external image (an Image with Source
'   External, e.g. =Parameters!Img_1.Value) is shown in a PictureBox when EnableExternalImages is
'   on and the file exists.
' Tests read what the viewer shows through ReportViewer.ReportText. The PictureBoxes are the
' viewer's child controls, named after the image's parameter.

Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Data
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports System.Xml

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportParameter
        Friend ReadOnly Name As String
        Friend ReadOnly Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Sub New(name As String, dataSourceValue As DataTable)
            Me.Name = name
            Value = dataSourceValue
        End Sub

        ''' <summary>Must match the name of a data set in the report, e.g. "DataSet1".</summary>
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class SubreportProcessingEventArgs
        Inherits EventArgs

        Friend Sub New(reportPath As String)
            Me.ReportPath = reportPath
        End Sub

        ''' <summary>The subreport's ReportName, as written in the main report.</summary>
        Public ReadOnly Property ReportPath As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport
        Private _resource As String
        Private _definition As XmlDocument
        Private ReadOnly _values As New Dictionary(Of String, String)

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property EnableExternalImages As Boolean
        Public Event SubreportProcessing As EventHandler(Of SubreportProcessingEventArgs)

        ''' <summary>
        ''' The manifest resource name of the .rdlc, e.g. "Mivatra.Rep_Twzia.rdlc". Choosing another
        ''' report drops the parameter values set for the previous one.
        ''' </summary>
        Public Property ReportEmbeddedResource As String
            Get
                Return _resource
            End Get
            Set(value As String)
                If value <> _resource Then
                    _resource = value
                    _definition = Nothing
                    _values.Clear()
                End If
            End Set
        End Property

        Public Sub SetParameters(parameter As ReportParameter)
            If Not DeclaredParameters().Contains(parameter.Name) Then
                Throw New ArgumentException("The report '" & _resource & "' declares no parameter named '" &
                                            parameter.Name & "'.")
            End If
            _values(parameter.Name) = parameter.Value
        End Sub

        Private Function Definition() As XmlDocument
            If _definition IsNot Nothing Then Return _definition
            If String.IsNullOrEmpty(_resource) Then
                Throw New InvalidOperationException("No report was chosen: ReportEmbeddedResource is empty.")
            End If
            Using stream = GetType(LocalReport).Assembly.GetManifestResourceStream(_resource)
                If stream Is Nothing Then
                    Throw New InvalidOperationException("The report '" & _resource &
                                                        "' is not among the program's embedded resources.")
                End If
                Dim doc As New XmlDocument()
                Try
                    doc.Load(stream)
                Catch ex As XmlException
                    Throw New InvalidOperationException("The report '" & _resource & "' is not valid XML: " &
                                                        ex.Message, ex)
                End Try
                _definition = doc
            End Using
            Return _definition
        End Function

        Private Function DeclaredParameters() As List(Of String)
            Dim names As New List(Of String)
            For Each p In Descendants(Definition().DocumentElement, "ReportParameter")
                names.Add(p.GetAttribute("Name"))
            Next
            Return names
        End Function

        ''' <summary>
        ''' Writes what RefreshReport shows, and lists the image files to show: those of external
        ''' images whose file exists, when EnableExternalImages is on.
        ''' </summary>
        Friend Function Describe(images As List(Of KeyValuePair(Of String, String))) As String
            Dim root = Definition().DocumentElement
            Dim text As New StringBuilder()
            text.AppendLine("Report: " & _resource)

            text.AppendLine("Parameters:")
            For Each name In DeclaredParameters()
                Dim value As String = Nothing
                If _values.TryGetValue(name, value) Then
                    text.AppendLine("  " & name & " = " & value)
                Else
                    text.AppendLine("  " & name & " (no value set)")
                End If
            Next

            For Each dataSetElement In Descendants(root, "DataSet")
                Dim dataSetName = dataSetElement.GetAttribute("Name")
                Dim fieldNames As New List(Of String)
                Dim columns As New List(Of String)
                For Each field In Descendants(dataSetElement, "Field")
                    fieldNames.Add(field.GetAttribute("Name"))
                    columns.Add(ChildText(field, "DataField"))
                Next
                Dim source = DataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
                Dim table = If(source Is Nothing, Nothing, TryCast(source.Value, DataTable))
                If table Is Nothing Then
                    text.AppendLine("Data set " & dataSetName & ": no data source was supplied.")
                Else
                    AppendRows(text, "Data set " & dataSetName, fieldNames, columns, table)
                End If
            Next

            For Each subreport In Descendants(root, "Subreport")
                Dim args As New SubreportProcessingEventArgs(ChildText(subreport, "ReportName"))
                RaiseEvent SubreportProcessing(Me, args)
                If args.DataSources.Count = 0 Then
                    text.AppendLine("Subreport " & args.ReportPath & ": no data source was supplied.")
                End If
                For Each source In args.DataSources
                    Dim table = TryCast(source.Value, DataTable)
                    Dim title = "Subreport " & args.ReportPath & ", data set " & source.Name
                    If table Is Nothing Then
                        text.AppendLine(title & ": no table.")
                    Else
                        ' The subreport's own definition isn't read, so every column is shown.
                        Dim names = table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToList()
                        AppendRows(text, title, names, names, table)
                    End If
                Next
            Next

            For Each image In Descendants(root, "Image")
                If ChildText(image, "Source") <> "External" Then Continue For
                Dim expression = ChildText(image, "Value")
                Dim key = image.GetAttribute("Name")
                Dim path = expression
                Dim match = Regex.Match(expression, "^=\s*Parameters!(\w+)\.Value\s*$")
                If match.Success Then
                    key = match.Groups(1).Value
                    path = Nothing
                    _values.TryGetValue(key, path)
                ElseIf expression.StartsWith("=") Then
                    Continue For ' Field expressions and the like are not evaluated.
                End If
                Dim state As String
                If Not EnableExternalImages Then
                    state = "(external images are off)"
                ElseIf String.IsNullOrEmpty(path) OrElse Not File.Exists(path) Then
                    state = "(file not found)"
                Else
                    state = "(shown)"
                    images.Add(New KeyValuePair(Of String, String)(key, path))
                End If
                text.AppendLine("Image " & key & " = " & path & " " & state)
            Next
            Return text.ToString()
        End Function

        Private Shared Sub AppendRows(text As StringBuilder, title As String, fieldNames As List(Of String),
                                      columns As List(Of String), table As DataTable)
            text.AppendLine(title & ": " & table.Rows.Count & " rows")
            text.AppendLine(String.Join(" | ", fieldNames))
            For Each row As DataRow In table.Rows
                Dim cells As New List(Of String)
                For Each column In columns
                    cells.Add(If(table.Columns.Contains(column), Convert.ToString(row(column)), ""))
                Next
                text.AppendLine(String.Join(" | ", cells))
            Next
        End Sub

        ''' <summary>Every element under parent with that local name, in document order.</summary>
        Private Shared Function Descendants(parent As XmlElement, localName As String) As List(Of XmlElement)
            Dim found As New List(Of XmlElement)
            For Each child In parent.ChildNodes.OfType(Of XmlElement)()
                If child.LocalName = localName Then found.Add(child)
                found.AddRange(Descendants(child, localName))
            Next
            Return found
        End Function

        Private Shared Function ChildText(parent As XmlElement, localName As String) As String
            Dim child = parent.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(c) c.LocalName = localName)
            Return If(child Is Nothing, "", child.InnerText.Trim())
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _report As New Global.Microsoft.Reporting.WinForms.LocalReport()
        Private ReadOnly _text As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = ScrollBars.Both, .MaxLength = Integer.MaxValue, .Dock = DockStyle.Fill,
            .BackColor = SystemColors.Window}
        Private ReadOnly _pictures As New List(Of PictureBox)

        Public Sub New()
            Controls.Add(_text)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _report
            End Get
        End Property

        ''' <summary>The text the viewer shows since the last RefreshReport; empty before it.</summary>
        Public ReadOnly Property ReportText As String
            Get
                Return _text.Text
            End Get
        End Property

        ''' <summary>Nothing to reset: the stand-in has no pages.</summary>
        Public Sub ResetPageSettings()
        End Sub

        ''' <summary>Accepted and ignored: the stand-in shows one plain layout.</summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        Public Sub RefreshReport()
            Dim images As New List(Of KeyValuePair(Of String, String))
            _text.Text = _report.Describe(images)
            _text.Select(0, 0)
            For Each picture In _pictures
                Controls.Remove(picture)
                If picture.Image IsNot Nothing Then picture.Image.Dispose()
                picture.Dispose()
            Next
            _pictures.Clear()
            For Each image In images
                ' Read through a copy so the file is not kept locked.
                Dim picture As New PictureBox With {.Name = image.Key, .Dock = DockStyle.Top, .Height = 150,
                    .SizeMode = PictureBoxSizeMode.Zoom}
                Try
                    picture.Image = System.Drawing.Image.FromStream(New MemoryStream(File.ReadAllBytes(image.Value)))
                Catch ex As ArgumentException
                    _text.AppendText("Image " & image.Key & ": the file is not an image." & Environment.NewLine)
                End Try
                _pictures.Add(picture)
                Controls.Add(picture)
            Next
        End Sub
    End Class
End Namespace
