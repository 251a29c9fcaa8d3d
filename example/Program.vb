' Example: holds two lines of one sales note, finds one by Id and writes the set as XML.
Module Program
    Sub Main()
        Dim ds As New NotasDeVentaDetalleDataSet()
        Dim notaId = Guid.NewGuid()
        Dim operadorId = Guid.NewGuid()
        Dim ahora = Date.Now
        ds.NotasDeVentaDetalle.AddNotasDeVentaDetalleRow(Guid.NewGuid(), notaId, Guid.NewGuid(), Guid.NewGuid(), 2, 0, 150D, 0, 1, ahora, operadorId, 1, ahora, operadorId)
        Dim segunda = ds.NotasDeVentaDetalle.AddNotasDeVentaDetalleRow(Guid.NewGuid(), notaId, Guid.NewGuid(), Guid.NewGuid(), 3, 1, 89.9D, 0, 1, ahora, operadorId, 1, ahora, operadorId)

        Dim linea = ds.NotasDeVentaDetalle.FindById(segunda.Id)
        Console.WriteLine("Linea {0}: cantidad propia {1}, precio {2}", linea.Id, linea.CantidadPropia, linea.Precio)
        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub
End Module
