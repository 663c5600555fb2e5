Imports telmevik.Data

Module Program
    Sub Main()
        Dim ds As New NotasDeVentaDataSet()
        Dim notas = ds.NotasDeVenta
        Dim operador = Guid.NewGuid()

        ' The values go in the table's column order, with Id, ComprobanteId and ClienteId first
        ' and the three operator columns last; the same operador Guid fills all three operator
        ' columns.
        Dim primera = notas.AddNotasDeVentaRow(Guid.NewGuid(), Guid.NewGuid(), "LCN-0001", Guid.NewGuid(), "Venta", "A", 3, 1542,
            "Servicio de mantenimiento", #2026-12-01#, 1000D, 210D, 1, 3, #2026-12-01#, operador, 3, #2026-12-02#, operador, operador)

        ' NewNotasDeVentaRow only builds a detached row, so it is not in the table until
        ' AddNotasDeVentaRow is called below; unset columns stay null.
        Dim segunda = notas.NewNotasDeVentaRow()
        segunda.Id = Guid.NewGuid()
        segunda.ComprobanteId = Guid.NewGuid()
        segunda.NotaVentaTipo = "Venta"
        segunda.LetraComprobante = "B"
        segunda.PuntoVenta = 3
        segunda.NumeroComprobante = 1543
        notas.AddNotasDeVentaRow(segunda)

        Dim hallada = notas.FindById(primera.Id)
        ' The format pads the numbers, so PuntoVenta 3 and NumeroComprobante 1542 print as "Nota A
        ' 0003-00001542".
        Console.WriteLine($"Nota {hallada.LetraComprobante} {hallada.PuntoVenta:0000}-{hallada.NumeroComprobante:00000000}")

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
