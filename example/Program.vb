''' <summary>
''' Builds an in-memory typed supplier dataset and exercises it end to end. It adds one row through
''' the 29-value AddProveedoresRow and another through NewProveedoresRow, with only Id, name and the
''' three creation fields set. It then looks the first row up by key and writes the whole set to XML
''' with its schema. Next it reads that XML into a fresh dataset, and finally it removes the second
''' row. Counts are printed at each stage.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New ProveedoresDataSet()
        Dim operador As Guid = Guid.NewGuid()

        Dim primero = ds.Proveedores.AddProveedoresRow(Guid.NewGuid(), 1001, "Ferreteria Norte SA", "Av. Belgrano 120", "011-4000-1000", "11-5000-1000", "011-4000-1001", "Ana Gomez", "30-71234567-8", 80, 1, 10, 2, 5.5D, "clave", 3, "0110000000000000000001", 4, "www.ferreterianorte.com.ar", "pedidos@ferreterianorte.com.ar", 1, "Entrega martes", True, 1, Date.Today, operador, Date.Today, operador, 1)

        Dim segundo = ds.Proveedores.NewProveedoresRow()
        segundo.Id = Guid.NewGuid()
        segundo.Denominacion = "Papelera Sur SRL"
        segundo.SucursalAltaId = 2
        segundo.FechaAlta = Date.Today
        segundo.OperadorAltaId = operador
        ds.Proveedores.AddProveedoresRow(segundo)
        Console.WriteLine("Added {0} suppliers.", ds.Proveedores.Count)

        Dim encontrado = ds.Proveedores.FindById(primero.Id)
        Console.WriteLine("Found by Id: {0}, account {1}, CUIT {2}, discount {3}%.", encontrado.Denominacion, encontrado.Cuenta, encontrado.Cuit, encontrado.PorcentajeDescuento)
        Console.WriteLine("{0} has no CUIT: {1}.", segundo.Denominacion, segundo.IsCuitNull())

        Dim xml As New IO.MemoryStream()
        ds.WriteXml(xml, Data.XmlWriteMode.WriteSchema)
        ' The stream must be rewound after writing, or ReadXml would start at its end and find
        ' nothing.
        xml.Position = 0
        Dim leido As New ProveedoresDataSet()
        leido.ReadXml(xml)
        Console.WriteLine("Read back from XML: {0} suppliers.", leido.Proveedores.Count)

        ' The name is taken while the row is still in the table, before removal detaches it.
        Dim nombre As String = segundo.Denominacion
        ds.Proveedores.RemoveProveedoresRow(segundo)
        Console.WriteLine("After removing {0}: {1} supplier(s).", nombre, ds.Proveedores.Count)
    End Sub
End Module
