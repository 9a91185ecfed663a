''' <summary>
''' Builds a typed dataset with two liquidation rows that share one operator Guid. It looks up the
''' first row by Id and clears its paid amount. It then writes the whole dataset as XML, prints it,
''' and reads that text into a second dataset to count the rows that came back.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New LiquidacionPersonalDataSet()
        Dim liquidaciones = ds.LiquidacionPersonal
        Dim operador = Guid.NewGuid()
        Dim marzo = liquidaciones.AddLiquidacionPersonalRow(Guid.NewGuid(), "03/2026", 1, 1500.5F, New Date(2026, 3, 31), 1500.5F, Guid.NewGuid(), Guid.NewGuid(), Date.Now, operador, "2026-04-01", operador)
        liquidaciones.AddLiquidacionPersonalRow(Guid.NewGuid(), "04/2026", 1, 1620.0F, New Date(2026, 4, 30), 0.0F, Guid.NewGuid(), Guid.NewGuid(), Date.Now, operador, "2026-05-01", operador)

        Dim found = liquidaciones.FindById(marzo.Id)
        Console.WriteLine("Found {0}: importe {1}", found.LiquidacionMesAnio, found.Importe)
        ' The row is changed before writing, so the XML and the copy read back carry the cleared
        ' value.
        found.SetImportePagadoNull()

        Dim xml As New StringWriter()
        ds.WriteXml(xml)
        Console.WriteLine(xml.ToString())

        Dim copy As New LiquidacionPersonalDataSet()
        copy.ReadXml(New StringReader(xml.ToString()))
        Console.WriteLine("Rows read back: {0}", copy.LiquidacionPersonal.Count)
    End Sub
End Module
