' A stand-in for Microsoft.Reporting.WinForms (the ReportViewer control), which cannot be had here.
' It is a plain renderer: it reads the report definition (.rdlc) that LocalReport names from the
' program's embedded resources and shows, as text, the report's display name, for each data set of the
' definition the rows of the data source of that name, with the definition's fields as columns and a
' total line for the number columns, and then each parameter's value. PrintDialog prints that
' text on the printer the user picks.
Imports System.Collections
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        Percent = 0
        FullPage = 1
        PageWidth = 2
    End Enum

    Public Class RenderingCompleteEventArgs
        Inherits EventArgs
    End Class

    Public Class ReportParameter
        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Values.Add(value)
        End Sub

        Public Property Name As String

        Public ReadOnly Property Values As New List(Of String)
    End Class

    Public Class ReportDataSource
        Public Property Name As String

        Public Property Value As Object
    End Class

    Public Class LocalReport
        Private ReadOnly _parameters As New Dictionary(Of String, String)
        Private _definition As XDocument
        Private _loadedResource As String

        Public Property ReportEmbeddedResource As String

        Public Property DisplayName As String

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

        ''' <summary>Keeps the parameters set before; a name the definition doesn't declare throws.</summary>
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Dim declared As List(Of String) = Names("ReportParameter")
            For Each parameter As ReportParameter In parameters
                If Not declared.Contains(parameter.Name) Then
                    Throw New ArgumentException("The report parameter '" & parameter.Name & "' is not declared in " & ReportEmbeddedResource & ".")
                End If
                _parameters(parameter.Name) = String.Join(", ", parameter.Values)
            Next
        End Sub

        Private Function Definition() As XDocument
            If _definition Is Nothing OrElse _loadedResource <> ReportEmbeddedResource Then
                For Each assembly As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                    If assembly.IsDynamic OrElse Not assembly.GetManifestResourceNames().Contains(ReportEmbeddedResource) Then Continue For
                    Using stream As IO.Stream = assembly.GetManifestResourceStream(ReportEmbeddedResource)
                        _definition = XDocument.Load(stream)
                    End Using
                    _loadedResource = ReportEmbeddedResource
                    Return _definition
                Next
                Throw New InvalidOperationException("The report definition '" & ReportEmbeddedResource & "' has not been specified.")
            End If
            Return _definition
        End Function

        Private Function Names(ByVal elementName As String, Optional ByVal within As XElement = Nothing) As List(Of String)
            Dim root As XContainer = If(within, CType(Definition(), XContainer))
            Return (From element In root.Descendants() Where element.Name.LocalName = elementName Select CStr(element.Attribute("Name"))).ToList()
        End Function

        ''' <summary>The report as lines of text.</summary>
        Friend Function Render() As List(Of String)
            Dim lines As New List(Of String)
            If Not String.IsNullOrEmpty(DisplayName) Then lines.Add(DisplayName) : lines.Add("")
            For Each dataSet As XElement In Definition().Descendants().Where(Function(element) element.Name.LocalName = "DataSet")
                Dim fields As List(Of String) = Names("Field", dataSet)
                Dim source As ReportDataSource = DataSources.FirstOrDefault(Function(item) item.Name = CStr(dataSet.Attribute("Name")))
                lines.Add("")
                lines.Add(String.Join(" | ", fields))
                ' A data set with no source of its name, or whose value isn't enumerable, shows
                ' only its header row here, whereas the ReportViewer reports that no data source
                ' instance was supplied.
                If source Is Nothing OrElse Not TypeOf source.Value Is IEnumerable Then Continue For
                Dim totals(fields.Count - 1) As Decimal
                Dim numbers(fields.Count - 1) As Boolean
                For Each item As Object In CType(source.Value, IEnumerable)
                    Dim properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(item)
                    Dim cells As New List(Of String)
                    For i As Integer = 0 To fields.Count - 1
                        Dim value As Object = If(properties(fields(i)) Is Nothing, Nothing, properties(fields(i)).GetValue(item))
                        ' Only Decimal values count as numbers: an Integer or Double column is
                        ' written with Convert.ToString and gets no total.
                        If TypeOf value Is Decimal Then totals(i) += CDec(value) : numbers(i) = True
                        cells.Add(If(TypeOf value Is Decimal, CDec(value).ToString("N2"), If(TypeOf value Is Byte(), "", Convert.ToString(value))))
                    Next
                    lines.Add(String.Join(" | ", cells))
                Next
                If numbers.Contains(True) Then
                    lines.Add("Total: " & String.Join(" | ", Enumerable.Range(0, fields.Count).Select(Function(i) If(numbers(i), totals(i).ToString("N2"), ""))))
                End If
            Next
            lines.Add("")
            For Each name As String In Names("ReportParameter")
                If _parameters.ContainsKey(name) Then lines.Add(name & ": " & _parameters(name))
            Next
            Return lines
        End Function
    End Class

    Public Class ReportViewer
        Inherits Control

        Private ReadOnly _page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}
        Private _lines As New List(Of String)

        Public Event RenderingComplete As EventHandler(Of RenderingCompleteEventArgs)

        Public Sub New()
            Controls.Add(_page)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport()

        ''' <summary>
        ''' This is only stored: the text view never zooms and ignores DocumentMapWidth too, whereas
        ''' the ReportViewer applies both to the page it shows.
        ''' </summary>
        Public Property ZoomMode As ZoomMode = ZoomMode.FullPage

        Public Property DocumentMapWidth As Integer

        ''' <summary>Renders the report; RenderingComplete follows once the caller has returned.</summary>
        Public Sub RefreshReport()
            _lines = LocalReport.Render()
            _page.Text = String.Join(Environment.NewLine, _lines)
            Text = _page.Text
            Dim later As New Timer With {.Interval = 1}
            AddHandler later.Tick, Sub()
                                       later.Dispose()
                                       RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs())
                                   End Sub
            later.Start()
        End Sub

        ''' <summary>Shows the print dialog and prints what the control shows.</summary>
        Public Function PrintDialog() As DialogResult
            Using document As New PrintDocument(), dialog As New PrintDialog With {.Document = document, .UseEXDialog = True}
                document.DocumentName = If(LocalReport.DisplayName, LocalReport.ReportEmbeddedResource)
                Dim result As DialogResult = dialog.ShowDialog()
                If result <> DialogResult.OK Then Return result
                ' The lambda captures this counter, so each PrintPage call goes on from the first
                ' line the previous page didn't fit.
                Dim nextLine As Integer = 0
                AddHandler document.PrintPage,
                    Sub(sender, e)
                        ' Mono draws a printed page in points, not in the hundredths of an inch that
                        ' its bounds are given in.
                        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.ScaleTransform(0.72F, 0.72F)
                        Dim y As Single = e.MarginBounds.Top
                        ' The type is made smaller until the widest line, with a little slack, fits
                        ' between the margins; Mono's type grows in steps, so each size is measured.
                        Dim size As Single = 8.5F
                        Dim widest As Single
                        Do
                            size -= 0.5F
                            Using measure As New Font(FontFamily.GenericMonospace, size)
                                widest = _lines.Select(Function(line) e.Graphics.MeasureString(line, measure).Width).DefaultIfEmpty(0).Max() * 1.05F
                            End Using
                        Loop While widest > e.MarginBounds.Width AndAlso size > 1
                        Using font As New Font(FontFamily.GenericMonospace, size)
                            While nextLine < _lines.Count AndAlso y + font.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                                e.Graphics.DrawString(_lines(nextLine), font, Brushes.Black, e.MarginBounds.Left, y)
                                y += font.GetHeight(e.Graphics)
                                nextLine += 1
                            End While
                        End Using
                        e.HasMorePages = nextLine < _lines.Count
                    End Sub
                document.Print()
                Return result
            End Using
        End Function
    End Class
End Namespace
