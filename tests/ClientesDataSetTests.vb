''' <summary>
''' Tests the typed dataset around a single Clientes table: its schema, adding rows under key
''' constraints, lookup by key, typed access to null fields, row events, cloning and copying, and
''' round trips through XML files, XmlSerializer and BinaryFormatter. Each test builds its own
''' dataset, so no state carries between tests. Most rows come from the AddClient helper, which
''' fills only three columns. Round trips are judged by comparing GetXml of the source against the
''' result, which checks the data and not just the row count.
''' </summary>
Public Class ClientesDataSetTests

    ''' <summary>
    ''' Sets only Id, Cuenta and Denominacion, with a fresh Guid so the primary key never collides;
    ''' the other columns stay null. It returns the row so tests can check identity or read the
    ''' generated Id.
    ''' </summary>
    Private Shared Function AddClient(ds As ClientesDataSet, cuenta As Integer, nombre As String) As ClientesDataSet.ClientesRow
        Dim row As ClientesDataSet.ClientesRow = ds.Clientes.NewClientesRow()
        row.Id = Guid.NewGuid()
        row.Cuenta = cuenta
        row.Denominacion = nombre
        ds.Clientes.AddClientesRow(row)
        Return row
    End Function

    <Fact>
    Public Sub NewDataSetHasTheClientesTable()
        Dim ds As New ClientesDataSet()
        Dim t As ClientesDataSet.ClientesDataTable = ds.Clientes
        Assert.Same(t, ds.Tables("Clientes"))
        ' The 36 columns match the 36 positional values that AddClientesRow takes in the next
        ' test.
        Assert.Equal(36, t.Columns.Count)
        Assert.Equal(GetType(Guid), t.IdColumn.DataType)
        Assert.Equal(GetType(Integer), t.CuentaColumn.DataType)
        Assert.Equal(GetType(String), t.DenominacionColumn.DataType)
        Assert.Equal(GetType(Single), t.RecargoColumn.DataType)
        Assert.Equal(GetType(Date), t.FechaNacimientoColumn.DataType)
        Assert.Equal(GetType(Boolean), t.AceptaConsigColumn.DataType)
        Assert.Equal(GetType(Guid), t.OperadorModificacionIdColumn.DataType)
        ' The key is Id alone, so uniqueness applies to that column only.
        Assert.Equal({t.IdColumn}, t.PrimaryKey)
        Assert.False(t.IdColumn.AllowDBNull)
        ' A multiword column name becomes a caption with spaces between the words, while a
        ' single-word name such as Cuenta keeps its caption unchanged.
        Assert.Equal("Sucursal Id", t.SucursalIdColumn.Caption)
        Assert.Equal("Sucursal Modificacion Id", t.SucursalModificacionIdColumn.Caption)
        Assert.Equal("Cuenta", t.CuentaColumn.Caption)
        Assert.Equal("http://tempuri.org/ClientesDataSet.xsd", ds.Namespace)
    End Sub

    <Fact>
    Public Sub AddClientsAndRefuseBadKeys()
        Dim ds As New ClientesDataSet()
        Dim id As Guid = Guid.NewGuid()
        Dim operador As Guid = Guid.NewGuid()
        Dim alta As New Date(2020, 5, 1)
        ' Values go in column order, one per column, 36 in all. The second value is not Cuenta:
        ' Cuenta is the third, so the assert below expects 100. Recargo is the 29th value,
        ' OperadorAltaId the 32nd, and SucursalModificacionId is last.
        Dim full As ClientesDataSet.ClientesRow = ds.Clientes.AddClientesRow(id, 1, 100, "Perez SA", "Calle 1", "Calle 2", "111", "222", "333", "20-1-3", "a@b.c",
            4, 5, 6, 7, New Date(1980, 1, 2), True, 8, 9, 10, "Juan", 11, 12, 13, True, "img", "nada", False, 2.5F, True,
            alta, operador, 14, alta.AddDays(1), Guid.Empty, 15)
        Assert.Equal(100, full.Cuenta)
        Assert.Equal("Calle 2", full.DomicilioDoc)
        Assert.Equal(13, full.EstadoClienteId)
        Assert.Equal(2.5F, full.Recargo)
        Assert.Equal(operador, full.OperadorAltaId)
        Assert.Equal(15, full.SucursalModificacionId)
        AddClient(ds, 2, "Gomez Hnos")
        Assert.Equal(2, ds.Clientes.Count)

        ' Only Id is set, and it copies an existing key, so the add fails on the unique primary
        ' key.
        Dim dup As ClientesDataSet.ClientesRow = ds.Clientes.NewClientesRow()
        dup.Id = id
        Assert.Throws(Of ConstraintException)(Sub() ds.Clientes.AddClientesRow(dup))
        ' A fresh row leaves Id unset, and Id does not allow null, so the add is refused.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Clientes.AddClientesRow(ds.Clientes.NewClientesRow()))
        ' Both refused adds leave the table unchanged at two rows.
        Assert.Equal(2, ds.Clientes.Count)
    End Sub

    <Fact>
    Public Sub FindByIdGivesTheClientOrNothing()
        Dim ds As New ClientesDataSet()
        AddClient(ds, 1, "Perez SA")
        Dim gomez As ClientesDataSet.ClientesRow = AddClient(ds, 2, "Gomez Hnos")
        ' The lookup returns the stored row instance itself, not a copy with equal values.
        Assert.Same(gomez, ds.Clientes.FindById(gomez.Id))
        ' An unknown key returns Nothing rather than throwing.
        Assert.Null(ds.Clientes.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub FieldsReadBackAndNullsAreTyped()
        Dim ds As New ClientesDataSet()
        Dim row As ClientesDataSet.ClientesRow = AddClient(ds, 7, "Perez SA")
        row.FechaNacimiento = New Date(1975, 3, 4)
        row.AceptaConsig = True
        row.Recargo = 1.5F
        Assert.Equal(New Date(1975, 3, 4), row.FechaNacimiento)
        Assert.True(row.AceptaConsig)
        Assert.Equal(1.5F, row.Recargo)
        Assert.False(row.IsRecargoNull())

        ' The typed setter for nulls is the only way to null a value-typed column, since Recargo
        ' is a Single.
        row.SetRecargoNull()
        Assert.True(row.IsRecargoNull())
        ' Mail was never set by AddClient, so it is null without any explicit call.
        Assert.True(row.IsMailNull())
        ' Reading a null column through its typed property throws, and the message quotes the
        ' column name. Callers must check the Is...Null method first.
        Assert.Contains("'Recargo'", Assert.Throws(Of StrongTypingException)(Function() row.Recargo).Message)
        Assert.Contains("'Mail'", Assert.Throws(Of StrongTypingException)(Function() row.Mail).Message)
    End Sub

    <Fact>
    Public Sub ListGivesTheClientsInOrder()
        Dim ds As New ClientesDataSet()
        Dim names As String() = {"Perez SA", "Gomez Hnos", "Lopez SRL"}
        For i As Integer = 0 To names.Length - 1
            AddClient(ds, i + 1, names(i))
        Next
        Assert.Equal(3, ds.Clientes.Count)
        ' The positional indexer follows insertion order, so index 1 is the second client added.
        Assert.Equal("Gomez Hnos", ds.Clientes(1).Denominacion)
        Dim seen As New List(Of String)
        For Each row As ClientesDataSet.ClientesRow In ds.Clientes
            seen.Add(row.Denominacion)
        Next
        Assert.Equal(names, seen)
    End Sub

    <Fact>
    Public Sub RemoveTakesTheClientOut()
        Dim ds As New ClientesDataSet()
        Dim perez As ClientesDataSet.ClientesRow = AddClient(ds, 1, "Perez SA")
        Dim id As Guid = perez.Id
        AddClient(ds, 2, "Gomez Hnos")
        ' The row is removed at once: the count drops and the key lookup no longer finds it.
        ds.Clientes.RemoveClientesRow(perez)
        Assert.Equal(1, ds.Clientes.Count)
        Assert.Null(ds.Clientes.FindById(id))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim ds As New ClientesDataSet()
        Dim seen As New List(Of (String, DataRowAction, ClientesDataSet.ClientesRow))
        AddHandler ds.Clientes.ClientesRowChanging, Sub(s, e) seen.Add(("Changing", e.Action, e.Row))
        AddHandler ds.Clientes.ClientesRowChanged, Sub(s, e) seen.Add(("Changed", e.Action, e.Row))
        AddHandler ds.Clientes.ClientesRowDeleting, Sub(s, e) seen.Add(("Deleting", e.Action, e.Row))
        AddHandler ds.Clientes.ClientesRowDeleted, Sub(s, e) seen.Add(("Deleted", e.Action, e.Row))

        Dim row As ClientesDataSet.ClientesRow = AddClient(ds, 1, "Perez SA")
        row.Denominacion = "Perez e Hijos SA"
        row.Delete()

        ' Each operation raises its before and after events as a pair, in that order, and every
        ' handler receives the same typed row. A single property assignment outside an edit block
        ' counts as one Change.
        Assert.Equal({("Changing", DataRowAction.Add, row), ("Changed", DataRowAction.Add, row),
                      ("Changing", DataRowAction.Change, row), ("Changed", DataRowAction.Change, row),
                      ("Deleting", DataRowAction.Delete, row), ("Deleted", DataRowAction.Delete, row)}, seen)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesAreTyped()
        Dim ds As New ClientesDataSet()
        AddClient(ds, 1, "Perez SA")
        AddClient(ds, 2, "Gomez Hnos")

        ' Clone copies only the schema, yet it must still return the typed class with its Clientes
        ' table wired up.
        Dim clone As ClientesDataSet = Assert.IsType(Of ClientesDataSet)(ds.Clone())
        Assert.NotNull(clone.Clientes)
        Assert.Equal(0, clone.Clientes.Count)
        ' Copy adds the rows, and equal GetXml output shows the values came across unchanged.
        Dim copy As ClientesDataSet = Assert.IsType(Of ClientesDataSet)(ds.Copy())
        Assert.Equal(2, copy.Clientes.Count)
        Assert.Equal(ds.GetXml(), copy.GetXml())

        ' At table level, Clone and Copy must also keep the typed class, so the column accessors
        ' work on the new instance.
        Dim tableClone As ClientesDataSet.ClientesDataTable = Assert.IsType(Of ClientesDataSet.ClientesDataTable)(ds.Clientes.Clone())
        Assert.NotNull(tableClone.IdColumn)
        Assert.Equal(0, tableClone.Count)
        Dim tableCopy As ClientesDataSet.ClientesDataTable = Assert.IsType(Of ClientesDataSet.ClientesDataTable)(ds.Clientes.Copy())
        Assert.NotNull(tableCopy.SucursalModificacionIdColumn)
        Assert.Equal("Gomez Hnos", tableCopy(1).Denominacion)
    End Sub

    <Fact>
    Public Sub XmlFileRoundTrip()
        Dim ds As New ClientesDataSet()
        AddClient(ds, 1, "Perez SA")
        AddClient(ds, 2, "Gomez Hnos")
        ' The Finally block deletes the temp file even when an assert fails.
        Dim path As String = IO.Path.GetTempFileName()
        Try
            ' The schema is written inline with the data, and ReadXml then loads it into a dataset
            ' that already has the typed schema.
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim read As New ClientesDataSet()
            read.ReadXml(path)
            Assert.Equal(2, read.Clientes.Count)
            Assert.Equal(ds.GetXml(), read.GetXml())
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTrip(mode As SchemaSerializationMode)
        Dim ds As New ClientesDataSet()
        ' The mode decides whether the schema travels with the data. Both cases must rebuild a
        ' typed dataset with the same rows.
        ds.SchemaSerializationMode = mode
        AddClient(ds, 1, "Perez SA")
        AddClient(ds, 2, "Gomez Hnos")
        Dim serializer As New XmlSerializer(GetType(ClientesDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Dim copy As ClientesDataSet = Assert.IsType(Of ClientesDataSet)(serializer.Deserialize(New StringReader(text.ToString())))
        Assert.Equal(2, copy.Clientes.Count)
        Assert.Equal(ds.GetXml(), copy.GetXml())
    End Sub

    <Fact>
    Public Sub TypedSchemaIsAddedOnce()
        Dim schemas As New XmlSchemaSet()
        ' The first call adds the dataset's schema to the set, and a second call returns a schema
        ' without adding another, so the count stays 1.
        Assert.NotNull(ClientesDataSet.GetTypedDataSetSchema(schemas))
        Assert.Equal(1, schemas.Count)
        Assert.NotNull(ClientesDataSet.GetTypedDataSetSchema(schemas))
        Assert.Equal(1, schemas.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTrip(mode As SchemaSerializationMode)
        Dim ds As New ClientesDataSet()
        ds.SchemaSerializationMode = mode
        AddClient(ds, 1, "Perez SA")
        AddClient(ds, 2, "Gomez Hnos")
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Serialize leaves the stream at its end, so it is rewound before Deserialize reads from
        ' the start.
        stream.Position = 0
        Dim copy As ClientesDataSet = Assert.IsType(Of ClientesDataSet)(formatter.Deserialize(stream))
        Assert.Equal(2, copy.Clientes.Count)
        Assert.Equal(ds.GetXml(), copy.GetXml())
#Enable Warning SYSLIB0011
    End Sub
End Class
