''' <summary>
''' Fills a RecibosDetalleDataSet with two lines of one recibo, one given every value and one given
''' only Id, ReciboId and Importe, then prints the first line's Importe found by Id and the whole
''' dataset as XML.
''' </summary>
Module Program

    Sub Main()
        Dim recibo As Guid = Guid.NewGuid()
        Dim operador As Guid = Guid.NewGuid()
        Dim primera As Guid = Guid.NewGuid()
        Dim ds As New RecibosDetalleDataSet()
        ds.RecibosDetalle.AddRecibosDetalleRow(primera, recibo, Guid.NewGuid(), 1500D, operador, Date.Now, 1, Date.Now, 1, operador)
        Dim segunda As RecibosDetalleDataSet.RecibosDetalleRow = ds.RecibosDetalle.NewRecibosDetalleRow()
        segunda.Id = Guid.NewGuid()
        segunda.ReciboId = recibo
        segunda.Importe = 250.75D
        ds.RecibosDetalle.AddRecibosDetalleRow(segunda)

        Console.WriteLine("Importe of line " & primera.ToString() & ": " & ds.RecibosDetalle.FindById(primera).Importe.ToString())
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
