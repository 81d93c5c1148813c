' Does the host's part that a report viewer does: creates the report named on the command line
' and writes it, processed, as text.
Module Program

    Function Main(args As String()) As Integer
        Dim report As Telerik.Reporting.Report
        Select Case If(args.Length > 0, args(0), "")
            Case "ProgrammaticFiltering"
                report = New FilteringDemo.ProgrammaticFiltering()
            Case "DeclarativeFiltering"
                report = New FilteringDemo.DeclarativeFiltering()
            Case Else
                Console.Error.WriteLine("usage: example ProgrammaticFiltering|DeclarativeFiltering")
                Return 2
        End Select
        Telerik.Reporting.Processing.TextProcessor.Process(report, Console.Out)
        Return 0
    End Function

End Module
