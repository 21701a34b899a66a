''' <summary>
''' Exercises the typed novedades data set through its public surface. AddTwo fills a table with one
''' fully valued row and one whose optional columns stay empty, and NewDataSet wraps that in a data
''' set. AssertTwo rebuilds the same two rows in a fresh table and compares them with a table that
''' has been copied, reloaded or deserialized. The facts cover key and null constraints, lookup,
''' null flags, removal, typed row events, enumeration, Clone and Copy, and round trips through XML
''' files, XmlSerializer and BinaryFormatter. xUnit creates a new instance for each fact, so every
''' fact gets fresh Guids.
''' </summary>
Public Class PersonalNovedadesDataSetTests
    Private ReadOnly Id1 As Guid = Guid.NewGuid(), Id2 As Guid = Guid.NewGuid()
    Private ReadOnly Personal As Guid = Guid.NewGuid(), Liquidacion As Guid = Guid.NewGuid(), Operador As Guid = Guid.NewGuid()
    Private ReadOnly Alta As New Date(2026, 3, 1, 9, 30, 0)

    ' Records two novedades: the first with every value, the second with its optional values left empty.
    Private Function AddTwo(table As PersonalNovedadesDataTable) As PersonalNovedadesDataTable
        ' Argument order is Id, PersonalId, TipoNovedad, ConceptoId, Cantidad, MesImputacion,
        ' AnioImputacion, Importe, Total, LiquidacionPersonalId, FechaAlta, OperadorAltaId,
        ' FechaModificacion, OperadorModificacionId, and Total 4501.5 is Cantidad 3 times Importe
        ' 1500.5.
        table.AddPersonalNovedadesRow(Id1, Personal, 1, 10, 3, 3, 2026, 1500.5F, 4501.5F, Liquidacion, Alta, Operador, Alta.AddDays(1), Operador)
        ' Cantidad, Total, LiquidacionPersonalId, FechaModificacion and OperadorModificacionId are
        ' never assigned here, so they remain null after the add.
        Dim row = table.NewPersonalNovedadesRow()
        row.Id = Id2 : row.PersonalId = Personal : row.TipoNovedad = 2 : row.ConceptoId = 20
        row.MesImputacion = 4 : row.AnioImputacion = 2026 : row.Importe = 99.25F
        row.FechaAlta = Alta : row.OperadorAltaId = Operador
        table.AddPersonalNovedadesRow(row)
        Return table
    End Function

    Private Function NewDataSet() As PersonalNovedadesDataSet
        Dim ds As New PersonalNovedadesDataSet()
        AddTwo(ds.PersonalNovedades)
        Return ds
    End Function

    ' The two novedades of AddTwo, every value with its type, the empty ones still empty.
    Private Sub AssertTwo(table As PersonalNovedadesDataTable)
        ' Expected rows come from a standalone table, so the comparison is by value and still
        ' holds for copies and deserialized tables.
        Dim expected = AddTwo(New PersonalNovedadesDataTable())
        Assert.Equal(2, table.Count)
        ' Item arrays compare boxed values, so a Single that came back as a Double or a string
        ' would not match.
        Assert.Equal(expected(0).ItemArray, table(0).ItemArray)
        Assert.Equal(expected(1).ItemArray, table(1).ItemArray)
        Assert.True(table(1).IsTotalNull())
    End Sub

    <Fact>
    Public Sub RecordsNovedadesAndRefusesMissingOrRepeatedOnes()
        Dim table = NewDataSet().PersonalNovedades
        Dim first = table(0), second = table(1)
        Assert.Equal({Id1, Personal, Liquidacion, Operador, Operador}, {first.Id, first.PersonalId, first.LiquidacionPersonalId, first.OperadorAltaId, first.OperadorModificacionId})
        Assert.Equal({1, 10, 3, 3, 2026}, {first.TipoNovedad, first.ConceptoId, first.Cantidad, first.MesImputacion, first.AnioImputacion})
        Assert.Equal({1500.5F, 4501.5F}, {first.Importe, first.Total})
        Assert.Equal({Alta, Alta.AddDays(1)}, {first.FechaAlta, first.FechaModificacion})
        Assert.Equal({Id2, Personal, Operador}, {second.Id, second.PersonalId, second.OperadorAltaId})
        Assert.Equal({2, 20, 4, 2026}, {second.TipoNovedad, second.ConceptoId, second.MesImputacion, second.AnioImputacion})
        Assert.Equal(99.25F, second.Importe)

        Dim missing = table.NewPersonalNovedadesRow()
        ' Copying every value and giving the row a new Id leaves the nulled PersonalId as the only
        ' value that can break a constraint.
        missing.ItemArray = first.ItemArray
        missing.Id = Guid.NewGuid()
        missing(table.PersonalIdColumn) = DBNull.Value
        Assert.Contains("PersonalId", Assert.Throws(Of NoNullAllowedException)(Sub() table.AddPersonalNovedadesRow(missing)).Message)
        ' Reusing Id1 is refused by the Id primary key even though other values differ.
        Assert.Throws(Of ConstraintException)(Function() table.AddPersonalNovedadesRow(Id1, Personal, 1, 10, 3, 3, 2026, 1.0F, 1.0F, Liquidacion, Alta, Operador, Alta, Operador))
        ' Neither refused row is left behind in the table.
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub FindsANovedadByItsId()
        Dim table = NewDataSet().PersonalNovedades
        ' FindById returns the stored row instance itself.
        Assert.Same(table(1), table.FindById(Id2))
        ' An unknown key gives Nothing rather than an exception.
        Assert.Null(table.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub LeavesOptionalValuesEmpty()
        Dim table = NewDataSet().PersonalNovedades
        Dim first = table(0), second = table(1)
        Dim isNull = Function(r As PersonalNovedadesRow) {r.IsCantidadNull(), r.IsTotalNull(), r.IsLiquidacionPersonalIdNull(), r.IsFechaModificacionNull(), r.IsOperadorModificacionIdNull()}
        Assert.Equal({False, False, False, False, False}, isNull(first))
        Assert.Equal({True, True, True, True, True}, isNull(second))
        ' Nulling three of the five columns flips only their flags, while Total and
        ' FechaModificacion stay set.
        first.SetCantidadNull() : first.SetLiquidacionPersonalIdNull() : first.SetOperadorModificacionIdNull()
        Assert.Equal({True, False, True, False, True}, isNull(first))
        first.SetTotalNull() : first.SetFechaModificacionNull()
        Assert.Equal({True, True, True, True, True}, isNull(first))

        ' Each read is wrapped in a lambda so that Assert.Throws runs it; reading a null typed
        ' column throws StrongTypingException, whose message quotes the column name.
        Dim reads As New Dictionary(Of String, Func(Of Object)) From {
            {"Cantidad", Function() second.Cantidad}, {"Total", Function() second.Total},
            {"LiquidacionPersonalId", Function() second.LiquidacionPersonalId},
            {"FechaModificacion", Function() second.FechaModificacion},
            {"OperadorModificacionId", Function() second.OperadorModificacionId}}
        For Each read In reads
            Assert.Contains("'" & read.Key & "'", Assert.Throws(Of StrongTypingException)(read.Value).Message)
        Next
    End Sub

    <Fact>
    Public Sub RemovesANovedad()
        Dim table = NewDataSet().PersonalNovedades
        table.RemovePersonalNovedadesRow(table.FindById(Id1))
        Assert.Equal(1, table.Count)
        Assert.Null(table.FindById(Id1))
        Assert.Equal(Id2, table(0).Id)
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim table = NewDataSet().PersonalNovedades
        Dim seen As New List(Of String)
        Dim rows As New List(Of PersonalNovedadesRow)
        ' One handler per event tags its entries with the event name, so seen captures the order
        ' across all four events.
        Dim record = Function(name As String) New PersonalNovedadesRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(name & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler table.PersonalNovedadesRowChanging, record("Changing")
        AddHandler table.PersonalNovedadesRowChanged, record("Changed")
        AddHandler table.PersonalNovedadesRowDeleting, record("Deleting")
        AddHandler table.PersonalNovedadesRowDeleted, record("Deleted")

        Dim row = table.FindById(Id2)
        ' Changing a value on an attached row raises Changing then Changed with action Change, and
        ' removing it raises Deleting then Deleted.
        row.Importe = 5.0F
        table.RemovePersonalNovedadesRow(row)
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        ' Every event carries the same typed row instance.
        Assert.All(rows, Sub(r) Assert.Same(row, r))
        seen.Clear()
        ' Id2 can be added again because the removed row no longer holds the key, and adding fires
        ' only Changing and Changed with action Add.
        table.AddPersonalNovedadesRow(Id2, Personal, 1, 10, 3, 3, 2026, 1.0F, 1.0F, Liquidacion, Alta, Operador, Alta, Operador)
        Assert.Equal({"Changing Add", "Changed Add"}, seen)
        Assert.Same(table.FindById(Id2), rows.Last())
    End Sub

    <Fact>
    Public Sub GoesThroughTheNovedadesInOrder()
        Dim table = NewDataSet().PersonalNovedades
        Dim ids As New List(Of Guid)
        ' Typed enumeration follows insertion order.
        For Each row As PersonalNovedadesRow In table
            ids.Add(row.Id)
        Next
        Assert.Equal({Id1, Id2}, ids)
        Assert.Equal(2, table.Count)
        Assert.Equal(Id2, table(1).Id)
    End Sub

    <Fact>
    Public Sub CopiesTyped()
        Dim ds = NewDataSet()
        ' Set before cloning so the clone can be checked for carrying the mode over.
        ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.ExcludeSchema
        Dim clone = Assert.IsType(Of PersonalNovedadesDataSet)(ds.Clone())
        Assert.Equal(0, clone.PersonalNovedades.Count)
        ' The clone has no rows but keeps all 14 columns and the Id key.
        Assert.Equal(14, clone.PersonalNovedades.Columns.Count)
        Assert.Equal({clone.PersonalNovedades.IdColumn}, clone.PersonalNovedades.PrimaryKey)
        Assert.Equal(System.Data.SchemaSerializationMode.ExcludeSchema, clone.SchemaSerializationMode)

        Dim copy = Assert.IsType(Of PersonalNovedadesDataSet)(ds.Copy())
        AssertTwo(copy.PersonalNovedades)
        ' Editing and removing rows in the copy must leave the original untouched, which the
        ' AssertTwo on ds below confirms.
        copy.PersonalNovedades.FindById(Id1).Importe = 1.0F
        copy.PersonalNovedades.RemovePersonalNovedadesRow(copy.PersonalNovedades(1))
        AssertTwo(ds.PersonalNovedades)

        ' A table Clone is typed and empty, and it still enforces and finds by the key.
        Dim tableClone = Assert.IsType(Of PersonalNovedadesDataTable)(ds.PersonalNovedades.Clone())
        Assert.Equal(0, tableClone.Count)
        AddTwo(tableClone)
        Assert.Same(tableClone(1), tableClone.FindById(Id2))
        ' Rows added to the table clone do not reach the original.
        Assert.Equal(2, ds.PersonalNovedades.Count)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsXml()
        Dim file = Path.GetTempFileName()
        Try
            ' WriteSchema stores the schema with the data, and reading it into a new typed data
            ' set must restore both rows with their types.
            NewDataSet().WriteXml(file, XmlWriteMode.WriteSchema)
            Dim loaded As New PersonalNovedadesDataSet()
            loaded.ReadXml(file)
            AssertTwo(loaded.PersonalNovedades)
        Finally
            ' Finally removes the temp file even when an assertion fails.
            IO.File.Delete(file)
        End Try
    End Sub

    Private Shared Function ThroughXmlSerializer(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Using stream As New MemoryStream()
            serializer.Serialize(stream, value)
            ' Rewinding is needed, because otherwise deserialization would start reading at the
            ' end of the stream.
            stream.Position = 0
            Return CType(serializer.Deserialize(stream), T)
        End Using
    End Function

    <Fact>
    Public Sub TravelsThroughXmlSerializer()
        ' The round trip must succeed whether or not the schema travels with the data set.
        For Each mode In {System.Data.SchemaSerializationMode.IncludeSchema, System.Data.SchemaSerializationMode.ExcludeSchema}
            Dim ds = NewDataSet()
            ds.SchemaSerializationMode = mode
            AssertTwo(ThroughXmlSerializer(ds).PersonalNovedades)
        Next
        ' A standalone typed table must round-trip as well.
        AssertTwo(ThroughXmlSerializer(AddTwo(New PersonalNovedadesDataTable())))

        Dim xs As New XmlSchemaSet()
        Assert.NotNull(PersonalNovedadesDataSet.GetTypedDataSetSchema(xs))
        Assert.NotNull(PersonalNovedadesDataTable.GetTypedTableSchema(xs))
        ' Each schema method is called a second time on the same set, and exactly one schema for
        ' the data set namespace must remain.
        PersonalNovedadesDataSet.GetTypedDataSetSchema(xs)
        PersonalNovedadesDataTable.GetTypedTableSchema(xs)
        Assert.Single(xs.Schemas("http://tempuri.org/PersonalNovedadesDataSet.xsd"))
    End Sub

#Disable Warning SYSLIB0011
    Private Shared Function ThroughBinaryFormatter(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function
#Enable Warning SYSLIB0011

    <Fact>
    Public Sub TravelsThroughBinaryFormatter()
        ' Both the data set and a standalone table must come back with equal rows.
        AssertTwo(ThroughBinaryFormatter(NewDataSet()).PersonalNovedades)
        AssertTwo(ThroughBinaryFormatter(AddTwo(New PersonalNovedadesDataTable())))
    End Sub
End Class
