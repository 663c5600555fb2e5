Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports telmevik.Data
Imports Xunit

Public Class NotasDeVentaDataSetTests

    ''' <summary>
    ''' One shared Guid fills the alta, modificacion and autoriza operator columns of every row, so
    ''' the expected tuple in the record test can repeat a single value.
    ''' </summary>
    Private Shared ReadOnly Operador As Guid = Guid.NewGuid()

    ''' <summary>
    ''' Fresh Guids for Id, ComprobanteId and ClienteId let several calls share a data set without
    ''' breaking the Id key, while the texts derive from numero: 101 gives LCN "LCN-101" and
    ''' Concepto "Nota 101"; PuntoVenta is always 4.
    ''' </summary>
    Private Shared Function AgregarNota(ds As NotasDeVentaDataSet, letra As String, numero As Integer) As NotasDeVentaDataSet.NotasDeVentaRow
        Return ds.NotasDeVenta.AddNotasDeVentaRow(Guid.NewGuid(), Guid.NewGuid(), "LCN-" & numero, Guid.NewGuid(), "Venta", letra, 4, numero,
            "Nota " & numero, #2026-11-30#, 1500.5D, 315.11D, 2, 4, #2026-12-01#, Operador, 5, #2026-12-02#, Operador, Operador)
    End Function

    <Fact>
    Public Sub Create_HoldsTheNotasDeVentaTableWithItsColumnsAndKey()
        Dim ds As New NotasDeVentaDataSet()
        Dim g = GetType(Guid), s = GetType(String), i = GetType(Integer), d = GetType(Date), m = GetType(Decimal)
        Dim esperadas = {("Id", g), ("ComprobanteId", g), ("LCN", s), ("ClienteId", g), ("NotaVentaTipo", s), ("LetraComprobante", s),
            ("PuntoVenta", i), ("NumeroComprobante", i), ("Concepto", s), ("FechaNotaVenta", d), ("ImporteNeto", m), ("ImporteIva", m),
            ("EstadoVentaId", i), ("SucursalAltaId", i), ("FechaAlta", d), ("OperadorAltaId", g), ("SucursalModificacionId", i),
            ("FechaModificacion", d), ("OperadorModificacionId", g), ("OperadorAutoriza", g)}

        Assert.Same(ds.NotasDeVenta, ds.Tables("NotasDeVenta"))
        ' Assert.Equal compares the sequences in order, so the columns' positions must match this
        ' list, which is also the argument order of AddNotasDeVentaRow.
        Assert.Equal(esperadas, ds.NotasDeVenta.Columns.Cast(Of DataColumn)().Select(Function(c) (c.ColumnName, c.DataType)))
        ' Id is the only key column, which is what FindById searches and what the duplicate test
        ' relies on.
        Assert.Equal({ds.NotasDeVenta.IdColumn}, ds.NotasDeVenta.PrimaryKey)
    End Sub

    <Fact>
    Public Sub Record_AddsNotasByValuesAndByNewRow()
        Dim ds As New NotasDeVentaDataSet()
        Dim primera = AgregarNota(ds, "A", 101)
        Dim segunda = ds.NotasDeVenta.NewNotasDeVentaRow()
        segunda.Id = Guid.NewGuid()
        segunda.ComprobanteId = Guid.NewGuid()
        segunda.NotaVentaTipo = "Devolucion"
        segunda.LetraComprobante = "B"
        segunda.PuntoVenta = 7
        segunda.NumeroComprobante = 202
        ds.NotasDeVenta.AddNotasDeVentaRow(segunda)

        ' Both the indexer and For Each return rows in the order they were added, and as the same
        ' instances that were handed back.
        Assert.Equal(2, ds.NotasDeVenta.Count)
        Assert.Same(primera, ds.NotasDeVenta(0))
        Assert.Same(segunda, ds.NotasDeVenta(1))
        Dim vistas As New List(Of NotasDeVentaDataSet.NotasDeVentaRow)
        For Each nota As NotasDeVentaDataSet.NotasDeVentaRow In ds.NotasDeVenta
            vistas.Add(nota)
        Next
        Assert.Equal({primera, segunda}, vistas)
        ' The random Guid columns are left out; every other value passed by AgregarNota must come
        ' back unchanged through the typed properties.
        Assert.Equal(("LCN-101", "A", 4, 101, "Nota 101", #2026-11-30#, 1500.5D, 315.11D, 2, 4, #2026-12-01#, Operador, 5, #2026-12-02#, Operador, Operador),
            (primera.LCN, primera.LetraComprobante, primera.PuntoVenta, primera.NumeroComprobante, primera.Concepto, primera.FechaNotaVenta,
             primera.ImporteNeto, primera.ImporteIva, primera.EstadoVentaId, primera.SucursalAltaId, primera.FechaAlta, primera.OperadorAltaId,
             primera.SucursalModificacionId, primera.FechaModificacion, primera.OperadorModificacionId, primera.OperadorAutoriza))
        Assert.Equal(("Devolucion", "B", 7, 202), (segunda.NotaVentaTipo, segunda.LetraComprobante, segunda.PuntoVenta, segunda.NumeroComprobante))
    End Sub

    <Fact>
    Public Sub Find_ReturnsTheNotaForItsIdAndNothingForAnUnknownId()
        Dim ds As New NotasDeVentaDataSet()
        AgregarNota(ds, "A", 1)
        Dim buscada = AgregarNota(ds, "B", 2)

        Assert.Same(buscada, ds.NotasDeVenta.FindById(buscada.Id))
        ' An unknown key yields Nothing rather than an exception, so callers must check the
        ' result.
        Assert.Null(ds.NotasDeVenta.FindById(Guid.NewGuid()))
    End Sub

    <Fact>
    Public Sub Remove_TakesTheNotaOut()
        Dim ds As New NotasDeVentaDataSet()
        Dim quitada = AgregarNota(ds, "A", 1)
        Dim id = quitada.Id
        AgregarNota(ds, "B", 2)

        ds.NotasDeVenta.RemoveNotasDeVentaRow(quitada)

        ' The row is gone from the table, not just marked, since Count falls from 2 to 1 and the
        ' key no longer resolves.
        Assert.Equal(1, ds.NotasDeVenta.Count)
        Assert.Null(ds.NotasDeVenta.FindById(id))
    End Sub

    <Fact>
    Public Sub OptionalFields_AreNullUntilSetAndCanBeCleared()
        Dim nota = New NotasDeVentaDataSet().NotasDeVenta.NewNotasDeVentaRow()

        ' A fresh row holds nulls, and reading a null column through its typed property throws
        ' StrongTypingException naming the column in quotes; IsXxxNull is the way to check first.
        Assert.True(nota.IsConceptoNull())
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() nota.Concepto)
        Assert.Contains("'Concepto'", ex.Message)

        nota.ImporteNeto = 99.9D
        Assert.False(nota.IsImporteNetoNull())
        ' SetImporteNetoNull puts the column back to null after a value was set.
        nota.SetImporteNetoNull()
        Assert.True(nota.IsImporteNetoNull())
    End Sub

    <Fact>
    Public Sub RowEvents_FireWithTheTypedRowAndAction()
        Dim ds As New NotasDeVentaDataSet()
        Dim vistos As New List(Of (String, NotasDeVentaDataSet.NotasDeVentaRow, DataRowAction))
        AddHandler ds.NotasDeVenta.NotasDeVentaRowChanging, Sub(s, e) vistos.Add(("Changing", e.Row, e.Action))
        AddHandler ds.NotasDeVenta.NotasDeVentaRowChanged, Sub(s, e) vistos.Add(("Changed", e.Row, e.Action))
        AddHandler ds.NotasDeVenta.NotasDeVentaRowDeleting, Sub(s, e) vistos.Add(("Deleting", e.Row, e.Action))
        AddHandler ds.NotasDeVenta.NotasDeVentaRowDeleted, Sub(s, e) vistos.Add(("Deleted", e.Row, e.Action))

        Dim nota = AgregarNota(ds, "A", 1)
        nota.Delete()

        ' The list is compared in order, so this pins that Changing precedes Changed on the add
        ' and Deleting precedes Deleted on Delete, each with the typed row and matching action.
        Assert.Equal({("Changing", nota, DataRowAction.Add), ("Changed", nota, DataRowAction.Add),
                      ("Deleting", nota, DataRowAction.Delete), ("Deleted", nota, DataRowAction.Delete)}, vistos)
    End Sub

    <Fact>
    Public Sub SaveAndLoad_XmlWithSchemaGivesBackTheNotas()
        Dim ds As New NotasDeVentaDataSet()
        Dim a = AgregarNota(ds, "A", 11)
        Dim b = AgregarNota(ds, "B", 12)
        Dim archivo As New StringWriter()
        ' WriteSchema embeds the schema in the text, so the empty data set below reads it back
        ' with full column types.
        ds.WriteXml(archivo, XmlWriteMode.WriteSchema)

        Dim leido As New NotasDeVentaDataSet()
        leido.ReadXml(New StringReader(archivo.ToString()))

        Assert.Equal(2, leido.NotasDeVenta.Count)
        For Each original In {a, b}
            Dim nota = leido.NotasDeVenta.FindById(original.Id)
            ' Matching ItemArray shows that dates, decimals and Guids all survive the text round
            ' trip; rows are found by Id because order is not asserted.
            Assert.Equal(original.ItemArray, nota.ItemArray)
        Next
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializer_RoundTripKeepsTheNotas(modo As SchemaSerializationMode)
        ' Both schema modes must give the same rows back through XmlSerializer, which here writes
        ' to and reads from an in-memory string.
        Dim ds As New NotasDeVentaDataSet() With {.SchemaSerializationMode = modo}
        Dim a = AgregarNota(ds, "A", 21)
        Dim b = AgregarNota(ds, "B", 22)
        Dim serializer As New XmlSerializer(GetType(NotasDeVentaDataSet))
        Dim texto As New StringWriter()
        serializer.Serialize(texto, ds)

        Dim leido = DirectCast(serializer.Deserialize(New StringReader(texto.ToString())), NotasDeVentaDataSet)

        Assert.Equal(2, leido.NotasDeVenta.Count)
        Assert.Equal(a.ItemArray, leido.NotasDeVenta.FindById(a.Id).ItemArray)
        Assert.Equal("B", leido.NotasDeVenta.FindById(b.Id).LetraComprobante)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatter_RoundTripKeepsTheNotas(modo As SchemaSerializationMode)
        Dim ds As New NotasDeVentaDataSet() With {.SchemaSerializationMode = modo}
        Dim a = AgregarNota(ds, "A", 31)
        Dim b = AgregarNota(ds, "B", 32)
        Dim formatter As New BinaryFormatter()
        Dim flujo As New MemoryStream()
        formatter.Serialize(flujo, ds)
        ' Serialize leaves the stream at its end, so it is rewound before Deserialize reads it.
        flujo.Position = 0

        Dim leido = DirectCast(formatter.Deserialize(flujo), NotasDeVentaDataSet)

        Assert.Equal(2, leido.NotasDeVenta.Count)
        Assert.Equal(a.ItemArray, leido.NotasDeVenta.FindById(a.Id).ItemArray)
        Assert.Equal(32, leido.NotasDeVenta.FindById(b.Id).NumeroComprobante)
    End Sub

    <Fact>
    Public Sub SchemaPublishing_AddsTheSchemaOnceAndNamesTheTableType()
        Dim esquemas As New XmlSchemaSet()
        ' Called twice on the same set, the schema is added only once, so the count stays 1.
        NotasDeVentaDataSet.GetTypedDataSetSchema(esquemas)
        NotasDeVentaDataSet.GetTypedDataSetSchema(esquemas)
        Assert.Equal(1, esquemas.Count)

        Dim tipo = NotasDeVentaDataSet.NotasDeVentaDataTable.GetTypedTableSchema(New XmlSchemaSet())
        ' The table's schema type carries a tableTypeName attribute whose fixed value names the
        ' typed table class.
        Dim nombre = tipo.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(at) at.Name = "tableTypeName")
        Assert.Equal("NotasDeVentaDataTable", nombre.FixedValue)
    End Sub

    <Fact>
    Public Sub Copies_KeepTheTypedTable()
        Dim ds As New NotasDeVentaDataSet()
        Dim a = AgregarNota(ds, "A", 41)
        AgregarNota(ds, "B", 42)

        ' Clone keeps the typed data set and table classes but copies no rows, so Count is 0.
        Dim clon = Assert.IsType(Of NotasDeVentaDataSet)(ds.Clone())
        Assert.IsType(Of NotasDeVentaDataSet.NotasDeVentaDataTable)(clon.NotasDeVenta)
        Assert.Equal(0, clon.NotasDeVenta.Count)

        ' Copy of the table keeps both the typed class and the rows, so FindById still works on
        ' the copy.
        Dim copia = Assert.IsType(Of NotasDeVentaDataSet.NotasDeVentaDataTable)(ds.NotasDeVenta.Copy())
        Assert.Equal(2, copia.Count)
        Assert.Equal("A", copia.FindById(a.Id).LetraComprobante)

        ds.Tables.Remove("NotasDeVenta")
        ' After the table is taken out of Tables, the typed NotasDeVenta property returns Nothing.
        Assert.Null(ds.NotasDeVenta)
    End Sub

    <Fact>
    Public Sub Rules_RefuseADuplicateIdAndAMissingNotaVentaTipo()
        Dim ds As New NotasDeVentaDataSet()
        Dim a = AgregarNota(ds, "A", 51)

        Dim repetida = ds.NotasDeVenta.NewNotasDeVentaRow()
        ' Copying ItemArray duplicates the Id, so the add breaks the key and throws
        ' ConstraintException.
        repetida.ItemArray = a.ItemArray
        Assert.Throws(Of ConstraintException)(Sub() ds.NotasDeVenta.AddNotasDeVentaRow(repetida))

        Dim sinTipo = ds.NotasDeVenta.NewNotasDeVentaRow()
        sinTipo.Id = Guid.NewGuid()
        sinTipo.ComprobanteId = Guid.NewGuid()
        sinTipo.LetraComprobante = "B"
        sinTipo.PuntoVenta = 4
        sinTipo.NumeroComprobante = 52
        ' NotaVentaTipo is left unset and refuses nulls, so this add throws
        ' NoNullAllowedException; neither failed add leaves a row behind, so Count stays 1.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.NotasDeVenta.AddNotasDeVentaRow(sinTipo))
        Assert.Equal(1, ds.NotasDeVenta.Count)
    End Sub
End Class
