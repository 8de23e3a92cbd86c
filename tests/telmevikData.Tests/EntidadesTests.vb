''' <summary>
''' Tests the typed entity dataset: typed field access, the composite key and its constraints, null
''' handling, typed row events, and round trips through XML, XmlSerializer, BinaryFormatter, Clone
''' and Copy. Every test starts from a fresh set built by Entidades, so removals and added rows
''' never carry over between tests. Round trips are checked with IgualesA, which matches rows by key
''' rather than by position.
''' </summary>
Public Class EntidadesTests

    ''' <summary>
    ''' A fixed value lets the expected array in KeepsEntitiesWithTypedFields name FeGr exactly.
    ''' </summary>
    Private Shared ReadOnly Grabado As Date = #2026-03-04 10:30:00#

    ' Two entities: one with every field, one with only its key and name.
    Private Shared Function Entidades() As s00EntidadesDataSet
        Dim ds As New s00EntidadesDataSet()
        ds.s00Entidades.Adds00EntidadesRow(1D, 10D, "4.1.01", "Perez Juan", "San Martin 120", "4411-2233", "4411-2234", "15-5566-7788", 2D, 35D, 12.5F, Grabado, CByte(3), "ana")
        Dim fila = ds.s00Entidades.News00EntidadesRow()
        fila.EntidadTipo = 2D
        ' The id repeats the first row's 10 under another type, which is allowed because only the
        ' (type, id) pair must be unique.
        fila.Entidad_Id = 10D
        fila.cDescrip = "Gomez SA"
        ds.s00Entidades.Adds00EntidadesRow(fila)
        Return ds
    End Function

    ''' <summary>
    ''' Each expected row is found in the read set by its key, so row order there does not matter.
    ''' Comparing ItemArray also compares the null cells, so null fields must stay null after the
    ''' trip.
    ''' </summary>
    Private Shared Sub IgualesA(esperado As s00EntidadesDataSet, leido As s00EntidadesDataSet)
        Assert.Equal(esperado.s00Entidades.Count, leido.s00Entidades.Count)
        For Each fila As s00EntidadesDataSet.s00EntidadesRow In esperado.s00Entidades
            Assert.Equal(fila.ItemArray, leido.s00Entidades.FindByEntidadTipoEntidad_Id(fila.EntidadTipo, fila.Entidad_Id).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub KeepsEntitiesWithTypedFields()
        Dim tabla = Entidades().s00Entidades
        Assert.Equal(2, tabla.Count)
        Dim r = tabla(0)
        ' The literals carry the column types (Decimal, Single, Byte) because boxed values of
        ' different types are not equal. The order matches the positional parameters, so each
        ' property is shown to read its own column.
        Assert.Equal(New Object() {1D, 10D, "4.1.01", "Perez Juan", "San Martin 120", "4411-2233", "4411-2234", "15-5566-7788", 2D, 35D, 12.5F, Grabado, CByte(3), "ana"},
                     New Object() {r.EntidadTipo, r.Entidad_Id, r.Cta, r.cDescrip, r.Domicilio, r.Tel1, r.Tel2, r.Tel3, r.Provincia_Id, r.Localidad_Id, r.nMutual, r.FeGr, r.SucGr, r.OpeGr})
        Dim nombres As New List(Of String)
        For Each fila As s00EntidadesDataSet.s00EntidadesRow In tabla
            nombres.Add(fila.cDescrip)
        Next
        ' Enumeration follows insertion order.
        Assert.Equal({"Perez Juan", "Gomez SA"}, nombres)
        ' After the removal the remaining row shifts to index 0.
        tabla.Removes00EntidadesRow(r)
        Assert.Equal(1, tabla.Count)
        Assert.Equal("Gomez SA", tabla(0).cDescrip)
    End Sub

    <Fact>
    Public Sub FindsByKeyAndEnforcesIt()
        Dim tabla = Entidades().s00Entidades
        Assert.Equal("Gomez SA", tabla.FindByEntidadTipoEntidad_Id(2D, 10D).cDescrip)
        Assert.Null(tabla.FindByEntidadTipoEntidad_Id(2D, 11D))
        Dim doble = tabla.News00EntidadesRow()
        doble.EntidadTipo = 1D
        doble.Entidad_Id = 10D
        ' The pair (1, 10) already exists, so the primary key rejects it.
        Assert.Throws(Of ConstraintException)(Sub() tabla.Adds00EntidadesRow(doble))
        Dim sinClave = tabla.News00EntidadesRow()
        sinClave.EntidadTipo = 3D
        ' Entidad_Id is left unset, so a key column is null; neither failed add changes the count.
        Assert.Throws(Of NoNullAllowedException)(Sub() tabla.Adds00EntidadesRow(sinClave))
        Assert.Equal(2, tabla.Count)
    End Sub

    <Fact>
    Public Sub OptionalFieldsCanBeNull()
        Dim tabla = Entidades().s00Entidades
        Assert.True(tabla(1).IsDomicilioNull())
        ' The exception message names the column in quotes.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() tabla(1).Domicilio)
        Assert.Contains("'Domicilio'", ex.Message)
        Assert.False(tabla(0).IsnMutualNull())
        tabla(0).SetnMutualNull()
        Assert.True(tabla(0).IsnMutualNull())
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim tabla = Entidades().s00Entidades
        Dim nueva = tabla.News00EntidadesRow()
        nueva.EntidadTipo = 3D
        nueva.Entidad_Id = 1D
        Dim vistos As New List(Of String)
        ' Builds one handler per event, tagged with that event's name. Each call records the
        ' action and whether the event's row is the same instance as nueva.
        Dim anota = Function(nombre As String) New s00EntidadesDataSet.s00EntidadesRowChangeEventHandler(
            Sub(s, e) vistos.Add($"{nombre} {e.Action} {e.Row Is nueva}"))
        AddHandler tabla.s00EntidadesRowChanging, anota("Changing")
        AddHandler tabla.s00EntidadesRowChanged, anota("Changed")
        AddHandler tabla.s00EntidadesRowDeleting, anota("Deleting")
        AddHandler tabla.s00EntidadesRowDeleted, anota("Deleted")
        tabla.Adds00EntidadesRow(nueva)
        nueva.Delete()
        ' Changing fires before Changed and Deleting before Deleted, for the add and then for the
        ' delete.
        Assert.Equal({"Changing Add True", "Changed Add True", "Deleting Delete True", "Deleted Delete True"}, vistos)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim ds = Entidades()
        Dim flujo As New MemoryStream()
        ds.WriteXml(flujo, XmlWriteMode.WriteSchema)
        ' The stream must be rewound, or ReadXml would start at its end.
        flujo.Position = 0
        Dim leido As New s00EntidadesDataSet()
        leido.ReadXml(flujo)
        IgualesA(ds, leido)
        ' The embedded schema restores both key columns, not just the data.
        Assert.Equal(2, leido.s00Entidades.PrimaryKey.Length)
    End Sub

    <Fact>
    Public Sub TravelsThroughXmlSerializer()
        Dim serializador As New XmlSerializer(GetType(s00EntidadesDataSet))
        ' Both schema modes must bring back the same rows.
        For Each modo In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = Entidades()
            ds.SchemaSerializationMode = modo
            Dim texto As New StringWriter()
            serializador.Serialize(texto, ds)
            IgualesA(ds, CType(serializador.Deserialize(New StringReader(texto.ToString())), s00EntidadesDataSet))
        Next
        Dim esquemas As New XmlSchemaSet()
        ' Repeated calls, including the table-level one, add the same schema only once, so the set
        ' holds a single entry.
        s00EntidadesDataSet.GetTypedDataSetSchema(esquemas)
        s00EntidadesDataSet.GetTypedDataSetSchema(esquemas)
        s00EntidadesDataSet.s00EntidadesDataTable.GetTypedTableSchema(esquemas)
        Assert.Equal(1, esquemas.Count)
        Assert.True(esquemas.Contains("http://tempuri.org/s00EntidadesDataSet.xsd"))
    End Sub

    <Fact>
    Public Sub TravelsThroughBinaryFormatter()
        Dim ds = Entidades()
        Dim formateador As New BinaryFormatter()
        Dim flujo As New MemoryStream()
        formateador.Serialize(flujo, ds)
        ' The set and then its table are written one after the other to the same stream and must
        ' be read back in that order.
        formateador.Serialize(flujo, ds.s00Entidades)
        flujo.Position = 0
        IgualesA(ds, CType(formateador.Deserialize(flujo), s00EntidadesDataSet))
        ' A table deserialized on its own keeps its typed class and its key, so Find still works.
        Dim tabla = CType(formateador.Deserialize(flujo), s00EntidadesDataSet.s00EntidadesDataTable)
        Assert.Equal(2, tabla.Count)
        Assert.Equal("Perez Juan", tabla.FindByEntidadTipoEntidad_Id(1D, 10D).cDescrip)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesTyped()
        Dim ds = Entidades()
        ' Clone copies structure only, so it has no rows but keeps column settings such as
        ' captions.
        Dim clon = CType(ds.Clone(), s00EntidadesDataSet)
        Assert.Equal(0, clon.s00Entidades.Count)
        ' The caption differs from the column name FeGr, which shows that it was copied rather
        ' than defaulted.
        Assert.Equal("Fe Gr", clon.s00Entidades.FeGrColumn.Caption)
        Assert.Equal(ds.s00Entidades.Columns.Cast(Of DataColumn).Select(Function(c) c.Caption),
                     clon.s00Entidades.Columns.Cast(Of DataColumn).Select(Function(c) c.Caption))
        ' Copy, unlike Clone, brings the rows along too.
        IgualesA(ds, CType(ds.Copy(), s00EntidadesDataSet))
        Assert.Equal(0, CType(ds.s00Entidades.Clone(), s00EntidadesDataSet.s00EntidadesDataTable).Count)
        Dim copia = CType(ds.s00Entidades.Copy(), s00EntidadesDataSet.s00EntidadesDataTable)
        Assert.Equal("Gomez SA", copia.FindByEntidadTipoEntidad_Id(2D, 10D).cDescrip)
    End Sub
End Class
