Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports telmevik.Data
Imports Xunit

Public Class MutualesMovimientosDataSetTests

    ''' <summary>
    ''' Fixed keys let the tests find rows with FindByID and compare enumeration order without
    ''' depending on random values.
    ''' </summary>
    Private Shared ReadOnly FirstId As New Guid("11111111-1111-1111-1111-111111111111")
    Private Shared ReadOnly SecondId As New Guid("22222222-2222-2222-2222-222222222222")

    ''' <summary>
    ''' Returns a set with one fully populated row and one row with only the required columns set.
    ''' Tests can then check both the non-null and the null paths of each optional column.
    ''' </summary>
    Private Shared Function NewSetWithTwoRows() As MutualesMovimientosDataSet
        Dim ds As New MutualesMovimientosDataSet()
        ' This row is added through the positional overload. Index 0 holds it, and its first date
        ' argument is read back later as Fecha.
        ds.MutualesMovimientos.AddMutualesMovimientosRow(FirstId, 7, Guid.NewGuid(), 150.25D, Guid.NewGuid(),
            New Date(2026, 3, 1), New Date(2026, 3, 2), Guid.NewGuid(), New Date(2026, 3, 3), Guid.NewGuid())
        ' This row is filled through typed setters and leaves all six optional columns null.
        Dim row = ds.MutualesMovimientos.NewMutualesMovimientosRow()
        row.ID = SecondId
        row.MutualId = 9
        row.CajaMovimientoId = Guid.NewGuid()
        row.Importe = -40D
        ds.MutualesMovimientos.AddMutualesMovimientosRow(row)
        Return ds
    End Function

    ''' <summary>
    ''' Rows are matched by primary key rather than by position, so a round trip that reorders rows
    ''' still passes. Comparing ItemArray checks every column, including DBNull entries in the
    ''' sparse row. IsType proves the deserializer produced the typed class and not a plain DataSet.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As MutualesMovimientosDataSet, actual As MutualesMovimientosDataSet)
        Assert.IsType(Of MutualesMovimientosDataSet)(actual)
        Assert.Equal(expected.MutualesMovimientos.Count, actual.MutualesMovimientos.Count)
        For Each row As MutualesMovimientosDataSet.MutualesMovimientosRow In expected.MutualesMovimientos
            Dim copy = actual.MutualesMovimientos.FindByID(row.ID)
            Assert.NotNull(copy)
            Assert.Equal(row.ItemArray, copy.ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub NewSetHoldsTheTypedTable()
        Dim table = New MutualesMovimientosDataSet().MutualesMovimientos
        Assert.Equal("MutualesMovimientos", table.TableName)
        Assert.Equal(10, table.Columns.Count)
        Assert.Equal(GetType(Guid), table.IDColumn.DataType)
        Assert.Equal(GetType(Integer), table.MutualIdColumn.DataType)
        Assert.Equal(GetType(Decimal), table.ImporteColumn.DataType)
        Assert.Equal(GetType(Date), table.FechaColumn.DataType)
        Assert.True(table.IDColumn.Unique)
        Assert.Equal({table.IDColumn}, table.PrimaryKey)
        ' These four columns reject DBNull, which is why RowsBreakingTheSchemaAreRefused expects
        ' NoNullAllowedException when MutualId is left unset.
        For Each required In {table.IDColumn, table.MutualIdColumn, table.CajaMovimientoIdColumn, table.ImporteColumn}
            Assert.False(required.AllowDBNull, required.ColumnName)
        Next
        ' Only one optional column is checked here. OptionalColumnsCanBeNull proves the other five
        ' accept null.
        Assert.True(table.LiquidacionMutualesIdColumn.AllowDBNull)
    End Sub

    <Fact>
    Public Sub RowsAreAddedInBothFormsAndReadBack()
        Dim table = NewSetWithTwoRows().MutualesMovimientos
        Assert.Equal(2, table.Count)
        ' Indexing follows insertion order: row 0 came from the positional overload and row 1 from
        ' NewMutualesMovimientosRow.
        Assert.Equal(FirstId, table(0).ID)
        Assert.Equal(7, table(0).MutualId)
        Assert.Equal(150.25D, table(0).Importe)
        Assert.Equal(New Date(2026, 3, 1), table(0).Fecha)
        Assert.Equal(-40D, table(1).Importe)
        Dim ids As New List(Of Guid)
        ' Enumerating the typed table yields typed rows in the same insertion order as the
        ' indexer.
        For Each row As MutualesMovimientosDataSet.MutualesMovimientosRow In table
            ids.Add(row.ID)
        Next
        Assert.Equal({FirstId, SecondId}, ids)
    End Sub

    <Fact>
    Public Sub RowsBreakingTheSchemaAreRefused()
        Dim table = NewSetWithTwoRows().MutualesMovimientos
        ' MutualId is never assigned, so this row breaks the non-null rule.
        Dim noMutual = table.NewMutualesMovimientosRow()
        noMutual.ID = Guid.NewGuid()
        noMutual.CajaMovimientoId = Guid.NewGuid()
        noMutual.Importe = 1D
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddMutualesMovimientosRow(noMutual))
        ' Reusing FirstId breaks the unique primary key and raises ConstraintException rather than
        ' a null error.
        Assert.Throws(Of ConstraintException)(Sub() table.AddMutualesMovimientosRow(FirstId, 1, Guid.NewGuid(), 1D,
            Guid.NewGuid(), Date.Today, Date.Today, Guid.NewGuid(), Date.Today, Guid.NewGuid()))
        ' Neither rejected add leaves a partial row behind.
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub FindByIDReturnsTheRowOrNothing()
        Dim table = NewSetWithTwoRows().MutualesMovimientos
        ' FindByID returns the very row instance held by the table, and it returns Nothing for an
        ' unknown key instead of throwing.
        Assert.Same(table(1), table.FindByID(SecondId))
        Assert.Null(table.FindByID(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub OptionalColumnsCanBeNull()
        Dim table = NewSetWithTwoRows().MutualesMovimientos
        Dim full = table(0)
        Dim empty = table(1)
        ' Each tuple bundles one optional column's name with its typed null check, null setter and
        ' getter. One loop can then cover all six columns.
        Dim columns As New List(Of (Name As String, IsNull As Func(Of MutualesMovimientosDataSet.MutualesMovimientosRow, Boolean), SetNull As Action(Of MutualesMovimientosDataSet.MutualesMovimientosRow), Read As Func(Of MutualesMovimientosDataSet.MutualesMovimientosRow, Object))) From {
            ("LiquidacionMutualesId", Function(r) r.IsLiquidacionMutualesIdNull(), Sub(r) r.SetLiquidacionMutualesIdNull(), Function(r) r.LiquidacionMutualesId),
            ("Fecha", Function(r) r.IsFechaNull(), Sub(r) r.SetFechaNull(), Function(r) r.Fecha),
            ("FechaAlta", Function(r) r.IsFechaAltaNull(), Sub(r) r.SetFechaAltaNull(), Function(r) r.FechaAlta),
            ("OperadorAltaId", Function(r) r.IsOperadorAltaIdNull(), Sub(r) r.SetOperadorAltaIdNull(), Function(r) r.OperadorAltaId),
            ("FechaModificacion", Function(r) r.IsFechaModificacionNull(), Sub(r) r.SetFechaModificacionNull(), Function(r) r.FechaModificacion),
            ("OperadorModificacionId", Function(r) r.IsOperadorModificacionIdNull(), Sub(r) r.SetOperadorModificacionIdNull(), Function(r) r.OperadorModificacionId)}
        For Each column In columns
            Assert.True(column.IsNull(empty), column.Name)
            ' Reading a null column through its typed property throws StrongTypingException, and
            ' the message quotes the column name. This is how a caller can tell which column was
            ' null.
            Dim e = Assert.Throws(Of StrongTypingException)(Function() column.Read(empty))
            Assert.Contains("'" & column.Name & "'", e.Message)
            Assert.False(column.IsNull(full), column.Name)
            ' Setting null on the populated row shows the setter really clears a stored value, not
            ' just a default.
            column.SetNull(full)
            Assert.True(column.IsNull(full), column.Name)
        Next
    End Sub

    <Fact>
    Public Sub RemovingARowRaisesTheTypedEvents()
        Dim table = NewSetWithTwoRows().MutualesMovimientos
        Dim seen As New List(Of String)
        Dim row = table.FindByID(FirstId)
        AddHandler table.MutualesMovimientosRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString())
        AddHandler table.MutualesMovimientosRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString())
        AddHandler table.MutualesMovimientosRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & (e.Row Is row).ToString())
        AddHandler table.MutualesMovimientosRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & (e.Row Is row).ToString())
        ' The edit fires Changing and then Changed with Action Change. The removal then fires
        ' Deleting and then Deleted, both carrying this same row instance, which the expected list
        ' below records in order.
        row.Importe = 1D
        table.RemoveMutualesMovimientosRow(row)
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete True", "Deleted Delete True"}, seen)
        ' Remove takes the row out of the table entirely rather than marking it Deleted, so the
        ' count drops and the key no longer resolves.
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindByID(FirstId))
    End Sub

    <Fact>
    Public Sub ClonesAreTypedAndRemovingTheTableClearsTheProperty()
        Dim ds = NewSetWithTwoRows()
        ' Clone copies the schema but not the rows, and must return the typed class with its typed
        ' table property bound to the cloned table.
        Dim setClone = Assert.IsType(Of MutualesMovimientosDataSet)(ds.Clone())
        Assert.Same(setClone.Tables("MutualesMovimientos"), setClone.MutualesMovimientos)
        Assert.Equal(0, setClone.MutualesMovimientos.Count)
        Assert.Same(setClone.MutualesMovimientos.Columns("ID"), setClone.MutualesMovimientos.IDColumn)
        ' Cloning only the table must also give the typed table class, with column properties
        ' pointing at the clone's own columns.
        Dim tableClone = Assert.IsType(Of MutualesMovimientosDataSet.MutualesMovimientosDataTable)(ds.MutualesMovimientos.Clone())
        Assert.Same(tableClone.Columns("OperadorModificacionId"), tableClone.OperadorModificacionIdColumn)
        ' Removing the table from Tables must reset the typed property to Nothing, so callers do
        ' not keep a detached table.
        ds.Tables.Remove(ds.MutualesMovimientos)
        Assert.Null(ds.MutualesMovimientos)
    End Sub

    <Fact>
    Public Sub XmlFileRoundTripKeepsTheRows()
        Dim ds = NewSetWithTwoRows()
        Dim path = IO.Path.GetTempFileName()
        Try
            ' WriteSchema puts the schema in the file beside the rows. ReadXml on a fresh typed
            ' set then fills its existing typed table.
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim copy As New MutualesMovimientosDataSet()
            copy.ReadXml(path)
            AssertSameRows(ds, copy)
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripKeepsTheRows(mode As SchemaSerializationMode)
        Dim ds = NewSetWithTwoRows()
        ' Both modes run. With ExcludeSchema, the typed class must rebuild its own schema on
        ' deserialization because none is written.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(MutualesMovimientosDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        AssertSameRows(ds, serializer.Deserialize(New StringReader(writer.ToString())))
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedOnce()
        Dim xs As New XmlSchemaSet()
        ' A second call with the same schema set must not add the schema again.
        Assert.NotNull(MutualesMovimientosDataSet.GetTypedDataSetSchema(xs))
        Assert.NotNull(MutualesMovimientosDataSet.GetTypedDataSetSchema(xs))
        ' The table-level schema goes into the same namespace. The count below proves both calls
        ' together left exactly one schema there.
        Assert.NotNull(MutualesMovimientosDataSet.MutualesMovimientosDataTable.GetTypedTableSchema(xs))
        Assert.Equal(1, xs.Schemas("http://tempuri.org/MutualesMovimientosDataSet.xsd").Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryRoundTripKeepsTheRows(mode As SchemaSerializationMode)
        Dim ds = NewSetWithTwoRows()
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream must be rewound, or deserialization would start reading at the end of the
        ' written data.
        stream.Position = 0
        AssertSameRows(ds, formatter.Deserialize(stream))
#Enable Warning SYSLIB0011
    End Sub
End Class
