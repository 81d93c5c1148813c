' Stand-in for the commercial report library (namespace Telerik.Reporting.Data), which no registry here serves.
' Written from the calls in the project's report files: only the types and members they use.

Namespace Data

    Public Enum FilterOperator
        GreaterThan
        [Like]
    End Enum

    Public Class Filter
        Public Sub New(expression As String, [operator] As FilterOperator, value As String)
            Me.Expression = expression
            Me.Operator = [operator]
            Me.Value = value
        End Sub

        Public Property Expression As String
        Public Property [Operator] As FilterOperator
        Public Property Value As String
    End Class

    Public Class Grouping
        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub

        Public Property Expression As String
    End Class

End Namespace
