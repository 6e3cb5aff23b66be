''' <summary>
''' Builds a typed data set with two rows sharing one CajaId and operator Guid, looks the first up
''' by its Id and prints two fields, then writes the whole data set to the console as XML.
''' </summary>
Module Example
    Sub Main()
        Dim ds As New TarjetasLiquidacionDataSet()
        Dim operador As Guid = Guid.NewGuid()
        Dim caja As Guid = Guid.NewGuid()
        Dim primera As Guid = Guid.NewGuid()
        ' Arguments follow the table's column order, so 1500.5 lands in Importe and the five zeros
        ' after it in Imp2 through Imp6.
        ds.TarjetasLiquidacion.AddTarjetasLiquidacionRow(primera, 1, caja, "LIQ-0001", 10, New Date(2026, 12, 1), 1500.5D, 0D, 0D, 0D, 0D, 0D, Date.Now, operador, Date.Now, operador, 1, 1)
        ds.TarjetasLiquidacion.AddTarjetasLiquidacionRow(Guid.NewGuid(), 2, caja, "LIQ-0002", 20, New Date(2026, 12, 2), 820D, 0D, 0D, 0D, 0D, 0D, Date.Now, operador, Date.Now, operador, 1, 1)

        Dim fila As TarjetasLiquidacionDataSet.TarjetasLiquidacionRow = ds.TarjetasLiquidacion.FindById(primera)
        Console.WriteLine("{0}: {1}", fila.TrjLiq, fila.Importe)

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
