''' <summary>
''' Exercises the typed supplier dataset through xUnit facts and theories. The tests cover its
''' schema and key, adding rows by the full-value overload or by NewProveedoresRow, constraint
''' failures, lookup, typed get and set with null markers, row events, ordering, cloning, and round
''' trips through XML, XmlSerializer and a binary formatter. Three shared helpers build rows:
''' AgregarCompleto fills all 29 columns from one account number, NuevoMinimo sets only the four
''' fields the table will not accept as null, and AgregarMinimo adds that row with a name. Operador
''' and Alta are shared fixed values, so expected arrays can be written in advance.
''' </summary>
Public Class ProveedoresDataSetTests
    Private Shared ReadOnly Operador As Guid = Guid.NewGuid()
    Private Shared ReadOnly Alta As New Date(2026, 3, 14, 10, 30, 15)

    ' A supplier with all 29 values, through the typed AddProveedoresRow.
    Private Shared Function AgregarCompleto(ds As ProveedoresDataSet, cuenta As Integer) As ProveedoresDataSet.ProveedoresRow
        ' Every value is derived from cuenta so rows differ and stay predictable: for cuenta 1 the
        ' discount is 12.75 + 1 = 13.75, Gto is False because 1 Mod 2 is 1, and FechaModificacion
        ' is Alta plus one day.
        Return ds.Proveedores.AddProveedoresRow(Guid.NewGuid(), cuenta, "Proveedor " & cuenta, "Calle " & cuenta, "011-" & cuenta, "15-" & cuenta, "fax " & cuenta, "Contacto " & cuenta, "30-" & cuenta & "-9", 80, 2, 3, 4, 12.75D + cuenta, "clave" & cuenta, 5, "CBU" & cuenta, 6, "web" & cuenta, "mail" & cuenta, 7, "Nota " & cuenta, cuenta Mod 2 = 0, 8, Alta, Operador, Alta.AddDays(cuenta), Operador, 9)
    End Function

    ' A new row with the required fields alone, not yet added.
    Private Shared Function NuevoMinimo(ds As ProveedoresDataSet) As ProveedoresDataSet.ProveedoresRow
        Dim row = ds.Proveedores.NewProveedoresRow()
        ' These four are the columns RefusesASupplierWithoutARequiredField nulls one at a time;
        ' leaving any of them unset makes the add fail with NoNullAllowedException.
        row.Id = Guid.NewGuid()
        row.SucursalAltaId = 1
        row.FechaAlta = Alta
        row.OperadorAltaId = Operador
        Return row
    End Function

    ' A supplier with the required fields and a name, through NewProveedoresRow and AddProveedoresRow(row).
    Private Shared Function AgregarMinimo(ds As ProveedoresDataSet, nombre As String) As ProveedoresDataSet.ProveedoresRow
        Dim row = NuevoMinimo(ds)
        row.Denominacion = nombre
        ds.Proveedores.AddProveedoresRow(row)
        Return row
    End Function

    <Fact>
    Public Sub CreatesTheTypedTableWithItsColumnsAndKey()
        Dim ds As New ProveedoresDataSet()
        Assert.Equal("ProveedoresDataSet", ds.DataSetName)
        Assert.Equal("http://tempuri.org/ProveedoresDataSet.xsd", ds.Namespace)
        ' Assert.Single also proves the dataset holds exactly one table, and Assert.Same that the
        ' typed property returns that same instance.
        Assert.Same(ds.Proveedores, Assert.Single(ds.Tables.Cast(Of DataTable)))
        Assert.Equal("Proveedores", ds.Proveedores.TableName)
        Dim esperadas = {"Id:Guid", "Cuenta:Int32", "Denominacion:String", "Domicilio:String", "Telefono:String", "Celular:String", "Fax:String", "Contacto:String", "Cuit:String", "TipoDocumento:Int32", "ProvinciaId:Int32", "LocalidadId:Int32", "CondicionCompraId:Int32", "PorcentajeDescuento:Decimal", "Password:String", "ProveerdorBcoId:Int32", "CBU:String", "GrupoProveedorId:Int32", "PaginaWeb:String", "EmailPedido:String", "Estado:Int32", "Comentarios:String", "Gto:Boolean", "SucursalAltaId:Int32", "FechaAlta:DateTime", "OperadorAltaId:Guid", "FechaModificacion:DateTime", "OperadorModificacionId:Guid", "SucursalModificacionId:Int32"}
        ' The list follows column order, which is also the parameter order of AddProveedoresRow
        ' that AgregarCompleto relies on.
        Assert.Equal(esperadas, ds.Proveedores.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName & ":" & c.DataType.Name))
        Assert.Same(ds.Proveedores.IdColumn, Assert.Single(ds.Proveedores.PrimaryKey))
        ' Index 28 is the last of the 29 columns, so this pins the typed column property to the
        ' final position.
        Assert.Same(ds.Proveedores.SucursalModificacionIdColumn, ds.Proveedores.Columns(28))
    End Sub

    <Fact>
    Public Sub AddsSuppliersWithAllValuesOrThroughNewRow()
        Dim ds As New ProveedoresDataSet()
        Dim completo = AgregarCompleto(ds, 1)
        Dim otro = AgregarCompleto(ds, 2)
        Dim minimo = AgregarMinimo(ds, "Sin datos")
        Assert.Equal(3, ds.Proveedores.Count)
        ' Comparing the whole ItemArray checks that each typed parameter lands in its own column,
        ' in order.
        Assert.Equal(New Object() {completo.Id, 1, "Proveedor 1", "Calle 1", "011-1", "15-1", "fax 1", "Contacto 1", "30-1-9", 80, 2, 3, 4, 13.75D, "clave1", 5, "CBU1", 6, "web1", "mail1", 7, "Nota 1", False, 8, Alta, Operador, Alta.AddDays(1), Operador, 9}, completo.ItemArray)
        Assert.Equal("Proveedor 2", otro.Denominacion)
        ' NuevoMinimo never sets Cuenta, so the second item is DBNull while Id and the name are
        ' present.
        Assert.Equal(New Object() {minimo.Id, DBNull.Value, "Sin datos"}, minimo.ItemArray.Take(3))
        Assert.Equal(DataRowState.Added, minimo.RowState)
    End Sub

    <Fact>
    Public Sub RefusesASecondSupplierWithTheSameId()
        Dim ds As New ProveedoresDataSet()
        Dim primero = AgregarCompleto(ds, 1)
        Dim repetido = NuevoMinimo(ds)
        repetido.Id = primero.Id
        ' Id is the primary key, so the duplicate fails with ConstraintException and the table
        ' keeps only the first row.
        Assert.Throws(Of ConstraintException)(Sub() ds.Proveedores.AddProveedoresRow(repetido))
        Assert.Equal(1, ds.Proveedores.Count)
    End Sub

    <Theory>
    <InlineData("Id")>
    <InlineData("SucursalAltaId")>
    <InlineData("FechaAlta")>
    <InlineData("OperadorAltaId")>
    Public Sub RefusesASupplierWithoutARequiredField(columna As String)
        Dim ds As New ProveedoresDataSet()
        AgregarCompleto(ds, 1)
        Dim row = NuevoMinimo(ds)
        ' The string indexer lets one theory null each required column in turn; the count check
        ' afterwards shows the rejected row was not kept.
        row(columna) = DBNull.Value
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Proveedores.AddProveedoresRow(row))
        Assert.Equal(1, ds.Proveedores.Count)
    End Sub

    <Fact>
    Public Sub FindsASupplierById()
        Dim ds As New ProveedoresDataSet()
        Dim primero = AgregarCompleto(ds, 1)
        Dim segundo = AgregarMinimo(ds, "Segundo")
        Assert.Same(primero, ds.Proveedores.FindById(primero.Id))
        Assert.Same(segundo, ds.Proveedores.FindById(segundo.Id))
        ' An unknown key yields Nothing rather than an exception.
        Assert.Null(ds.Proveedores.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub ReadsAndChangesFieldsThroughTheTypedProperties()
        Dim ds As New ProveedoresDataSet()
        Dim completo = AgregarCompleto(ds, 1)
        Dim minimo = AgregarMinimo(ds, "Sin datos")
        Dim nuevoOperador = Guid.NewGuid()
        minimo.Cuenta = 42
        minimo.Cuit = "20-12345678-3"
        minimo.PorcentajeDescuento = 7.5D
        minimo.Gto = True
        minimo.FechaModificacion = Alta.AddHours(2)
        minimo.OperadorModificacionId = nuevoOperador
        completo.Denominacion = "Cambiado"
        Assert.Equal(42, minimo.Cuenta)
        Assert.Equal("20-12345678-3", minimo.Cuit)
        Assert.Equal(7.5D, minimo.PorcentajeDescuento)
        Assert.True(minimo.Gto)
        Assert.Equal(Alta.AddHours(2), minimo.FechaModificacion)
        Assert.Equal(nuevoOperador, minimo.OperadorModificacionId)
        Assert.Equal("Cambiado", ds.Proveedores.FindById(completo.Id).Denominacion)
        Assert.Equal(Alta, minimo.FechaAlta)
        Assert.Equal(Operador, minimo.OperadorAltaId)
        Assert.Equal(1, minimo.SucursalAltaId)
    End Sub

    <Fact>
    Public Sub MarksAndReportsNullOptionalFields()
        Dim ds As New ProveedoresDataSet()
        Dim completo = AgregarCompleto(ds, 1)
        Dim minimo = AgregarMinimo(ds, "Sin datos")
        Assert.False(completo.IsCuitNull())
        Assert.True(minimo.IsCuitNull())
        ' NuevoMinimo never sets FechaModificacion, so it is null just like Cuit.
        Assert.True(minimo.IsFechaModificacionNull())
        completo.SetCuitNull()
        completo.SetSucursalModificacionIdNull()
        Assert.True(completo.IsCuitNull())
        Assert.True(completo.IsSucursalModificacionIdNull())
        ' Clearing Cuit and SucursalModificacionId leaves other columns untouched.
        Assert.False(completo.IsCuentaNull())
        ' Reading a typed property over a null value throws StrongTypingException naming the
        ' column and table, instead of returning a default.
        Dim e1 = Assert.Throws(Of StrongTypingException)(Function() completo.Cuit)
        Assert.Equal("The value for column 'Cuit' in table 'Proveedores' is DBNull.", e1.Message)
        ' For the Guid column the message names the column, and the failed cast from DBNull is
        ' kept as the inner exception.
        Dim e2 = Assert.Throws(Of StrongTypingException)(Function() minimo.OperadorModificacionId)
        Assert.Contains("'OperadorModificacionId'", e2.Message)
        Assert.IsType(Of InvalidCastException)(e2.InnerException)
    End Sub

    <Fact>
    Public Sub RemovesASupplier()
        Dim ds As New ProveedoresDataSet()
        Dim primero = AgregarCompleto(ds, 1)
        Dim segundo = AgregarCompleto(ds, 2)
        Dim id = primero.Id
        ds.Proveedores.RemoveProveedoresRow(primero)
        Assert.Null(ds.Proveedores.FindById(id))
        Assert.Same(segundo, ds.Proveedores.FindById(segundo.Id))
        Assert.Equal(1, ds.Proveedores.Count)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEventsOnAddChangeAndDelete()
        Dim ds As New ProveedoresDataSet()
        Dim vistos As New List(Of (Nombre As String, Evento As ProveedoresDataSet.ProveedoresRowChangeEvent))
        ' Each handler records its event name with the args, so the order and the row of every
        ' notification can be checked afterwards.
        AddHandler ds.Proveedores.ProveedoresRowChanging, Sub(s, e) vistos.Add(("Changing", e))
        AddHandler ds.Proveedores.ProveedoresRowChanged, Sub(s, e) vistos.Add(("Changed", e))
        AddHandler ds.Proveedores.ProveedoresRowDeleting, Sub(s, e) vistos.Add(("Deleting", e))
        AddHandler ds.Proveedores.ProveedoresRowDeleted, Sub(s, e) vistos.Add(("Deleted", e))
        Dim primero = AgregarCompleto(ds, 1)
        Dim segundo = AgregarMinimo(ds, "Segundo")
        segundo.Cuit = "20-1-1"
        primero.Delete()
        ' Each add raises Changing then Changed with action Add, the Cuit assignment on an added
        ' row raises a Change pair, and Delete raises Deleting then Deleted.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, vistos.Select(Function(v) v.Nombre & " " & v.Evento.Action.ToString()))
        ' The row in each event matches: primero for its add and delete pairs, segundo for its add
        ' and change pairs.
        Assert.Equal({primero, primero, segundo, segundo, segundo, segundo, primero, primero}, vistos.Select(Function(v) v.Evento.Row))
    End Sub

    <Fact>
    Public Sub ListsSuppliersInOrder()
        Dim ds As New ProveedoresDataSet()
        Dim filas = {AgregarCompleto(ds, 1), AgregarMinimo(ds, "Segundo"), AgregarCompleto(ds, 3)}
        Assert.Equal(3, ds.Proveedores.Count)
        ' Both positional indexing and For Each return rows in the order they were added.
        Assert.Equal(filas, Enumerable.Range(0, ds.Proveedores.Count).Select(Function(i) ds.Proveedores(i)))
        Dim recorridas As New List(Of ProveedoresDataSet.ProveedoresRow)
        For Each fila As ProveedoresDataSet.ProveedoresRow In ds.Proveedores
            recorridas.Add(fila)
        Next
        Assert.Equal(filas, recorridas)
    End Sub

    <Fact>
    Public Sub ClonesTheSchemaWithoutTheRows()
        Dim ds As New ProveedoresDataSet()
        AgregarCompleto(ds, 1)
        AgregarMinimo(ds, "Segundo")
        ' The mode is set before cloning to show that Clone carries it to the copy.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        Dim copia = Assert.IsType(Of ProveedoresDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copia.SchemaSerializationMode)
        Assert.Same(copia.Tables("Proveedores"), copia.Proveedores)
        ' Clone copies schema and key but no rows, and adding to the copy leaves the original's
        ' two rows alone.
        Assert.Equal(0, copia.Proveedores.Count)
        Assert.Equal(ds.Proveedores.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName), copia.Proveedores.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Same(copia.Proveedores.IdColumn, Assert.Single(copia.Proveedores.PrimaryKey))
        Dim fila = AgregarCompleto(copia, 5)
        Assert.Same(fila, copia.Proveedores.FindById(fila.Id))
        Assert.Equal(2, ds.Proveedores.Count)

        ' Cloning the table alone also yields the typed class, with its column properties bound to
        ' the clone's own columns rather than the source table's.
        Dim tabla = Assert.IsType(Of ProveedoresDataSet.ProveedoresDataTable)(ds.Proveedores.Clone())
        Assert.Same(tabla, tabla.CuitColumn.Table)
        Assert.Equal(0, tabla.Count)
    End Sub

    <Fact>
    Public Sub KeepsEveryValueThroughXmlWithSchema()
        Dim ds As New ProveedoresDataSet()
        AgregarCompleto(ds, 1)
        AgregarCompleto(ds, 2)
        AgregarMinimo(ds, "Sin datos")
        Dim xml As New IO.MemoryStream()
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        ' The stream is rewound after writing; otherwise ReadXml would start at its end.
        xml.Position = 0
        Dim leido As New ProveedoresDataSet()
        leido.ReadXml(xml)
        Assert.Equal(3, leido.Proveedores.Count)
        For Each fila As ProveedoresDataSet.ProveedoresRow In ds.Proveedores
            ' Whole ItemArrays are compared, so the minimal row's null optional fields must also
            ' come back null.
            Assert.Equal(fila.ItemArray, leido.Proveedores.FindById(fila.Id).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializer()
        Dim ds As New ProveedoresDataSet()
        AgregarCompleto(ds, 1)
        AgregarMinimo(ds, "Sin datos")
        ' The result is a new instance, checked here by DataSetName, row count and every value.
        Dim leido = CType(RoundTrip(ds), ProveedoresDataSet)
        Assert.Equal("ProveedoresDataSet", leido.DataSetName)
        Assert.Equal(2, leido.Proveedores.Count)
        For Each fila As ProveedoresDataSet.ProveedoresRow In ds.Proveedores
            Assert.Equal(fila.ItemArray, leido.Proveedores.FindById(fila.Id).ItemArray)
        Next

        Dim tabla As New ProveedoresDataSet.ProveedoresDataTable()
        ' Nothing is passed for the optional string columns and the table belongs to no dataset,
        ' so this checks that the table serializes by itself.
        Dim sola = tabla.AddProveedoresRow(Guid.NewGuid(), 7, "Tabla sola", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 1, 1, 1, 1, 0D, Nothing, 1, Nothing, 1, Nothing, Nothing, 1, Nothing, False, 3, Alta, Operador, Alta, Operador, 3)
        tabla.AddProveedoresRow(Guid.NewGuid(), 8, "Otra", "Calle", Nothing, Nothing, Nothing, Nothing, Nothing, 1, 1, 1, 1, 1.5D, Nothing, 1, Nothing, 1, Nothing, Nothing, 1, Nothing, True, 3, Alta, Operador, Alta, Operador, 3)
        Dim tablaLeida = Assert.IsType(Of ProveedoresDataSet.ProveedoresDataTable)(RoundTrip(tabla))
        Assert.Equal(2, tablaLeida.Count)
        Assert.Equal(sola.ItemArray, tablaLeida.FindById(sola.Id).ItemArray)
    End Sub

    ''' <summary>
    ''' Serializes into a string with an XmlSerializer built for the runtime type, then reads it
    ''' back into a new object, so a dataset and a lone table each get a matching serializer.
    ''' </summary>
    Private Shared Function RoundTrip(valor As Object) As Object
        Dim serializer As New Xml.Serialization.XmlSerializer(valor.GetType())
        Dim texto As New IO.StringWriter()
        serializer.Serialize(texto, valor)
        Return serializer.Deserialize(New IO.StringReader(texto.ToString()))
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughBinaryFormatter(modo As SchemaSerializationMode)
        Dim ds As New ProveedoresDataSet()
        ds.SchemaSerializationMode = modo
        Dim primero = AgregarCompleto(ds, 1)
        Dim segundo = AgregarMinimo(ds, "Sin datos")
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim datos As New IO.MemoryStream()
        formatter.Serialize(datos, ds)
        datos.Position = 0
        Dim leido = Assert.IsType(Of ProveedoresDataSet)(formatter.Deserialize(datos))
        Assert.Equal(2, leido.Proveedores.Count)
        Assert.Equal(primero.ItemArray, leido.Proveedores.FindById(primero.Id).ItemArray)
        Assert.True(leido.Proveedores.FindById(segundo.Id).IsCuitNull())
    End Sub

    <Fact>
    Public Sub AddsTheDataSetSchemaToASchemaSetOnce()
        Dim xs As New Xml.Schema.XmlSchemaSet()
        ' Calling twice with the same set checks that the second call does not add the dataset's
        ' namespace schema again.
        ProveedoresDataSet.GetTypedDataSetSchema(xs)
        ProveedoresDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Schemas("http://tempuri.org/ProveedoresDataSet.xsd").Count)
    End Sub
End Class
