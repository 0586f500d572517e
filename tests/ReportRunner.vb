''' <summary>
''' What the report tests share: a report part run through RunReport's entry on its sample data
''' under tests/data/NNN, and the rendered text split into its lines.
''' </summary>
Friend Module ReportRunner
    ''' <summary>The path of a file in the part's test data folder tests/data/NNN.</summary>
    Friend Function DataPath(ByVal part As String, ByVal file As String) As String
        Return System.IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "data", part, file)
    End Function

    ''' <summary>The lines RunReport NNN ClassName data.xml [name=value ...] writes, data.xml taken from tests/data/NNN.</summary>
    Friend Function Lines(ByVal part As String, ByVal className As String, ByVal dataFile As String, ByVal ParamArray fields As String()) As String()
        Dim text As String = RunReport.Program.Run({part, className, DataPath(part, dataFile)}.Concat(fields).ToArray())
        Return text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function
End Module
