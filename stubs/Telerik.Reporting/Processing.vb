' Stand-in for the commercial report library (namespace Telerik.Reporting.Processing), which no registry here serves.
' It does the part of a report viewer that the project needs, as plain text: the report's filters, its groups and
' one tab-joined line for each section instance that has text boxes. Page sections are not written: text has no pages.

Namespace Processing

    Public Module TextProcessor

        Public Sub Process(report As Report, writer As TextWriter)
            Dim table As DataTable = If(TypeOf report.DataSource Is DataSet, CType(report.DataSource, DataSet).Tables(0), CType(report.DataSource, DataTable))
            Dim rows = table.Rows.Cast(Of DataRow)().Where(Function(row) report.Filters.All(Function(filter) Passes(filter, row))).ToList()
            WriteSection(report.Items.OfType(Of ReportHeaderSection)().FirstOrDefault(), Nothing, writer)
            WriteGroups(report, report.Items.OfType(Of DetailSection)().FirstOrDefault(), 0, rows, writer)
        End Sub

        ' Groups nest in order; each instance is tested against the group's filters on its first row.
        Private Sub WriteGroups(report As Report, detail As DetailSection, level As Integer, rows As List(Of DataRow), writer As TextWriter)
            If level = report.Groups.Count Then
                For Each row In rows
                    WriteSection(detail, row, writer)
                Next
                Return
            End If
            Dim group = report.Groups(level)
            For Each instance In rows.GroupBy(Function(row) String.Join(vbNullChar, group.Grouping.Select(Function(grouping) Convert.ToString(Evaluate(grouping.Expression, row)))))
                Dim first = instance.First()
                If group.Filters.All(Function(filter) Passes(filter, first)) Then
                    WriteSection(group.GroupHeader, first, writer)
                    WriteGroups(report, detail, level + 1, instance.ToList(), writer)
                    WriteSection(group.GroupFooter, first, writer)
                End If
            Next
        End Sub

        Private Sub WriteSection(section As SectionBase, row As DataRow, writer As TextWriter)
            If section Is Nothing Then Return
            Dim boxes = section.Items.OfType(Of TextBox)().ToList()
            If boxes.Count = 0 Then Return
            writer.WriteLine(String.Join(vbTab, boxes.Select(Function(box) Text(box, row))))
        End Sub

        Private Function Text(box As TextBox, row As DataRow) As String
            Dim value As Object = If(box.Value.StartsWith("="), Evaluate(box.Value, row), box.Value)
            Return If(String.IsNullOrEmpty(box.Format), Convert.ToString(value), String.Format(box.Format, value))
        End Function

        ' A filter value starting with "=" is an expression; any other value is literal text.
        Private Function Passes(filter As Data.Filter, row As DataRow) As Boolean
            Dim left = Evaluate(filter.Expression, row)
            If left Is DBNull.Value Then Return False
            Dim right = Convert.ChangeType(If(filter.Value.StartsWith("="), Evaluate(filter.Value, row), filter.Value), left.GetType(), CultureInfo.InvariantCulture)
            If filter.Operator = Data.FilterOperator.GreaterThan Then Return Comparer.Default.Compare(left, right) > 0
            Dim pattern = "^" & Regex.Escape(CStr(right)).Replace("%", ".*").Replace("_", ".") & "$"
            Return Regex.IsMatch(CStr(left), pattern, RegexOptions.Singleline)
        End Function

        ' An expression, with or without its "=": Fields.Name, a quoted string or a number.
        Private Function Evaluate(expression As String, row As DataRow) As Object
            Dim text = expression.TrimStart("="c).Trim()
            If text.StartsWith("Fields.") Then Return row(text.Substring("Fields.".Length))
            If text.Length >= 2 AndAlso text.StartsWith("""") AndAlso text.EndsWith("""") Then Return text.Substring(1, text.Length - 2).Replace("""""", """")
            Return Decimal.Parse(text, CultureInfo.InvariantCulture)
        End Function

    End Module

End Namespace
