' Writes two pre-sales to the XML file named by the first argument, reads it back and prints them.
Module Program
    Sub Main(args As String())
        Dim ds As New PreVentasDataSet()
        Dim ids = {Guid.NewGuid(), Guid.NewGuid()}
        ' The positional overload takes values in column order. The second row below is filled
        ' field by field and leaves CantidadAuditada and Operador_Id unset, so they stay null.
        ds.PreVentas.AddPreVentasRow(ids(0), Guid.NewGuid(), Guid.NewGuid(), 5, 4, 12.5D, New Date(2026, 12, 15, 9, 0, 0), "CAJA-1", "op-07")
        Dim second = ds.PreVentas.NewPreVentasRow()
        second.Id = ids(1)
        second.Cliente_Id = Guid.NewGuid()
        second.Titulo_Id = Guid.NewGuid()
        second.Cantidad = 1
        second.Precio = 3.99D
        second.FechaGeneracion = New Date(2026, 12, 15, 11, 45, 0)
        second.PC = "CAJA-2"
        ds.PreVentas.AddPreVentasRow(second)
        ' WriteSchema puts the schema in the file, so ReadXml restores the column types and the Id
        ' key that FindById needs.
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)

        Dim read As New PreVentasDataSet()
        read.ReadXml(args(0))
        For Each id In ids
            Dim row = read.PreVentas.FindById(id)
            Console.WriteLine("PreVenta")
            For Each column As DataColumn In read.PreVentas.Columns
                ' Null fields, such as the unset ones of the second row, print as "(null)" instead
                ' of an empty value.
                Console.WriteLine("  {0}: {1}", column.ColumnName, If(row.IsNull(column), "(null)", row(column)))
            Next
        Next
    End Sub
End Module
