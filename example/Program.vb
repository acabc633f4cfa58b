''' <summary>
''' Builds a MovimientosFondoDetalleDataSet with two lines under one MovimientosFondoId. It prints
''' each line with "-" for null text fields, then the column total. Finally it writes the data set
''' with its schema to the path in args(0) and reads it back.
''' </summary>
Module Program

    Sub Main(args As String())
        Dim ds As New MovimientosFondoDetalleDataSet()
        Dim lines = ds.MovimientosFondoDetalle
        Dim movimiento = Guid.NewGuid()
        lines.AddMovimientosFondoDetalleRow(Guid.NewGuid(), movimiento, 1, "A-0001", "Pago a proveedor", 1500.5D, Date.Now, Guid.NewGuid(), 10, Date.Now, Guid.NewGuid(), 10)
        Dim sinComprobante = lines.NewMovimientosFondoDetalleRow()
        sinComprobante.Id = Guid.NewGuid()
        sinComprobante.MovimientosFondoId = movimiento
        sinComprobante.ImporteDetalle = -200D
        lines.AddMovimientosFondoDetalleRow(sinComprobante)

        For Each line As MovimientosFondoDetalleDataSet.MovimientosFondoDetalleRow In lines
            Console.WriteLine("{0}  {1,-8} {2,-20} {3,10:N2}", line.Id,
                If(line.IsNumeroComprobanteNull(), "-", line.NumeroComprobante),
                If(line.IsDescripcionMovimientoNull(), "-", line.DescripcionMovimiento),
                line.ImporteDetalle)
        Next
        ' An empty filter makes Compute sum every row, so 1500.5 plus -200 prints 1,300.50.
        Console.WriteLine("Total: {0:N2}", lines.Compute("SUM(" & lines.ImporteDetalleColumn.ColumnName & ")", ""))

        ' With no command-line argument, args(0) throws IndexOutOfRangeException before any file
        ' is written.
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)
        Dim read As New MovimientosFondoDetalleDataSet()
        read.ReadXml(args(0))
        Console.WriteLine("Read {0} lines from {1}", read.MovimientosFondoDetalle.Count, args(0))
    End Sub
End Module
