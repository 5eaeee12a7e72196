''' <summary>
''' Tests the typed DataSet16 with xUnit by adding rows to each of its four tables, finding them by
''' numeric key and removing them. The whole set is also round-tripped through an XML file,
''' XmlSerializer, BinaryFormatter, Copy and Clone. Filled and AssertFilled work as a pair: Filled
''' adds one row per table, and AssertFilled reads one column back from each table at key 0. Tests
''' share no state, because every test builds its own DataSet16.
''' </summary>
Public Class DataSet16Tests

    ''' <summary>
    ''' Adds exactly one row to each table, so every table's first key is expected to be 0, which
    ''' AssertFilled and the single-table tests rely on.
    ''' </summary>
    Private Shared Function Filled() As DataSet16
        Dim ds As New DataSet16()
        ds.T_Alumnos.AddT_AlumnosRow("2026", "Rosa Marte", "RNE-1", "Media", "1", "A", "Ana", "2026-03-01")
        ds.T_Entregas.AddT_EntregasRow("2026", "Rosa Marte", "Media", "1", "A", "RNE-1", "L-7", "Física Básica", "Luz Norte", "Sur", "Física", "Ana", "2026-03-02")
        ds.T_Inventario.AddT_InventarioRow("2026", "Física Básica", "Luz Norte", "Sur", "5", "Física", "L-7", "Media", "1", "A", "Ana", "2026-03-01")
        ds.T_Prestamos.AddT_PrestamosRow("2026", "Rosa Marte", "RNE-1", "Media", "1", "A", "L-7", "Física Básica", "Luz Norte", "Sur", "Física", "Ana", "2026-03-03")
        Return ds
    End Function

    ''' <summary>
    ''' Reads each table through its Find method with key 0, so it fails both when values are lost
    ''' and when key numbering does not restart at 0 in a rebuilt set.
    ''' </summary>
    Private Shared Sub AssertFilled(ByVal ds As DataSet16)
        Assert.Equal("Rosa Marte", ds.T_Alumnos.FindByNo_Registro(0).Nombre_del_Alumno)
        Assert.Equal("2026-03-02", ds.T_Entregas.FindByNo_Entrega(0).Fecha_de_Entrega)
        Assert.Equal("5", ds.T_Inventario.FindByNo_Registro(0).Cantidad)
        Assert.Equal("Física Básica", ds.T_Prestamos.FindByNo_Prestamo(0).Nombre_del_Libro)
    End Sub

    <Fact>
    Public Sub Students_AddFindEditRemoveAndTypedEvents()
        Dim t As DataSet16.T_AlumnosDataTable = New DataSet16().T_Alumnos
        Dim changed As New List(Of DataSet16.T_AlumnosRow)
        Dim deleting As New List(Of DataSet16.T_AlumnosRow)
        ' Handlers are attached before any add, so the changed list records every add in order.
        AddHandler t.T_AlumnosRowChanged, Sub(sender, e) changed.Add(e.Row)
        AddHandler t.T_AlumnosRowDeleting, Sub(sender, e) deleting.Add(e.Row)

        Dim rosa = t.AddT_AlumnosRow("2026", "Rosa Marte", "RNE-1", "Media", "1", "A", "Ana", "2026-03-01")
        Dim juan = t.AddT_AlumnosRow("2026", "Juan Sol", "RNE-2", "Media", "2", "B", "Ana", "2026-03-01")
        ' Two adds must get distinct keys from the table itself, since no key is passed to
        ' AddT_AlumnosRow.
        Assert.NotEqual(rosa.No_Registro, juan.No_Registro)
        Assert.Equal("RNE-2", t.FindByNo_Registro(juan.No_Registro).RNE_del_Alumno)
        Assert.Null(t.FindByNo_Registro(99))
        ' Each add raises RowChanged exactly once, in add order; the Curso edit below happens
        ' after this check.
        Assert.Equal({rosa, juan}, changed)

        rosa.Curso = "3"
        Assert.Equal("3", t.FindByNo_Registro(rosa.No_Registro).Curso)

        Dim number = juan.No_Registro
        ' The key is saved first because the removed row is no longer looked up through the table.
        t.RemoveT_AlumnosRow(juan)
        Assert.Null(t.FindByNo_Registro(number))
        ' Deleting fires once, with the same row object that was removed.
        Assert.Same(juan, Assert.Single(deleting))
    End Sub

    <Fact>
    Public Sub Deliveries_AddFindRemove()
        Dim t = Filled().T_Entregas
        Dim second = t.AddT_EntregasRow("2026", "Juan Sol", "Media", "2", "B", "RNE-2", "L-8", "Álgebra", "", "", "Matemática", "Ana", "2026-03-04")
        Assert.Equal("Álgebra", t.FindByNo_Entrega(second.No_Entrega).Nombre_del_Libro)
        Assert.Null(t.FindByNo_Entrega(99))
        ' Removes the row Filled created, so only the new row should remain.
        t.RemoveT_EntregasRow(t.FindByNo_Entrega(0))
        Assert.Null(t.FindByNo_Entrega(0))
        Assert.Same(second, Assert.Single(t))
    End Sub

    <Fact>
    Public Sub Inventory_AddFindRemove()
        Dim t = Filled().T_Inventario
        Dim second = t.AddT_InventarioRow("2026", "Álgebra", "", "", "3", "Matemática", "L-8", "Media", "2", "B", "Ana", "2026-03-04")
        Assert.Equal("3", t.FindByNo_Registro(second.No_Registro).Cantidad)
        Assert.Null(t.FindByNo_Registro(99))
        t.RemoveT_InventarioRow(t.FindByNo_Registro(0))
        Assert.Null(t.FindByNo_Registro(0))
        Assert.Same(second, Assert.Single(t))
    End Sub

    <Fact>
    Public Sub Loans_AddFindRemove()
        Dim t = Filled().T_Prestamos
        Dim second = t.AddT_PrestamosRow("2026", "Juan Sol", "RNE-2", "Media", "2", "B", "L-8", "Álgebra", "", "", "Matemática", "Ana", "2026-03-04")
        Assert.Equal("Juan Sol", t.FindByNo_Prestamo(second.No_Prestamo).Nombre_del_Alumno)
        Assert.Null(t.FindByNo_Prestamo(99))
        t.RemoveT_PrestamosRow(t.FindByNo_Prestamo(0))
        Assert.Null(t.FindByNo_Prestamo(0))
        Assert.Same(second, Assert.Single(t))
    End Sub

    <Fact>
    Public Sub EmptyAndWrongValues()
        Dim t As DataSet16.T_PrestamosDataTable = New DataSet16().T_Prestamos
        ' A row built with NewT_PrestamosRow and added with no values has every column null.
        Dim row = t.NewT_PrestamosRow()
        t.AddT_PrestamosRow(row)
        Assert.True(row.IsFecha_de_PrestamoNull())
        ' The test expects a typed getter on a null column to throw StrongTypingException, and the
        ' message to name the column and table.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Fecha_de_Prestamo)
        Assert.Contains("'Fecha_de_Prestamo' in table 'T_Prestamos'", ex.Message)

        row.Materia = "Física"
        row.SetMateriaNull()
        Assert.True(row.IsMateriaNull())

        ' The test expects a 256-character value to be rejected with ArgumentException on
        ' assignment.
        Assert.Throws(Of ArgumentException)(Sub() row.Materia = New String("x"c, 256))
        ' The key column is expected to be read-only after the row is added.
        Assert.Throws(Of ReadOnlyException)(Sub() row.No_Prestamo = 5)
    End Sub

    <Fact>
    Public Sub Xml_FileRoundTrip()
        Dim path = IO.Path.GetTempFileName()
        Try
            ' WriteSchema puts the schema in the file, so a fresh DataSet16 can read it back.
            Filled().WriteXml(path, XmlWriteMode.WriteSchema)
            Dim back As New DataSet16()
            back.ReadXml(path)
            AssertFilled(back)
        Finally
            ' Runs even when an assertion fails, so the temp file is always removed.
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub Xml_SerializerRoundTrip(ByVal mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' Each InlineData value runs the round trip once, covering serialization with and without
        ' the schema.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(DataSet16))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        AssertFilled(CType(serializer.Deserialize(New StringReader(text.ToString())), DataSet16))
    End Sub

    <Fact>
    Public Sub Xml_TypedSchemaAddedOnce()
        Dim xs As New XmlSchemaSet()
        DataSet16.GetTypedDataSetSchema(xs)
        ' Calling twice must leave one schema in the set, not a duplicate.
        DataSet16.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub Binary_RoundTrip(ByVal mode As SchemaSerializationMode)
        Dim ds = Filled()
        ds.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, ds)
        ' Rewinds the stream so Deserialize reads from the start rather than the end.
        stream.Position = 0
        AssertFilled(CType(formatter.Deserialize(stream), DataSet16))
    End Sub

    <Fact>
    Public Sub CopyKeepsRows_CloneKeepsSchemaOnly()
        Dim ds = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AssertFilled(CType(ds.Copy(), DataSet16))

        ' Clone is expected to keep the schema and serialization mode but no rows.
        Dim cln = CType(ds.Clone(), DataSet16)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)
        Assert.Equal(0, cln.T_Alumnos.Count)
        Dim book = cln.T_Inventario.AddT_InventarioRow("2026", "Álgebra", "", "", "3", "", "", "", "", "", "", "")
        ' A row added to the clone must be findable by its generated key, which shows the clone's
        ' key column still works.
        Assert.Same(book, cln.T_Inventario.FindByNo_Registro(book.No_Registro))
    End Sub

End Class
