''' <summary>
''' xUnit tests for the typed operator set and its table. They cover adding and indexing rows, key
''' lookup, null columns, key and required-column constraints, removal, typed row events, XML with
''' schema, XmlSerializer, schema-set registration, the ISerializable path, and Clone versus Copy.
''' Most tests start from ConUnOperador, which holds one fully filled row made by Agregar. Results
''' are checked with AssertMismoOperador, which finds the expected row by Id and compares every
''' column. The two round-trip helpers each send a value out and build a new instance from what was
''' written.
''' </summary>
Public Class OperadoresDataSetTests
    ''' <summary>
    ''' A fixed date keeps every row built by Agregar reproducible; VigenteHasta is one year later
    ''' and FechaModificacion five days later, so date columns hold distinct values.
    ''' </summary>
    Private Shared ReadOnly Alta As New Date(2026, 1, 2)

    ''' <summary>
    ''' Returns a fresh set with exactly one row, at index 0, in which no column is null.
    ''' </summary>
    Private Shared Function ConUnOperador() As OperadoresDataSet
        Dim ds As New OperadoresDataSet()
        Agregar(ds.Operadores, "ana")
        Return ds
    End Function

    ''' <summary>
    ''' Arguments follow the AddOperadoresRow order and fill all twelve columns; new Guids on each
    ''' call keep Id unique, so repeated calls never hit the key constraint.
    ''' </summary>
    Private Shared Function Agregar(ByVal tabla As OperadoresDataSet.OperadoresDataTable, ByVal usuario As String) As OperadoresDataSet.OperadoresRow
        Return tabla.AddOperadoresRow(Guid.NewGuid(), usuario, "secreta", Alta, Alta.AddYears(1), Guid.NewGuid(), Alta, 3, Guid.NewGuid(), Alta.AddDays(5), Guid.NewGuid(), 4)
    End Function

    ''' <summary>
    ''' Looks the row up by Id rather than by position, then compares ItemArray, so every column,
    ''' including DBNull ones, must match.
    ''' </summary>
    Private Shared Sub AssertMismoOperador(ByVal esperado As OperadoresDataSet.OperadoresRow, ByVal tabla As OperadoresDataSet.OperadoresDataTable)
        Dim row = tabla.FindById(esperado.Id)
        Assert.NotNull(row)
        Assert.Equal(esperado.ItemArray, row.ItemArray)
    End Sub

    ''' <summary>
    ''' Serialize leaves the stream at its end, so Position is reset to 0; otherwise Deserialize
    ''' would start reading with nothing left.
    ''' </summary>
    Private Shared Function XmlSerializerIdaYVuelta(Of T)(ByVal valor As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim stream As New MemoryStream()
        serializer.Serialize(stream, valor)
        stream.Position = 0
        Return CType(serializer.Deserialize(stream), T)
    End Function

    ' What a formatter does with an ISerializable type: GetObjectData, then the serialization constructor.
    Private Shared Function ISerializableIdaYVuelta(Of T As ISerializable)(ByVal valor As T) As T
        ' The FormatterConverter lets the serialization constructor convert the stored values back
        ' when it reads them.
        Dim info As New SerializationInfo(GetType(T), New FormatterConverter())
        Dim context As New StreamingContext()
        valor.GetObjectData(info, context)
        ' The serialization constructor is non-public, hence the NonPublic and Instance flags;
        ' Activator picks it by matching the (SerializationInfo, StreamingContext) argument types.
        Return CType(Activator.CreateInstance(GetType(T), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {info, context}, Nothing), T)
    End Function

    <Fact>
    Public Sub AddsOperatorsAndReadsThemBack()
        Dim ds As New OperadoresDataSet()
        ' Distinct Guids for each key column mean a value read from the wrong column would fail
        ' the final comparison.
        Dim id = Guid.NewGuid(), personal = Guid.NewGuid(), opAlta = Guid.NewGuid(), opMod = Guid.NewGuid()
        Dim primero = ds.Operadores.AddOperadoresRow(id, "ana", "secreta", Alta, Alta.AddYears(1), personal, Alta, 3, opAlta, Alta.AddDays(5), opMod, 4)
        Dim segundo = ds.Operadores.NewOperadoresRow()
        segundo.Id = Guid.NewGuid()
        segundo.Usuario = "bruno"
        ds.Operadores.AddOperadoresRow(segundo)

        Assert.Equal(2, ds.Operadores.Count)
        ' Same checks reference identity: the indexer returns the very row objects that were
        ' added, in insertion order.
        Assert.Same(primero, ds.Operadores(0))
        Assert.Same(segundo, ds.Operadores(1))
        Dim usuarios As New List(Of String)
        For Each row As OperadoresDataSet.OperadoresRow In ds.Operadores
            usuarios.Add(row.Usuario)
        Next
        Assert.Equal({"ana", "bruno"}, usuarios)
        ' Eleven columns are compared; Usuario is left out because the loop above already checked
        ' it.
        Assert.Equal(New Object() {id, "secreta", Alta, Alta.AddYears(1), personal, Alta, 3, opAlta, Alta.AddDays(5), opMod, 4},
                     New Object() {primero.Id, primero.Clave, primero.VigenteDesde, primero.VigenteHasta, primero.PersonalId, primero.FechaAlta,
                                   primero.SucursalAltaId, primero.OperadorAltaId, primero.FechaModificacion, primero.OperadorModificacionId, primero.SucursalModificacionId})
    End Sub

    <Fact>
    Public Sub FindsAnOperatorById()
        Dim ds = ConUnOperador()
        Dim row = ds.Operadores(0)
        Assert.Same(row, ds.Operadores.FindById(row.Id))
        ' An Id absent from the table yields Nothing rather than an exception.
        Assert.Null(ds.Operadores.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub OptionalFieldsAreNullUntilSetAndThrowWhenRead()
        Dim ds = ConUnOperador()
        ' Only Id and Usuario are set, so every other column of this row stays DBNull.
        Dim row = ds.Operadores.NewOperadoresRow()
        row.Id = Guid.NewGuid()
        row.Usuario = "bruno"
        ds.Operadores.AddOperadoresRow(row)
        Assert.True(row.IsClaveNull())
        Assert.True(row.IsSucursalAltaIdNull())
        ' Reading a null column through its typed property throws StrongTypingException with the
        ' quoted column name in the message; the Is...Null methods are the way to test first.
        Assert.Contains("'Clave'", Assert.Throws(Of StrongTypingException)(Function() row.Clave).Message)
        Assert.Contains("'SucursalAltaId'", Assert.Throws(Of StrongTypingException)(Function() row.SucursalAltaId).Message)

        Dim lleno = ds.Operadores(0)
        Assert.False(lleno.IsVigenteHastaNull())
        ' SetVigenteHastaNull puts DBNull into a column that had a value, after which the getter
        ' throws just as for a never-set column.
        lleno.SetVigenteHastaNull()
        Assert.True(lleno.IsVigenteHastaNull())
        Assert.Contains("'VigenteHasta'", Assert.Throws(Of StrongTypingException)(Function() lleno.VigenteHasta).Message)
    End Sub

    <Fact>
    Public Sub EnforcesUniqueIdAndRequiredUsuario()
        Dim ds = ConUnOperador()
        Dim duplicado = ds.Operadores.NewOperadoresRow()
        duplicado.Id = ds.Operadores(0).Id
        duplicado.Usuario = "otro"
        ' The duplicate Id is only rejected when the row is added, not when Id is assigned on the
        ' detached row.
        Assert.Throws(Of ConstraintException)(Sub() ds.Operadores.AddOperadoresRow(duplicado))

        Dim sinUsuario = ds.Operadores.NewOperadoresRow()
        sinUsuario.Id = Guid.NewGuid()
        ' Usuario disallows null, so this add fails; the count of 1 shows neither failed add left
        ' a row behind.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Operadores.AddOperadoresRow(sinUsuario))
        Assert.Equal(1, ds.Operadores.Count)
    End Sub

    <Fact>
    Public Sub RemovesAnOperator()
        Dim ds = ConUnOperador()
        Dim row = ds.Operadores(0)
        Dim id = row.Id
        ds.Operadores.RemoveOperadoresRow(row)
        Assert.Equal(0, ds.Operadores.Count)
        Assert.Null(ds.Operadores.FindById(id))
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds = ConUnOperador()
        Dim vistos As New List(Of String)
        Dim filas As New List(Of OperadoresDataSet.OperadoresRow)
        ' Records each event's name, action and row, so both the order and the row identity can be
        ' checked afterwards.
        Dim anotar = Sub(nombre As String, e As OperadoresDataSet.OperadoresRowChangeEvent)
                         vistos.Add(nombre & " " & e.Action.ToString())
                         filas.Add(e.Row)
                     End Sub
        AddHandler ds.Operadores.OperadoresRowChanging, Sub(s, e) anotar("Changing", e)
        AddHandler ds.Operadores.OperadoresRowChanged, Sub(s, e) anotar("Changed", e)
        AddHandler ds.Operadores.OperadoresRowDeleting, Sub(s, e) anotar("Deleting", e)
        AddHandler ds.Operadores.OperadoresRowDeleted, Sub(s, e) anotar("Deleted", e)

        Dim row = Agregar(ds.Operadores, "bruno")
        row.Usuario = "bruna"
        row.Delete()

        ' The add, the property assignment and the delete each raise one Changing and then one
        ' Changed (or Deleting, then Deleted) event, with actions Add, Change and Delete in that
        ' order.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, vistos)
        ' All six events carry the same row object that Agregar returned.
        Assert.All(filas, Sub(f) Assert.Same(row, f))
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlWithSchema()
        Dim ds = ConUnOperador()
        Dim writer As New StringWriter()
        ' WriteSchema puts the XSD ahead of the data; the assert checks that the schema's target
        ' namespace appears in the output.
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)
        Assert.Contains("targetNamespace=""http://tempuri.org/OperadoresDataSet.xsd""", writer.ToString())

        Dim leido As New OperadoresDataSet()
        leido.ReadXml(New StringReader(writer.ToString()))
        Assert.Equal(1, leido.Operadores.Count)
        AssertMismoOperador(ds.Operadores(0), leido.Operadores)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXmlSerializer()
        Dim ds = ConUnOperador()
        ' The whole set and a standalone table are each passed to XmlSerializer as their own root
        ' type.
        Dim dsLeido = XmlSerializerIdaYVuelta(ds)
        Assert.Equal(1, dsLeido.Operadores.Count)
        AssertMismoOperador(ds.Operadores(0), dsLeido.Operadores)

        Dim tabla As New OperadoresDataSet.OperadoresDataTable()
        Dim row = Agregar(tabla, "bruno")
        Dim tablaLeida = XmlSerializerIdaYVuelta(tabla)
        Assert.Equal(1, tablaLeida.Count)
        AssertMismoOperador(row, tablaLeida)
    End Sub

    <Fact>
    Public Sub AddsTheTypedSchemaOnce()
        Dim schemas As New System.Xml.Schema.XmlSchemaSet()
        ' The first call adds the schema and returns it. The later calls for the set and the table
        ' must not add a second copy, so the count stays at one.
        Assert.NotNull(OperadoresDataSet.GetTypedDataSetSchema(schemas))
        OperadoresDataSet.GetTypedDataSetSchema(schemas)
        OperadoresDataSet.OperadoresDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Assert.True(schemas.Contains("http://tempuri.org/OperadoresDataSet.xsd"))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughISerializable(ByVal modo As SchemaSerializationMode)
        Dim ds = ConUnOperador()
        ' The theory runs the round trip once with IncludeSchema and once with ExcludeSchema; the
        ' rebuilt set must hold the same row in both modes.
        ds.SchemaSerializationMode = modo
        Dim leido = ISerializableIdaYVuelta(ds)
        Assert.Equal(1, leido.Operadores.Count)
        AssertMismoOperador(ds.Operadores(0), leido.Operadores)
        ' Also confirms that the typed Usuario accessor works on the rebuilt row.
        Assert.Equal("ana", leido.Operadores(0).Usuario)
    End Sub

    <Fact>
    Public Sub RoundTripsATableThroughISerializable()
        Dim tabla As New OperadoresDataSet.OperadoresDataTable()
        Dim row = Agregar(tabla, "bruno")
        ' A table with no containing set goes through the same GetObjectData and constructor path.
        Dim tablaLeida = ISerializableIdaYVuelta(tabla)
        AssertMismoOperador(row, tablaLeida)
        Assert.Equal("bruno", tablaLeida(0).Usuario)
    End Sub

    <Fact>
    Public Sub ClonesTheSchemaAndCopiesTheRows()
        Dim ds = ConUnOperador()
        ' Clone copies structure but no rows. The typed Operadores property must point at the
        ' clone's own table in Tables, and the key lookup must work there.
        Dim clon = CType(ds.Clone(), OperadoresDataSet)
        Assert.Equal(0, clon.Operadores.Count)
        Assert.Same(clon.Tables("Operadores"), clon.Operadores)
        Dim row = Agregar(clon.Operadores, "bruno")
        Assert.Same(row, clon.Operadores.FindById(row.Id))

        ' Copy, unlike Clone, carries the rows along with the structure.
        Dim copia = CType(ds.Copy(), OperadoresDataSet)
        Assert.Equal(1, copia.Operadores.Count)
        AssertMismoOperador(ds.Operadores(0), copia.Operadores)
    End Sub
End Class
