' Stand-in for the ReportViewer control of Microsoft.ReportViewer.WinForms, which no registry here
' serves. It is a plain renderer with only the members SelroZo calls: RefreshReport reads the report
' definition (.rdlc XML) and shows, one line each, the textboxes of its body with the fields they
' name filled in from the rows of the data source that the definition's data set names.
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
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Private mReportPath As String = ""
        Private mReportEmbeddedResource As String = ""

        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)

        ' As in the real control, setting the path clears the resource and the other way round:
        ' the one set last is the definition used.
        Public Property ReportPath As String
            Get
                Return mReportPath
            End Get
            Set(ByVal value As String)
                mReportPath = value
                mReportEmbeddedResource = ""
            End Set
        End Property

        Public Property ReportEmbeddedResource As String
            Get
                Return mReportEmbeddedResource
            End Get
            Set(ByVal value As String)
                mReportEmbeddedResource = value
                mReportPath = ""
            End Set
        End Property

        Private Function LoadDefinition() As XDocument
            If mReportPath <> "" Then
                Using s = IO.File.OpenRead(mReportPath)
                    Return XDocument.Load(s)
                End Using
            End If
            For Each a In AppDomain.CurrentDomain.GetAssemblies()
                If a.IsDynamic OrElse mReportEmbeddedResource = "" Then Continue For
                Dim s = a.GetManifestResourceStream(mReportEmbeddedResource)
                If s IsNot Nothing Then
                    Using s
                        Return XDocument.Load(s)
                    End Using
                End If
            Next
            Throw New InvalidOperationException("The report definition for report '" & mReportEmbeddedResource & "' has not been specified.")
        End Function

        Private Shared Function Named(ByVal x As XElement, ByVal localName As String) As Boolean
            Return x.Name.LocalName = localName
        End Function

        ''' <summary>The report as plain text: the body's textboxes in order, those inside a data
        ''' region (List, Table, Tablix, Matrix) once per row, the others with the first row.</summary>
        Friend Function Render() As String
            Dim doc = LoadDefinition()
            Dim fields As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim rows As New List(Of Object)
            Dim dataSet = doc.Descendants().FirstOrDefault(Function(x) Named(x, "DataSet"))
            If dataSet IsNot Nothing Then
                For Each f In dataSet.Descendants().Where(Function(x) Named(x, "Field"))
                    Dim dataField = f.Elements().FirstOrDefault(Function(x) Named(x, "DataField"))
                    fields(f.Attribute("Name").Value) = If(dataField Is Nothing, f.Attribute("Name").Value, dataField.Value)
                Next
                Dim dataSetName = dataSet.Attribute("Name").Value
                Dim source = DataSources.FirstOrDefault(Function(d) d.Name = dataSetName)
                If source Is Nothing Then
                    Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
                End If
                Dim value = source.Value
                If TypeOf value Is System.ComponentModel.IListSource Then value = DirectCast(value, System.ComponentModel.IListSource).GetList()
                If TypeOf value Is IEnumerable Then
                    For Each row In DirectCast(value, IEnumerable)
                        rows.Add(row)
                    Next
                ElseIf value IsNot Nothing Then
                    rows.Add(value)
                End If
            End If

            Dim text As New System.Text.StringBuilder
            Dim body = doc.Descendants().First(Function(x) Named(x, "Body"))
            Dim items = body.Elements().Where(Function(x) Named(x, "ReportItems")).SelectMany(Function(x) x.Elements())
            For Each item In items
                Dim boxes = item.DescendantsAndSelf().Where(Function(x) Named(x, "Textbox")).ToList()
                If {"List", "Table", "Tablix", "Matrix"}.Contains(item.Name.LocalName) Then
                    For Each row In rows
                        For Each box In boxes
                            text.AppendLine(BoxText(box, row, fields))
                        Next
                        text.AppendLine()
                    Next
                Else
                    For Each box In boxes
                        text.AppendLine(BoxText(box, rows.FirstOrDefault(), fields))
                    Next
                End If
            Next
            Return text.ToString()
        End Function

        ' A textbox holds one Value (2005 schema) or several in its text runs (2008 and later).
        Private Shared Function BoxText(ByVal box As XElement, ByVal row As Object, ByVal fields As Dictionary(Of String, String)) As String
            Dim text As New System.Text.StringBuilder
            For Each v In box.Descendants().Where(Function(x) Named(x, "Value"))
                text.Append(Evaluate(v.Value, row, fields))
            Next
            Return text.ToString()
        End Function

        ' Plain text, or an expression "=term & term ..." whose terms are "literals" and
        ' Fields!Name.Value; any other term is shown as written.
        Private Shared Function Evaluate(ByVal expression As String, ByVal row As Object, ByVal fields As Dictionary(Of String, String)) As String
            If Not expression.StartsWith("=") Then Return expression
            Dim terms As New List(Of String)
            Dim term As New System.Text.StringBuilder
            Dim quoted As Boolean = False
            For Each c In expression.Substring(1)
                If c = """"c Then quoted = Not quoted
                If c = "&"c AndAlso Not quoted Then
                    terms.Add(term.ToString())
                    term.Clear()
                Else
                    term.Append(c)
                End If
            Next
            terms.Add(term.ToString())

            Dim text As New System.Text.StringBuilder
            For Each t In terms.Select(Function(x) x.Trim())
                If t.StartsWith("""") AndAlso t.EndsWith("""") AndAlso t.Length >= 2 Then
                    text.Append(t.Substring(1, t.Length - 2).Replace("""""", """"))
                ElseIf t.StartsWith("Fields!", StringComparison.OrdinalIgnoreCase) AndAlso t.EndsWith(".Value", StringComparison.OrdinalIgnoreCase) Then
                    Dim name = t.Substring(7, t.Length - 13)
                    If Not fields.ContainsKey(name) Then
                        Throw New InvalidOperationException("The Value expression '" & expression & "' refers to the field '" & name & "', which the data set does not hold.")
                    End If
                    text.Append(FieldValue(row, fields(name)))
                Else
                    text.Append(t)
                End If
            Next
            Return text.ToString()
        End Function

        Private Shared Function FieldValue(ByVal row As Object, ByVal dataField As String) As String
            If row Is Nothing Then Return ""
            Dim p = System.ComponentModel.TypeDescriptor.GetProperties(row).Find(dataField, True)
            If p Is Nothing Then Return ""
            Dim value = p.GetValue(row)
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Return CompilerServices.Conversions.ToString(value)
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly mPage As New TextBox()
        Private mDisplayMode As DisplayMode = DisplayMode.Normal

        Public Sub New()
            mPage.Multiline = True
            mPage.ReadOnly = True
            mPage.WordWrap = False
            mPage.ScrollBars = ScrollBars.Both
            mPage.Dock = DockStyle.Fill
            mPage.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 10)
            Controls.Add(mPage)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport()
        ''' <summary>
        ''' These two and the zoom properties only hold values: the stub has no toolbar, so unlike
        ''' the real control no Back or Document Map button is shown or hidden.
        ''' </summary>
        Public Property ShowBackButton As Boolean = True
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent
        Public Property ZoomPercent As Integer = 100

        ''' <summary>
        ''' Only stores the mode; nothing reads it, so unlike the real control, which switches to a
        ''' print-layout view, PrintLayout changes nothing on screen.
        ''' </summary>
        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            mDisplayMode = mode
        End Sub

        Public Sub RefreshReport()
            ' Only Percent zoom has an effect here, scaling the 10-point font, so 150 gives 15
            ' points; FullPage and PageWidth leave the font as it was, where the real control fits
            ' the page to the view.
            If ZoomMode = ZoomMode.Percent Then
                mPage.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 10.0F * ZoomPercent / 100)
            End If
            Try
                ' Render runs at once on the calling thread, so the text is in place when
                ' RefreshReport returns, unlike the real control, which processes the report in
                ' the background.
                mPage.Text = LocalReport.Render()
            Catch ex As Exception
                mPage.Text = "An error occurred during local report processing." & vbCrLf & ex.Message
            End Try
            ' Under Mono a new font sets the text box back to one line's height until the next layout.
            PerformLayout()
        End Sub
    End Class

End Namespace
