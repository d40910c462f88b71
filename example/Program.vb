' A caller of the library: records two movements, finds one, saves the dataset with its schema
' to an XML file and reads the file back into a new dataset.
Module Program

    Sub Main(args As String())
        ' The first command-line argument, when given, names the XML file; otherwise the file goes
        ' in the working directory.
        Dim path = If(args.Length > 0, args(0), "movimientos.xml")
        Dim ds As New TitulosMovimientoDataSet()
        Dim movimientos = ds.TitulosMovimiento
        Dim titulo = Guid.NewGuid()

        ' The positional overload takes every column after Id, and the table assigns Id itself; as
        ' the first row added it gets -1.
        movimientos.AddTitulosMovimientoRow(titulo, 1, Guid.NewGuid(), 1, Date.Today, 0, 0, 10, 5, 0, 0,
                                            Environment.MachineName, Date.Now, 1, Guid.NewGuid(), Date.Now, 1, Guid.NewGuid())
        ' A row filled field by field needs only TituloId and CntMinPr to be accepted; PC stays
        ' null here.
        Dim row = movimientos.NewTitulosMovimientoRow()
        row.TituloId = titulo
        row.Fecha = Date.Today
        row.CntAntPr = 10
        row.CntMinPr = 4
        movimientos.AddTitulosMovimientoRow(row)

        ' Ids count down from -1, so -1 is the first row above; an unknown Id would leave found as
        ' Nothing and the next line would fail.
        Dim found = movimientos.FindById(-1)
        Console.WriteLine("Movimiento {0}: CntAntPr={1} CntAntCn={2} CntAddPr={3} CntAddCn={4} CntMinPr={5} CntMinCn={6}",
                          found.Id, found.CntAntPr, found.CntAntCn, found.CntAddPr, found.CntAddCn, found.CntMinPr, found.CntMinCn)

        ' Writing the schema with the data lets ReadXml rebuild the rows with their column types.
        ds.WriteXml(path, XmlWriteMode.WriteSchema)
        Dim read As New TitulosMovimientoDataSet()
        read.ReadXml(path)
        Console.WriteLine("Read back from {0}:", path)
        For Each movimiento As TitulosMovimientoDataSet.TitulosMovimientoRow In read.TitulosMovimiento
            ' The second row never set PC, and reading it directly throws, so IsPCNull is checked
            ' first.
            Console.WriteLine("  Id={0} TituloId={1} Fecha={2:yyyy-MM-dd} CntMinPr={3} PC={4}", movimiento.Id, movimiento.TituloId,
                              movimiento.Fecha, movimiento.CntMinPr, If(movimiento.IsPCNull(), "(none)", movimiento.PC))
        Next
    End Sub

End Module
