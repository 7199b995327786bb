Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports telmevik.Data
Imports Xunit

Public Class TempLibroIvaDataSetTests

    ''' <summary>
    ''' Each test calls this for a fresh set holding the rows with Iva_Id 1 and 2, so one test's
    ''' edits, deletes or nulls never reach another test.
    ''' </summary>
    Private Shared Function Filled() As TempLibroIvaDataSet
        Dim ds As New TempLibroIvaDataSet()
        ds.TempLibroIva.AddTempLibroIvaRow(1D, 1, 1, "FA", "A", 1, #3/1/2026#, #3/2/2026#, "Compra de insumos", "30-70809010-4", 1000.0F, 0.0F, 210.0F, 0.0F, 0.0F, 1210.0F, 0)
        ds.TempLibroIva.AddTempLibroIvaRow(2D, 2, 1, "FB", "B", 2, #3/5/2026#, #3/5/2026#, "Venta mostrador", "20-12345678-6", 500.0F, 50.0F, 0.0F, 52.5F, 0.0F, 602.5F, 1)
        Return ds
    End Function

    ''' <summary>
    ''' Every round-trip test ends here; it checks a count, a String, a Single and a Date, so a
    ''' column type lost in transit would fail one of these comparisons.
    ''' </summary>
    Private Shared Sub AssertEntries(ByVal table As TempLibroIvaDataSet.TempLibroIvaDataTable)
        Assert.Equal(2, table.Count)
        Assert.Equal("Compra de insumos", table.FindByIva_Id(1D).Cpto)
        Assert.Equal(602.5F, table.FindByIva_Id(2D).ITotal)
        Assert.Equal(#3/5/2026#, table.FindByIva_Id(2D).Fecha)
    End Sub

    <Fact>
    Public Sub CreateHoldsTypedTableKeyedByIvaId()
        Dim ds As New TempLibroIvaDataSet()
        Assert.Same(ds.TempLibroIva, ds.Tables("TempLibroIva"))
        ' Seventeen columns, matching the 17 arguments that AddTempLibroIvaRow takes in Filled.
        Assert.Equal(17, ds.TempLibroIva.Columns.Count)
        Assert.Equal(GetType(Decimal), ds.TempLibroIva.Iva_IdColumn.DataType)
        Assert.Equal(GetType(Date), ds.TempLibroIva.FechaColumn.DataType)
        Assert.Equal(GetType(Single), ds.TempLibroIva.ITotalColumn.DataType)
        ' Iva_Id is the only key column, which is what FindByIva_Id searches and what the
        ' duplicate check in AddRefusesDuplicateOrMissingIvaId enforces.
        Assert.Equal({ds.TempLibroIva.Iva_IdColumn}, ds.TempLibroIva.PrimaryKey)
    End Sub

    <Fact>
    Public Sub AddEntriesAndReadThemBack()
        Dim ds = Filled()
        Dim row = ds.TempLibroIva.NewTempLibroIvaRow()
        row.Iva_Id = 3D
        row.Cpto = "Servicio de limpieza"
        row.Cuit = "27-23456789-1"
        row.ITotal = 121.0F
        ' Columns left unset on a row from NewTempLibroIvaRow stay null, but Iva_Id must be set
        ' first because the key column rejects null.
        ds.TempLibroIva.AddTempLibroIvaRow(row)

        Assert.Equal(3, ds.TempLibroIva.Count)
        Assert.Equal("30-70809010-4", ds.TempLibroIva(0).Cuit)
        ' TipoLibro is read back as a Byte, so the expected value has to be CByte(2) for
        ' Assert.Equal to compare like types.
        Assert.Equal(CByte(2), ds.TempLibroIva(1).TipoLibro)
        Assert.Equal("Servicio de limpieza", ds.TempLibroIva(2).Cpto)
        Dim ids As New List(Of Decimal)
        For Each r As TempLibroIvaDataSet.TempLibroIvaRow In ds.TempLibroIva
            ids.Add(r.Iva_Id)
        Next
        Assert.Equal({1D, 2D, 3D}, ids)
    End Sub

    <Fact>
    Public Sub AddRefusesDuplicateOrMissingIvaId()
        Dim ds = Filled()
        Dim twin = ds.TempLibroIva.NewTempLibroIvaRow()
        twin.Iva_Id = 1D
        ' Iva_Id 1 already exists, so the primary-key uniqueness constraint rejects the twin.
        Assert.Throws(Of ConstraintException)(Sub() ds.TempLibroIva.AddTempLibroIvaRow(twin))
        ' A fresh row has no Iva_Id, and the key column does not allow null.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.TempLibroIva.AddTempLibroIvaRow(ds.TempLibroIva.NewTempLibroIvaRow()))
        ' Neither failed add leaves a row behind.
        Assert.Equal(2, ds.TempLibroIva.Count)
    End Sub

    <Fact>
    Public Sub FindByIvaIdReturnsEntryOrNothing()
        Dim ds = Filled()
        Assert.Equal("Venta mostrador", ds.TempLibroIva.FindByIva_Id(2D).Cpto)
        Assert.Null(ds.TempLibroIva.FindByIva_Id(99D))
    End Sub

    <Fact>
    Public Sub RemoveEntry()
        Dim ds = Filled()
        ds.TempLibroIva.RemoveTempLibroIvaRow(ds.TempLibroIva.FindByIva_Id(1D))
        Assert.Equal(1, ds.TempLibroIva.Count)
        Assert.Null(ds.TempLibroIva.FindByIva_Id(1D))
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreMarkedAndRefusedOnRead()
        Dim row = Filled().TempLibroIva.FindByIva_Id(1D)
        Assert.False(row.IsCptoNull())
        ' SetCptoNull and SetITotalNull store DBNull, after which the typed getters throw, so
        ' callers must check IsCptoNull or IsITotalNull first.
        row.SetCptoNull()
        row.SetITotalNull()
        Assert.True(row.IsCptoNull())
        Assert.True(row.IsITotalNull())
        Assert.Throws(Of StrongTypingException)(Function() row.Cpto)
        Assert.Throws(Of StrongTypingException)(Function() row.ITotal)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTypedRowAndAction()
        Dim ds = Filled()
        ' AcceptChanges makes the filled rows Unchanged, so the edit below reports Change and the
        ' deleted row keeps an Original version to read.
        ds.AcceptChanges()
        Dim seen As New List(Of String)
        Dim table = ds.TempLibroIva
        AddHandler table.TempLibroIvaRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Iva_Id)
        AddHandler table.TempLibroIvaRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Iva_Id)
        AddHandler table.TempLibroIvaRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & e.Row.Iva_Id)
        ' After Delete the row has no Current version and reading e.Row.Iva_Id would throw, so the
        ' id is read through the Original version.
        AddHandler table.TempLibroIvaRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & e.Row("Iva_Id", DataRowVersion.Original))

        table.AddTempLibroIvaRow(7D, 1, 1, "NC", "C", 1, #3/9/2026#, #3/9/2026#, "Nota de crédito", "30-70809010-4", -100.0F, 0.0F, -21.0F, 0.0F, 0.0F, -121.0F, 0)
        table.FindByIva_Id(2D).Cpto = "Venta mostrador anulada"
        table.FindByIva_Id(1D).Delete()

        ' Each action raises its Changing or Deleting event before its Changed or Deleted event,
        ' and the actions appear in call order: add, then edit, then delete.
        Assert.Equal({"Changing Add 7", "Changed Add 7", "Changing Change 2", "Changed Change 2", "Deleting Delete 1", "Deleted Delete 1"}, seen)
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlKeepEntries()
        Dim xml As New StringWriter()
        ' WriteSchema writes the inline schema ahead of the data, and ReadXml then reads both into
        ' the empty typed set.
        Filled().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New TempLibroIvaDataSet()
        back.ReadXml(New StringReader(xml.ToString()))
        AssertEntries(back.TempLibroIva)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsDataSetAndStandaloneTable()
        Dim ds = Filled()
        Dim back = CType(XmlRoundTrip(ds), TempLibroIvaDataSet)
        AssertEntries(back.TempLibroIva)

        Dim table As New TempLibroIvaDataSet.TempLibroIvaDataTable()
        For Each r As TempLibroIvaDataSet.TempLibroIvaRow In ds.TempLibroIva
            ' ImportRow copies each row, with its values and state, into a table that belongs to
            ' no DataSet, so the standalone table gets its own serialization test.
            table.ImportRow(r)
        Next
        AssertEntries(CType(XmlRoundTrip(table), TempLibroIvaDataSet.TempLibroIvaDataTable))
    End Sub

    Private Shared Function XmlRoundTrip(ByVal value As Object) As Object
        ' The serializer is built for the runtime type, so the typed set and the typed table each
        ' go through their own XML form.
        Dim serializer As New XmlSerializer(value.GetType())
        Dim text As New StringWriter()
        serializer.Serialize(text, value)
        Return serializer.Deserialize(New StringReader(text.ToString()))
    End Function

    <Fact>
    Public Sub TypedSchemasAddTheDataSetSchemaOnce()
        Dim xs As New XmlSchemaSet()
        TempLibroIvaDataSet.GetTypedDataSetSchema(xs)
        TempLibroIvaDataSet.GetTypedDataSetSchema(xs)
        TempLibroIvaDataSet.TempLibroIvaDataTable.GetTypedTableSchema(xs)
        ' Two calls for the set and one for the table still leave a single schema in the set.
        Assert.Equal(1, xs.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripKeepsTypedTable(ByVal mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' Both modes must restore the table as TempLibroIvaDataTable, not as a plain DataTable.
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
#Disable Warning SYSLIB0011
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream is rewound so Deserialize starts reading at the first byte that Serialize
        ' wrote.
        stream.Position = 0
        Dim back = CType(formatter.Deserialize(stream), TempLibroIvaDataSet)
#Enable Warning SYSLIB0011
        Assert.IsType(Of TempLibroIvaDataSet.TempLibroIvaDataTable)(back.Tables("TempLibroIva"))
        AssertEntries(back.TempLibroIva)
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTypes()
        Dim ds = Filled()
        Dim clone = CType(ds.Clone(), TempLibroIvaDataSet)
        ' Clone copies only the structure, so it has no rows, while Copy at the next check carries
        ' the rows as well.
        Assert.Equal(0, clone.TempLibroIva.Count)
        Assert.Equal(17, clone.TempLibroIva.Columns.Count)
        Assert.Same(clone.Tables("TempLibroIva"), clone.TempLibroIva)
        AssertEntries(CType(ds.Copy(), TempLibroIvaDataSet).TempLibroIva)
        ' The table-level Clone also returns the typed table class.
        Assert.IsType(Of TempLibroIvaDataSet.TempLibroIvaDataTable)(ds.TempLibroIva.Clone())
    End Sub
End Class
