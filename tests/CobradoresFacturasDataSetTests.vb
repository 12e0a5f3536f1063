''' <summary>
''' xUnit tests of the typed CobradoresFacturasDataSet and its single CobradoresFacturas table. The
''' shared Filled helpers build the same two assignments each time: one through the thirteen-value
''' add and one with only Id and the four required values. AssertFilled checks the values that tell
''' these two rows apart. Most tests change, copy or round-trip that data through dataset XML,
''' XmlSerializer or BinaryFormatter and then run AssertFilled on the result. The other tests check
''' columns and key, constraint errors, lookup, typed accessors and their null handling, removal,
''' row events, clones and schema registration.
''' </summary>
Public Class CobradoresFacturasDataSetTests

    ''' <summary>
    ''' The time of day is part of the value, so every round trip must keep it for AssertFilled's
    ''' exact date comparison to pass.
    ''' </summary>
    Private Shared ReadOnly Fecha As Date = New Date(2026, 3, 1, 9, 30, 0)

    ''' <summary>
    ''' Set once per test class load, and no assertion compares it, so its random value never
    ''' matters.
    ''' </summary>
    Private Shared ReadOnly Operador As Guid = Guid.NewGuid()

    ' Assignment 1 with every value, through AddCobradoresFacturasRow; assignment 2 with its required ones only.
    Private Shared Function Filled(table As CobradoresFacturasDataSet.CobradoresFacturasDataTable) As CobradoresFacturasDataSet.CobradoresFacturasDataTable
        ' Values follow the column order, giving assignment 1 the collector 7 and a withdrawal
        ' five days after Fecha.
        table.AddCobradoresFacturasRow(1, Guid.NewGuid(), 7, Fecha, Operador, Fecha.AddDays(5), Operador, Fecha, Operador, 3, Fecha, Operador, 3)
        Dim row = table.NewCobradoresFacturasRow()
        row.Id = 2 : row.VentaId = Guid.NewGuid() : row.CobradorId = 8 : row.FechaAsignacion = Fecha : row.OperadorAsignoId = Operador
        ' Columns left unset on this row stay DBNull, which AssertFilled checks through
        ' IsFechaRetiroNull.
        table.AddCobradoresFacturasRow(row)
        Return table
    End Function

    ''' <summary>
    ''' Wraps the table helper for tests that need the dataset itself, such as cloning and
    ''' serialization.
    ''' </summary>
    Private Shared Function Filled() As CobradoresFacturasDataSet
        Dim ds As New CobradoresFacturasDataSet
        Filled(ds.CobradoresFacturas)
        Return ds
    End Function

    Private Shared Sub AssertFilled(table As CobradoresFacturasDataSet.CobradoresFacturasDataTable)
        Assert.Equal(2, table.Count)
        Assert.Equal(7, table.FindById(1).CobradorId)
        Assert.Equal(Fecha.AddDays(5), table.FindById(1).FechaRetiro)
        Assert.True(table.FindById(2).IsFechaRetiroNull())
    End Sub

    Private Shared Function ThroughBinaryFormatter(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter
        Dim stream As New MemoryStream
        formatter.Serialize(stream, value)
        ' Serialize leaves the stream at its end, so it is rewound before Deserialize reads it.
        stream.Position = 0
        Return DirectCast(formatter.Deserialize(stream), T)
    End Function

    Private Shared Function ThroughXmlSerializer(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim writer As New StringWriter
        serializer.Serialize(writer, value)
        Return DirectCast(serializer.Deserialize(New StringReader(writer.ToString())), T)
    End Function

    <Fact>
    Public Sub CreatesTheTableWithItsTypedColumnsAndKey()
        Dim table = New CobradoresFacturasDataSet().CobradoresFacturas
        ' Columns are listed by ordinal as name and type, so a reordered or retyped column fails
        ' the comparison.
        Dim columns = table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName & ":" & c.DataType.Name)
        Assert.Equal({"Id:Int32", "VentaId:Guid", "CobradorId:Int32", "FechaAsignacion:DateTime", "OperadorAsignoId:Guid",
                      "FechaRetiro:DateTime", "OperadorRetiroId:Guid", "FechaAlta:DateTime", "OperadorAltaId:Guid", "SucursalAltaId:Int32",
                      "FechaModificacion:DateTime", "OperadorModificacionId:Guid", "SucursalModificacionId:Int32"}, columns)
        ' FindById and the duplicate check in the next tests depend on Id being the only key
        ' column.
        Assert.Equal({table.IdColumn}, table.PrimaryKey)
    End Sub

    <Fact>
    Public Sub RecordsAssignmentsBothWays()
        AssertFilled(Filled().CobradoresFacturas)
    End Sub

    <Fact>
    Public Sub RefusesARepeatedIdAndAMissingRequiredValue()
        Dim table = Filled().CobradoresFacturas
        ' Reusing Id 1 breaks the primary key.
        Assert.Throws(Of ConstraintException)(Sub() table.AddCobradoresFacturasRow(1, Guid.NewGuid(), 9, Fecha, Operador, Fecha, Operador, Fecha, Operador, 1, Fecha, Operador, 1))
        ' Each pass nulls exactly one required column on an otherwise valid row with Id 3, so each
        ' exception comes from that column alone.
        For Each missing In {"VentaId", "CobradorId", "FechaAsignacion", "OperadorAsignoId"}
            Dim row = table.NewCobradoresFacturasRow()
            row.Id = 3 : row.VentaId = Guid.NewGuid() : row.CobradorId = 9 : row.FechaAsignacion = Fecha : row.OperadorAsignoId = Operador
            row(missing) = DBNull.Value
            Assert.Throws(Of NoNullAllowedException)(Sub() table.AddCobradoresFacturasRow(row))
        Next
        ' The count is still two, so no refused row was added.
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub FindsAndListsAssignments()
        Dim table = Filled().CobradoresFacturas
        Assert.Equal(8, table.FindById(2).CobradorId)
        ' A missing key yields Nothing rather than an exception.
        Assert.Null(table.FindById(99))
        Assert.Equal(7, table(0).CobradorId)
        Dim ids As New List(Of Integer)
        For Each row As CobradoresFacturasDataSet.CobradoresFacturasRow In table
            ids.Add(row.Id)
        Next
        Assert.Equal({1, 2}, ids)
    End Sub

    <Fact>
    Public Sub ReadsAndWritesEveryFieldAndClearsTheOptionalOnes()
        Dim table = Filled().CobradoresFacturas
        Dim row = table.FindById(2)
        For Each column As DataColumn In table.Columns
            Dim field = row.GetType().GetProperty(column.ColumnName)
            ' Integer columns get the ordinal plus 20, so Id becomes 20 and CobradorId 22; Guid
            ' columns get a new Guid, and date columns get Fecha plus the ordinal in days.
            Dim value As Object = column.Ordinal + 20
            If column.DataType Is GetType(Guid) Then value = Guid.NewGuid()
            If column.DataType Is GetType(Date) Then value = Fecha.AddDays(column.Ordinal)
            field.SetValue(row, value)
            ' The typed property and the untyped indexer must agree.
            Assert.Equal(value, row(column))
            Assert.Equal(value, field.GetValue(row))
        Next
        For Each name In {"FechaRetiro", "OperadorRetiroId", "FechaAlta", "OperadorAltaId", "SucursalAltaId", "FechaModificacion", "OperadorModificacionId", "SucursalModificacionId"}
            Dim isNull = row.GetType().GetMethod("Is" & name & "Null")
            ' The loop above filled every column, so each optional one starts non-null here.
            Assert.False(CBool(isNull.Invoke(row, Nothing)))
            row.GetType().GetMethod("Set" & name & "Null").Invoke(row, Nothing)
            Assert.True(row.IsNull(name))
            Assert.True(CBool(isNull.Invoke(row, Nothing)))
            ' Reading a nulled column through its typed property throws StrongTypingException,
            ' which reflection wraps in TargetInvocationException; the message must name the
            ' column in quotes.
            Dim thrown = Assert.Throws(Of Reflection.TargetInvocationException)(Function() row.GetType().GetProperty(name).GetValue(row))
            Assert.Contains("'" & name & "'", Assert.IsType(Of StrongTypingException)(thrown.InnerException).Message)
        Next
    End Sub

    <Fact>
    Public Sub RemovesAnAssignment()
        Dim table = Filled().CobradoresFacturas
        table.RemoveCobradoresFacturasRow(table.FindById(1))
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindById(1))
    End Sub

    <Fact>
    Public Sub TellsOfChangesWithTheTypedRowAndAction()
        Dim table = New CobradoresFacturasDataSet().CobradoresFacturas
        Dim seen As New List(Of Tuple(Of String, DataRowAction, Object))
        ' Each handler records its event name, action and row, and the list must show the add pair
        ' and then the delete pair, all for the same row object.
        AddHandler table.CobradoresFacturasRowChanging, Sub(s, e) seen.Add(Tuple.Create("Changing", e.Action, CObj(e.Row)))
        AddHandler table.CobradoresFacturasRowChanged, Sub(s, e) seen.Add(Tuple.Create("Changed", e.Action, CObj(e.Row)))
        AddHandler table.CobradoresFacturasRowDeleting, Sub(s, e) seen.Add(Tuple.Create("Deleting", e.Action, CObj(e.Row)))
        AddHandler table.CobradoresFacturasRowDeleted, Sub(s, e) seen.Add(Tuple.Create("Deleted", e.Action, CObj(e.Row)))
        Dim row = table.AddCobradoresFacturasRow(5, Guid.NewGuid(), 9, Fecha, Operador, Fecha, Operador, Fecha, Operador, 1, Fecha, Operador, 1)
        table.RemoveCobradoresFacturasRow(row)
        Assert.Equal({Tuple.Create("Changing", DataRowAction.Add, CObj(row)), Tuple.Create("Changed", DataRowAction.Add, CObj(row)),
                      Tuple.Create("Deleting", DataRowAction.Delete, CObj(row)), Tuple.Create("Deleted", DataRowAction.Delete, CObj(row))}, seen)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesTheDataSetAndTheTable()
        Dim ds = Filled()
        Dim clone = DirectCast(ds.Clone(), CobradoresFacturasDataSet)
        ' Clone copies structure but no rows, yet the clone still accepts and finds new rows, so
        ' its key and typed columns work.
        Assert.Equal(0, clone.CobradoresFacturas.Count)
        clone.CobradoresFacturas.AddCobradoresFacturasRow(4, Guid.NewGuid(), 9, Fecha, Operador, Fecha, Operador, Fecha, Operador, 1, Fecha, Operador, 1)
        Assert.Equal(9, clone.CobradoresFacturas.FindById(4).CobradorId)
        ' Copy carries the rows as well, so the copy passes the same checks as the original.
        AssertFilled(DirectCast(ds.Copy(), CobradoresFacturasDataSet).CobradoresFacturas)
        Dim tableClone = DirectCast(ds.CobradoresFacturas.Clone(), CobradoresFacturasDataSet.CobradoresFacturasDataTable)
        Assert.Equal(0, tableClone.Count)
        ' The clone's typed column property must point to the clone's own column, not the
        ' source's.
        Assert.Same(tableClone.Columns("SucursalModificacionId"), tableClone.SucursalModificacionIdColumn)
        AssertFilled(DirectCast(ds.CobradoresFacturas.Copy(), CobradoresFacturasDataSet.CobradoresFacturasDataTable))
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXmlWithItsSchema()
        Dim stream As New MemoryStream
        Filled().WriteXml(stream, XmlWriteMode.WriteSchema)
        ' The stream is rewound so ReadXml starts at the written schema.
        stream.Position = 0
        Dim loaded As New CobradoresFacturasDataSet
        loaded.ReadXml(stream)
        AssertFilled(loaded.CobradoresFacturas)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub PassesTheDataSetThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' With the schema included or excluded, the same two rows must come back.
        ds.SchemaSerializationMode = mode
        AssertFilled(ThroughXmlSerializer(ds).CobradoresFacturas)
    End Sub

    <Fact>
    Public Sub PassesTheTableAloneThroughXmlSerializer()
        ' Uses a table built without a dataset; the Filled overload returns that same table for
        ' serialization.
        AssertFilled(ThroughXmlSerializer(Filled(New CobradoresFacturasDataSet.CobradoresFacturasDataTable)))
    End Sub

    <Fact>
    Public Sub AddsTheSchemaOnceForTheDataSetAndTheTable()
        Dim schemas As New Xml.Schema.XmlSchemaSet
        Dim dataSetType = CobradoresFacturasDataSet.GetTypedDataSetSchema(schemas)
        Dim tableType = CobradoresFacturasDataSet.CobradoresFacturasDataTable.GetTypedTableSchema(schemas)
        ' Repeated calls for the dataset and the table must leave one schema for the namespace in
        ' the set, not duplicates.
        CobradoresFacturasDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains("http://tempuri.org/CobradoresFacturasDataSet.xsd"))
        ' The dataset type is a sequence whose first item is a wildcard for the dataset's own
        ' namespace.
        Assert.Equal("http://tempuri.org/CobradoresFacturasDataSet.xsd", DirectCast(DirectCast(dataSetType.Particle, Xml.Schema.XmlSchemaSequence).Items(0), Xml.Schema.XmlSchemaAny).Namespace)
        Assert.Equal(2, tableType.Attributes.Count)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    Public Sub PassesTheDataSetThroughBinaryFormatter(format As SerializationFormat, mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' Covers XML and binary remoting with the schema included, and XML remoting with it
        ' excluded.
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        AssertFilled(ThroughBinaryFormatter(ds).CobradoresFacturas)
    End Sub

    <Fact>
    Public Sub PassesTheTableAloneThroughBinaryFormatter()
        ' The standalone table must survive binary serialization with both rows intact.
        AssertFilled(ThroughBinaryFormatter(Filled(New CobradoresFacturasDataSet.CobradoresFacturasDataTable)))
    End Sub
End Class
