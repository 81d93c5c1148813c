' Builds a Telerik report that keeps only rows with ListPrice above 100 and SubCategory matching
' the Like pattern C%, then fills its dataset.
Imports Telerik.Reporting
Imports Telerik.Reporting.Data
Imports Telerik.Reporting.Drawing

Partial Public Class ProgrammaticFiltering
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

        ' Example of programatic filtering
        Dim listPriceFilter As Filter = New Filter("=Fields.ListPrice", FilterOperator.GreaterThan, "100")
        Me.Report.Filters.Add(listPriceFilter)

        Dim subCategoryFilter As Filter = New Filter("=Fields.SubCategory", FilterOperator.Like, "C%")
        Me.Report.Filters.Add(subCategoryFilter)

        Try
            Me.AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)
        Catch ex As Exception
            ' A failed fill only reaches debug output, and the constructor still returns normally.
            System.Diagnostics.Debug.WriteLine(ex.Message)
        End Try

    End Sub
End Class
