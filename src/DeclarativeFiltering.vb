' Builds the report and loads its dataset table through the table adapter when the report is
' constructed.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class DeclarativeFiltering
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        Try
            Me.AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)
        Catch ex As Exception
            ' Fill errors are only logged, so construction still succeeds.
            Debug.WriteLine(ex.Message)
        End Try

    End Sub
End Class
