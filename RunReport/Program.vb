''' <summary>
''' The start of the reports: RunReport NNN ClassName data.xml [name=value ...] loads assembly
''' ReportsNNN, creates the report class, registers the data, sets the report's public fields,
''' renders it and writes the text export to standard output.
''' </summary>
Public Module Program

    Public Function Main(ByVal args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: RunReport NNN ClassName data.xml [name=value ...]")
            Return 2
        End If
        Console.Out.Write(Run(args))
        Return 0
    End Function

    ''' <summary>
    ''' The rendered report as text. data.xml holds one element per row, named after the data
    ''' source, with one child per column. A name=value pair sets the report's public field of that
    ''' name, converted to the field's type; an Image field is loaded from the file the value names.
    ''' </summary>
    Public Function Run(ByVal args As String()) As String
        Dim reports As Assembly = Assembly.Load("Reports" & args(0))
        Dim reportType As Type = reports.GetTypes().First(Function(t) t.Name = args(1) AndAlso GetType(StiReport).IsAssignableFrom(t))
        Dim report As StiReport = CType(Activator.CreateInstance(reportType), StiReport)

        Dim data As New DataSet()
        data.ReadXml(args(2))
        report.RegData(data)

        For Each pair As String In args.Skip(3)
            Dim equals As Integer = pair.IndexOf("="c)
            Dim field As FieldInfo = reportType.GetField(pair.Substring(0, equals))
            Dim value As String = pair.Substring(equals + 1)
            If GetType(System.Drawing.Image).IsAssignableFrom(field.FieldType) Then
                field.SetValue(report, System.Drawing.Image.FromFile(value))
            Else
                field.SetValue(report, StiReport.ChangeType(value, field.FieldType, True))
            End If
        Next

        report.Render()
        Dim text As New StringWriter()
        Call New StiTxtExportService().ExportTxt(report, text)
        Return text.ToString()
    End Function

End Module
