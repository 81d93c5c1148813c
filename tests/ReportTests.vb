' The reports as the example host joins them: created by their own constructors, processed by the report library.
<Collection("Database")>
Public Class ReportTests

    ''' <summary>
    ''' Each expected detail line is a product and its price joined by a tab, with the price shown
    ''' to two decimals (1899 gives "1899.00"). Every product here costs over 100 and sits in a
    ''' subcategory starting with C, listed in the order of its category and subcategory groups.
    ''' </summary>
    Private Shared ReadOnly FilteredProducts As String() = {
        "Cargo-200 Black" & vbTab & "1899.00",
        "Cargo-300 Blue" & vbTab & "2299.50",
        "HL Crankset" & vbTab & "404.99",
        "LL Crankset" & vbTab & "175.49",
        "ML Crankset" & vbTab & "256.49"}

    ''' <summary>
    ''' The five tab-joined values of the report header's text boxes.
    ''' </summary>
    Private Const ReportHeader As String = "Filtering" & vbTab & "Category" & vbTab & "SubCategory" & vbTab & "Product" & vbTab & "ListPrice"

    Private Shared Function Process(report As Telerik.Reporting.Report) As String()
        Dim writer As New StringWriter()
        Telerik.Reporting.Processing.TextProcessor.Process(report, writer)
        ' Each written line ends with a newline, so RemoveEmptyEntries drops the empty string
        ' after the last one.
        Return writer.ToString().Split(Environment.NewLine, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ' A detail line holds the product and its price; headers hold one value, the report header five.
    Private Shared Function DetailLines(lines As String()) As String()
        Return lines.Where(Function(line) line.Split(vbTab).Length = 2).ToArray()
    End Function

    <Fact>
    Public Sub ProgrammaticFiltering_ListsProductsOver100InCSubcategoriesUnderTheirHeaders()
        Dim lines = Process(New ProgrammaticFiltering())

        ' The lines run: report header, then for each group the category line and the subcategory
        ' line, then that group's products. No footer lines appear between groups.
        Assert.Equal({ReportHeader,
                      "Bikes", "Cargo Bikes", FilteredProducts(0), FilteredProducts(1),
                      "Components", "Cranksets", FilteredProducts(2), FilteredProducts(3), FilteredProducts(4)}, lines)
    End Sub

    <Fact>
    Public Sub DeclarativeFiltering_ListsTheSameProducts()
        Dim lines = Process(New DeclarativeFiltering())

        Assert.Equal(ReportHeader, lines(0))
        Assert.Equal(FilteredProducts, DetailLines(lines))
        ' DoesNotContain on a string array compares whole lines, so this checks that no line reads
        ' exactly "Brakes".
        Assert.DoesNotContain("Brakes", lines)
    End Sub

    <Fact>
    Public Sub FailedFill_BothReportsProcessToTheirHeaderAlone()
        Dim setting = Environment.GetEnvironmentVariable("ADVENTUREWORKS_CONNECTION")
        ' Nothing listens on port 1, so the fill fails. Both reports must then still process, with
        ' empty data giving the report header alone. The Database collection keeps the other tests
        ' in that collection from running alongside this change to the process environment.
        Environment.SetEnvironmentVariable("ADVENTUREWORKS_CONNECTION", "Host=localhost;Port=1;Database=AdventureWorks;Username=postgres;Password=postgres")
        Try
            Assert.Equal({ReportHeader}, Process(New ProgrammaticFiltering()))
            Assert.Equal({ReportHeader}, Process(New DeclarativeFiltering()))
        Finally
            ' Finally restores the setting even when an assertion fails. If the setting was unset,
            ' passing Nothing removes the variable again.
            Environment.SetEnvironmentVariable("ADVENTUREWORKS_CONNECTION", setting)
        End Try
    End Sub

End Class
