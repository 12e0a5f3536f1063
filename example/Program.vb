' A short caller of telmevik.Data: records assignments of sales to collectors, withdraws one,
' saves the dataset with its schema as XML and reads it back.
Module Program

    Private Sub Print(row As CobradoresFacturasDataSet.CobradoresFacturasRow)
        Dim retiro = If(row.IsFechaRetiroNull(), "not withdrawn", "withdrawn " & row.FechaRetiro.ToString("yyyy-MM-dd"))
        Console.WriteLine("  assignment {0}: collector {1}, assigned {2:yyyy-MM-dd}, {3}", row.Id, row.CobradorId, row.FechaAsignacion, retiro)
    End Sub

    Sub Main(args As String())
        ' When no path argument is given, the file is written to and read from the working
        ' directory.
        Dim path = If(args.Length > 0, args(0), "cobradores.xml")
        Dim operador = Guid.NewGuid()
        Dim ds As New CobradoresFacturasDataSet
        Dim table = ds.CobradoresFacturas
        ' The thirteen values follow the column order, so assignment 1 is created already
        ' withdrawn on 2026-11-20 and carries its registration and modification data too.
        table.AddCobradoresFacturasRow(1, Guid.NewGuid(), 10, New Date(2026, 11, 2), operador, New Date(2026, 11, 20), operador,
                                       New Date(2026, 11, 2), operador, 1, New Date(2026, 11, 20), operador, 1)
        ' Assignments 2 and 3 are built on a new row and get only the required values, so their
        ' withdrawal and audit columns stay null until set.
        For Each assignment In {Tuple.Create(2, 10, New Date(2026, 11, 5)), Tuple.Create(3, 12, New Date(2026, 11, 9))}
            Dim row = table.NewCobradoresFacturasRow()
            row.Id = assignment.Item1 : row.VentaId = Guid.NewGuid() : row.CobradorId = assignment.Item2
            row.FechaAsignacion = assignment.Item3 : row.OperadorAsignoId = operador
            table.AddCobradoresFacturasRow(row)
        Next
        ' FindById looks the row up by its Id primary key, and setting these two columns marks
        ' assignment 3 as withdrawn.
        table.FindById(3).FechaRetiro = New Date(2026, 12, 1)
        table.FindById(3).OperadorRetiroId = operador

        Console.WriteLine("{0} assignments:", table.Count)
        For Each row As CobradoresFacturasDataSet.CobradoresFacturasRow In table
            Print(row)
        Next

        ' Writing the schema lets ReadXml into an empty dataset restore the typed columns and the
        ' key before loading rows.
        ds.WriteXml(path, XmlWriteMode.WriteSchema)
        Dim loaded As New CobradoresFacturasDataSet
        loaded.ReadXml(path)
        Console.WriteLine("Read back {0} assignments from {1}; withdrawn:", loaded.CobradoresFacturas.Count, path)
        ' Only assignments 1 and 3 are printed here, since assignment 2 was never withdrawn.
        For Each row As CobradoresFacturasDataSet.CobradoresFacturasRow In loaded.CobradoresFacturas
            If Not row.IsFechaRetiroNull() Then Print(row)
        Next
    End Sub
End Module
