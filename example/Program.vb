' A caller of the data layer: one client for each name given, then the dataset as XML with its schema.
Module Program
    Sub Main(args As String())
        Dim ds As New ClientesDataSet()
        For i As Integer = 0 To args.Length - 1
            Dim row As ClientesDataSet.ClientesRow = ds.Clientes.NewClientesRow()
            row.Id = Guid.NewGuid()
            row.Cuenta = i + 1
            row.Denominacion = args(i)
            row.Activo = True
            ds.Clientes.AddClientesRow(row)
        Next
        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub
End Module
