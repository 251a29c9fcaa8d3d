''' <summary>
''' Tests the typed data set for sales note lines through its public members: adding rows, key
''' lookup and constraint errors, nulls in optional columns, typed row events, cloning, and three
''' serialization round trips. Shared helpers build a fully filled line, compare two tables line by
''' line, and check that each typed column property is bound to its column. Each test builds its own
''' data set, so the fixed timestamp is the only state the tests share.
''' </summary>
Public Class NotasDeVentaDetalleDataSetTests

    ''' <summary>
    ''' A fixed timestamp lets dates compare exactly after a round trip, and adding one day for
    ''' FechaModificacion keeps the two date columns distinct.
    ''' </summary>
    Private Shared ReadOnly Alta As New Date(2026, 12, 15, 10, 30, 0)

    ''' <summary>
    ''' The caller picks only the Id, so passing an Id that is already in the table is how a test
    ''' provokes a key violation. The numbers 3, 1, 4, 7 and 8 differ, so a value written to the
    ''' wrong column would show up.
    ''' </summary>
    Private Shared Function AgregarLinea(tabla As NotasDeVentaDetalleDataSet.NotasDeVentaDetalleDataTable, id As Guid) As NotasDeVentaDetalleDataSet.NotasDeVentaDetalleRow
        Return tabla.AddNotasDeVentaDetalleRow(id, Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 3, 1, 12.5D, 4, 7, Alta, Guid.NewGuid(), 8, Alta.AddDays(1), Guid.NewGuid())
    End Function

    ''' <summary>
    ''' Lines are matched by key rather than by position, so a reader that changes the row order
    ''' still passes. A missing Id makes FindById return Nothing, and the test then fails when it
    ''' reads ItemArray.
    ''' </summary>
    Private Shared Sub AssertMismasLineas(esperada As NotasDeVentaDetalleDataSet.NotasDeVentaDetalleDataTable, leida As NotasDeVentaDetalleDataSet.NotasDeVentaDetalleDataTable)
        Assert.Equal(esperada.Count, leida.Count)
        For i = 0 To esperada.Count - 1
            Assert.Equal(esperada(i).ItemArray, leida.FindById(esperada(i).Id).ItemArray)
        Next
    End Sub

    ' Each XxxColumn property points at its own column, as InitVars sets them, and Id stays the key.
    Private Shared Sub AssertColumnasTipadas(tabla As NotasDeVentaDetalleDataSet.NotasDeVentaDetalleDataTable)
        Assert.Equal(14, tabla.Columns.Count)
        For Each columna As DataColumn In tabla.Columns
            ' The property name is built from the column name, for example Precio gives
            ' PrecioColumn. Assert.Same demands the same instance, not just an equal column.
            Assert.Same(columna, CallByName(tabla, columna.ColumnName & "Column", CallType.Get))
        Next
        ' The key must be the Id column alone.
        Assert.Equal({tabla.IdColumn}, tabla.PrimaryKey)
    End Sub

    <Fact>
    Public Sub HoldsTheLinesOfASalesNote()
        Dim ds As New NotasDeVentaDetalleDataSet()
        Dim ids = {Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid()}
        ' Six distinct Guids catch any Guid argument that lands in the wrong column.
        Dim primera = ds.NotasDeVentaDetalle.AddNotasDeVentaDetalleRow(ids(0), ids(1), ids(2), ids(3), 3, 1, 12.5D, 4, 7, Alta, ids(4), 8, Alta.AddDays(1), ids(5))
        ' Only Id and NotaDeVentaId need values, because a row without NotaDeVentaId is refused.
        ' The other columns allow null.
        Dim segunda = ds.NotasDeVentaDetalle.NewNotasDeVentaDetalleRow()
        segunda.Id = Guid.NewGuid()
        segunda.NotaDeVentaId = ids(1)
        segunda.Precio = 99.95D
        ds.NotasDeVentaDetalle.AddNotasDeVentaDetalleRow(segunda)

        Assert.Equal(2, ds.NotasDeVentaDetalle.Count)
        ' The indexer returns the very row instances that were added, in insertion order.
        Assert.Same(primera, ds.NotasDeVentaDetalle(0))
        Assert.Same(segunda, ds.NotasDeVentaDetalle(1))
        Dim leida = ds.NotasDeVentaDetalle(0)
        Assert.Equal({ids(0), ids(1), ids(2), ids(3), ids(4), ids(5)}, {leida.Id, leida.NotaDeVentaId, leida.VentaDetalleId, leida.TituloId, leida.OperadorAltaId, leida.OperadorModificacionId})
        Assert.Equal({3, 1, 4, 7, 8}, {leida.CantidadPropia, leida.CantidadConsig, leida.CantidadAuditada, leida.SucursalAltaId, leida.SucursalModificacionId})
        Assert.Equal({Alta, Alta.AddDays(1)}, {leida.FechaAlta, leida.FechaModificacion})
        Assert.Equal(12.5D, leida.Precio)
        Assert.Equal(99.95D, ds.NotasDeVentaDetalle(1).Precio)
        Dim recorridas As New List(Of NotasDeVentaDetalleDataSet.NotasDeVentaDetalleRow)
        ' Enumerating the table yields the typed rows in the same order.
        For Each linea As NotasDeVentaDetalleDataSet.NotasDeVentaDetalleRow In ds.NotasDeVentaDetalle
            recorridas.Add(linea)
        Next
        Assert.Equal({primera, segunda}, recorridas)
    End Sub

    <Fact>
    Public Sub FindsALineByIdAndRefusesABadKey()
        Dim tabla = New NotasDeVentaDetalleDataSet().NotasDeVentaDetalle
        Dim id = Guid.NewGuid()
        Dim linea = AgregarLinea(tabla, id)

        Assert.Same(linea, tabla.FindById(id))
        ' An unknown Id returns Nothing rather than throwing.
        Assert.Null(tabla.FindById(Guid.NewGuid()))
        ' A repeated Id breaks the primary key.
        Assert.Throws(Of ConstraintException)(Sub() AgregarLinea(tabla, id))
        Dim sinNota = tabla.NewNotasDeVentaDetalleRow()
        sinNota.Id = Guid.NewGuid()
        Assert.Throws(Of NoNullAllowedException)(Sub() tabla.AddNotasDeVentaDetalleRow(sinNota))
        ' Neither refused add leaves a row behind.
        Assert.Equal(1, tabla.Count)
    End Sub

    <Fact>
    Public Sub OptionalColumnsCanBeLeftNull()
        Dim tabla = New NotasDeVentaDetalleDataSet().NotasDeVentaDetalle
        Dim linea = AgregarLinea(tabla, Guid.NewGuid())
        ' 12 of the 14 columns allow DBNull. Id and NotaDeVentaId are the two that do not.
        Dim opcionales = tabla.Columns.Cast(Of DataColumn)().Where(Function(c) c.AllowDBNull).Select(Function(c) c.ColumnName).ToList()
        Assert.Equal(12, opcionales.Count)

        For Each nombre In opcionales
            ' Member names are built per column, for example IsPrecioNull and SetPrecioNull.
            Assert.False(CallByName(linea, "Is" & nombre & "Null", CallType.Method))
            CallByName(linea, "Set" & nombre & "Null", CallType.Method)
            Assert.True(CallByName(linea, "Is" & nombre & "Null", CallType.Method))
            Assert.True(linea.IsNull(nombre))
            ' The typed getter of a null column throws, and its message quotes the column name.
            Dim ex = Assert.Throws(Of StrongTypingException)(Sub() CallByName(linea, nombre, CallType.Get))
            Assert.Contains("'" & nombre & "'", ex.Message)
        Next
    End Sub

    <Fact>
    Public Sub RaisesTypedEventsWhenALineIsEditedOrRemoved()
        Dim tabla = New NotasDeVentaDetalleDataSet().NotasDeVentaDetalle
        Dim linea = AgregarLinea(tabla, Guid.NewGuid())
        ' AcceptChanges first, so the edit and the removal start from a committed row.
        tabla.AcceptChanges()
        Dim vistos As New List(Of String)
        ' Each handler is tagged with its event name and also checks the sender and the row.
        Dim anotar = Function(nombre As String) New NotasDeVentaDetalleDataSet.NotasDeVentaDetalleRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(tabla, sender)
                Assert.Same(linea, e.Row)
                vistos.Add(nombre & " " & e.Action.ToString())
            End Sub)
        AddHandler tabla.NotasDeVentaDetalleRowChanging, anotar("Changing")
        AddHandler tabla.NotasDeVentaDetalleRowChanged, anotar("Changed")
        AddHandler tabla.NotasDeVentaDetalleRowDeleting, anotar("Deleting")
        AddHandler tabla.NotasDeVentaDetalleRowDeleted, anotar("Deleted")

        linea.CantidadPropia = 5
        tabla.RemoveNotasDeVentaDetalleRow(linea)

        Assert.Equal(0, tabla.Count)
        ' The removal raises a Delete pair and then a Commit pair. A count of 0 shows the row is
        ' gone, not just marked deleted.
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete", "Changing Commit", "Changed Commit"}, vistos)
    End Sub

    <Fact>
    Public Sub ClonesKeepTheTypedSchemaWithoutTheLines()
        Dim ds As New NotasDeVentaDetalleDataSet()
        AgregarLinea(ds.NotasDeVentaDetalle, Guid.NewGuid())
        ' The mode is set before cloning to prove that Clone carries it over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema

        ' The clone stays typed and keeps the schema but drops the lines.
        Dim copia = Assert.IsType(Of NotasDeVentaDetalleDataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copia.SchemaSerializationMode)
        Assert.Same(copia.Tables("NotasDeVentaDetalle"), copia.NotasDeVentaDetalle)
        Assert.Equal(0, copia.NotasDeVentaDetalle.Count)
        AssertColumnasTipadas(copia.NotasDeVentaDetalle)
        ' Cloning the table alone also gives a typed, empty table.
        Dim tablaCopia = Assert.IsType(Of NotasDeVentaDetalleDataSet.NotasDeVentaDetalleDataTable)(ds.NotasDeVentaDetalle.Clone())
        Assert.Equal(0, tablaCopia.Count)
        AssertColumnasTipadas(tablaCopia)
    End Sub

    <Fact>
    Public Sub WritesAndReadsAnXmlFileWithItsSchema()
        Dim ds As New NotasDeVentaDetalleDataSet()
        AgregarLinea(ds.NotasDeVentaDetalle, Guid.NewGuid())
        ' A line with a null Precio checks that DBNull survives XML.
        AgregarLinea(ds.NotasDeVentaDetalle, Guid.NewGuid()).SetPrecioNull()
        ' Finally deletes the temp file even when an assertion fails.
        Dim archivo = Path.GetTempFileName()
        Try
            ds.WriteXml(archivo, XmlWriteMode.WriteSchema)
            Dim leido As New NotasDeVentaDetalleDataSet()
            ' A fresh typed set reads the data back, guided by the schema that WriteSchema put in
            ' the file.
            leido.ReadXml(archivo)
            AssertMismasLineas(ds.NotasDeVentaDetalle, leido.NotasDeVentaDetalle)
        Finally
            File.Delete(archivo)
        End Try
    End Sub

    ''' <summary>
    ''' The object is serialized to a string in memory and then deserialized from it.
    ''' </summary>
    Private Shared Function PorXmlSerializer(Of T)(valor As T) As T
        Dim serializador As New XmlSerializer(GetType(T))
        Dim texto As New StringWriter()
        serializador.Serialize(texto, valor)
        Return CType(serializador.Deserialize(New StringReader(texto.ToString())), T)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughXmlSerializer(modo As SchemaSerializationMode)
        Dim ds As New NotasDeVentaDetalleDataSet()
        ds.SchemaSerializationMode = modo
        AgregarLinea(ds.NotasDeVentaDetalle, Guid.NewGuid())
        Dim copia = PorXmlSerializer(ds)
        AssertColumnasTipadas(copia.NotasDeVentaDetalle)
        AssertMismasLineas(ds.NotasDeVentaDetalle, copia.NotasDeVentaDetalle)

        ' A table that belongs to no data set must round trip as well.
        Dim tabla As New NotasDeVentaDetalleDataSet.NotasDeVentaDetalleDataTable()
        AgregarLinea(tabla, Guid.NewGuid())
        AssertMismasLineas(tabla, PorXmlSerializer(tabla))
    End Sub

    ' What a formatter does: GetObjectData, then the non-public serialization constructor.
    Private Shared Function PorFormateador(Of T As ISerializable)(valor As T) As T
        Dim contexto As New StreamingContext(StreamingContextStates.All)
        Dim info As New SerializationInfo(GetType(T), New FormatterConverter())
        valor.GetObjectData(info, contexto)
        ' This looks up the non-public constructor that takes SerializationInfo and
        ' StreamingContext. If it is missing, the lookup returns Nothing and Invoke fails.
        Dim constructor = GetType(T).GetConstructor(BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(SerializationInfo), GetType(StreamingContext)}, Nothing)
        Return CType(constructor.Invoke({info, contexto}), T)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughTheSerializationConstructors(modo As SchemaSerializationMode)
        Dim ds As New NotasDeVentaDetalleDataSet()
        ds.SchemaSerializationMode = modo
        AgregarLinea(ds.NotasDeVentaDetalle, Guid.NewGuid())
        Dim copia = PorFormateador(ds)
        AssertColumnasTipadas(copia.NotasDeVentaDetalle)
        AssertMismasLineas(ds.NotasDeVentaDetalle, copia.NotasDeVentaDetalle)

        ' The table is serialized while it still belongs to ds.
        Dim tablaCopia = PorFormateador(ds.NotasDeVentaDetalle)
        AssertColumnasTipadas(tablaCopia)
        AssertMismasLineas(ds.NotasDeVentaDetalle, tablaCopia)
    End Sub
End Class
