Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports Xunit
Imports ProveedoresBultosTable = telmevik.Data.ProveedoresBultosDataSet.ProveedoresBultosDataTable

Public Class ProveedoresBultosDataSetTests

    ''' <summary>
    ''' Holds the eleven columns other than Id and ProveedorId. The null test builds Is…Null,
    ''' Set…Null and the property name from each entry, so a renamed column must be renamed here
    ''' too.
    ''' </summary>
    Private Shared ReadOnly NullableColumns As String() = {"Fecha", "TransporteId", "Cantidad", "Estado", "Peso", "OperadorAltaId",
        "SucursalAltaId", "FechaAlta", "FechaModificacion", "OperadorModificacionId", "SucursalModificacionId"}

    ''' <summary>
    ''' Gives a repeatable Guid per n: the first field is n and the rest are zero, so GuidOf(6) is
    ''' 00000006-0000-0000-0000-000000000000.
    ''' </summary>
    Private Shared Function GuidOf(n As Integer) As Guid
        Return New Guid(n, 0, 0, New Byte(7) {})
    End Function

    ' Two bultos: GuidOf(1) with all 13 values, then GuidOf(6) with only Id, ProveedorId and Cantidad.
    Private Shared Function WithBultos(table As ProveedoresBultosTable) As ProveedoresBultosTable
        table.AddProveedoresBultosRow(GuidOf(1), GuidOf(2), #2026-12-01 08:30#, GuidOf(3), 3, 1, 12.5F, GuidOf(4), 7,
                                      #2026-12-01 09:00#, #2026-12-02 10:15#, GuidOf(5), 8)
        Dim row = table.NewProveedoresBultosRow()
        row.Id = GuidOf(6)
        row.ProveedorId = GuidOf(2)
        row.Cantidad = 2
        table.AddProveedoresBultosRow(row)
        Return table
    End Function

    ''' <summary>
    ''' Compares the count, then each row's ItemArray by position, so order and values must both
    ''' match; empty fields compare as DBNull in both tables.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As DataTable, actual As ProveedoresBultosTable)
        Assert.Equal(expected.Rows.Count, actual.Count)
        For i = 0 To expected.Rows.Count - 1
            Assert.Equal(expected.Rows(i).ItemArray, actual(i).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub RowsAddedBothWaysComeBackInOrder()
        Dim table = WithBultos(New ProveedoresBultosDataSet().ProveedoresBultos)
        Assert.Equal(2, table.Count)
        Dim first = table(0)
        Assert.Equal({GuidOf(1), GuidOf(2), GuidOf(3), GuidOf(4), GuidOf(5)}, {first.Id, first.ProveedorId, first.TransporteId, first.OperadorAltaId, first.OperadorModificacionId})
        Assert.Equal({#2026-12-01 08:30#, #2026-12-01 09:00#, #2026-12-02 10:15#}, {first.Fecha, first.FechaAlta, first.FechaModificacion})
        ' Cantidad is a Short, so CInt lets the array be inferred as Integer alongside Estado and
        ' the Sucursal ids.
        Assert.Equal({3, 1, 7, 8}, {CInt(first.Cantidad), first.Estado, first.SucursalAltaId, first.SucursalModificacionId})
        Assert.Equal(12.5F, first.Peso)
        Dim ids As New List(Of Guid)
        ' Enumerating the table yields rows in the order they were added, whichever overload added
        ' them.
        For Each row As ProveedoresBultosDataSet.ProveedoresBultosRow In table
            ids.Add(row.Id)
        Next
        Assert.Equal({GuidOf(1), GuidOf(6)}, ids)
        ' The value set on the detached row survives the add, compared as a Short.
        Assert.Equal(2S, table(1).Cantidad)
    End Sub

    <Fact>
    Public Sub FindsByIdAndKeepsKeysValid()
        Dim table = WithBultos(New ProveedoresBultosDataSet().ProveedoresBultos)
        Assert.Same(table(1), table.FindById(GuidOf(6)))
        ' An unknown key returns Nothing rather than throwing.
        Assert.Null(table.FindById(GuidOf(9)))

        Dim duplicate = table.NewProveedoresBultosRow()
        duplicate.Id = GuidOf(1)
        duplicate.ProveedorId = GuidOf(2)
        ' Id is the primary key, so reusing GuidOf(1) breaks the unique constraint.
        Assert.Throws(Of ConstraintException)(Sub() table.AddProveedoresBultosRow(duplicate))
        Dim withoutProveedor = table.NewProveedoresBultosRow()
        withoutProveedor.Id = GuidOf(9)
        ' ProveedorId was never set and does not accept null.
        Assert.Throws(Of NoNullAllowedException)(Sub() table.AddProveedoresBultosRow(withoutProveedor))
        ' Both failed adds left the table at its two rows.
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub ChangesAndRemovalsAreReadBackAndRaiseTypedEvents()
        Dim table = WithBultos(New ProveedoresBultosDataSet().ProveedoresBultos)
        Dim row = table(0)
        Dim log As New List(Of String)
        ' Each handler logs the action and whether the typed row passed in is the same object, so
        ' the final assert checks both the order and the arguments of the four events.
        AddHandler table.ProveedoresBultosRowChanging, Sub(s, e) log.Add($"Changing {e.Action} {e.Row Is row}")
        AddHandler table.ProveedoresBultosRowChanged, Sub(s, e) log.Add($"Changed {e.Action} {e.Row Is row}")
        AddHandler table.ProveedoresBultosRowDeleting, Sub(s, e) log.Add($"Deleting {e.Action} {e.Row Is row}")
        AddHandler table.ProveedoresBultosRowDeleted, Sub(s, e) log.Add($"Deleted {e.Action} {e.Row Is row}")

        ' Setting a field fires Changing, then Changed, with action Change; FindById sees the new
        ' value at once.
        row.Estado = 5
        Assert.Equal(5, table.FindById(GuidOf(1)).Estado)
        ' Removal takes the row out of the table rather than only marking it deleted, so the
        ' lookup fails and Count falls to 1.
        table.RemoveProveedoresBultosRow(row)
        Assert.Null(table.FindById(GuidOf(1)))
        Assert.Equal(1, table.Count)
        Assert.Equal({"Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, log)
    End Sub

    <Fact>
    Public Sub EmptyFieldsReportNullAndRefuseTypedReads()
        Dim row = WithBultos(New ProveedoresBultosDataSet().ProveedoresBultos)(0)
        For Each name In NullableColumns
            ' CallByName resolves each generated member by name at run time, so one loop covers
            ' all eleven columns.
            Assert.False(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)))
            CallByName(row, "Set" & name & "Null", CallType.Method)
            Assert.True(CBool(CallByName(row, "Is" & name & "Null", CallType.Method)))
            ' Reading a null column through its typed property throws, and the message names the
            ' column.
            Dim ex = Assert.Throws(Of StrongTypingException)(Function() CallByName(row, name, CallType.Get))
            Assert.Contains($"column '{name}'", ex.Message)
        Next
        ' Nulling the other columns leaves the key untouched.
        Assert.Equal(GuidOf(1), row.Id)
    End Sub

    <Fact>
    Public Sub ClonesAndCopiesKeepTheTypedClasses()
        Dim ds As New ProveedoresBultosDataSet()
        WithBultos(ds.ProveedoresBultos)
        ' Clone copies the schema but no rows and stays the typed class, with its typed properties
        ' bound to the cloned tables and columns.
        Dim clone = Assert.IsType(Of ProveedoresBultosDataSet)(ds.Clone())
        Assert.Same(clone.Tables("ProveedoresBultos"), clone.ProveedoresBultos)
        Assert.Same(clone.ProveedoresBultos.Columns("Id"), clone.ProveedoresBultos.IdColumn)
        Assert.Equal(0, clone.ProveedoresBultos.Count)
        Dim tableClone = Assert.IsType(Of ProveedoresBultosTable)(ds.ProveedoresBultos.Clone())
        Assert.Same(tableClone.Columns("SucursalModificacionId"), tableClone.SucursalModificacionIdColumn)
        ' Copy keeps the schema and the data, including the Single Peso value.
        Dim copy = Assert.IsType(Of ProveedoresBultosDataSet)(ds.Copy())
        AssertSameRows(ds.ProveedoresBultos, copy.ProveedoresBultos)
        Assert.Equal(12.5F, copy.ProveedoresBultos.FindById(GuidOf(1)).Peso)
    End Sub

    <Fact>
    Public Sub XmlRoundTripsKeepTheRows()
        Dim ds As New ProveedoresBultosDataSet()
        WithBultos(ds.ProveedoresBultos)
        Dim text As New StringWriter()
        ' Writes data without schema; the reading data set already defines the columns, so values
        ' parse back to their types.
        ds.WriteXml(text)
        Dim read As New ProveedoresBultosDataSet()
        read.ReadXml(New StringReader(text.ToString()))
        AssertSameRows(ds.ProveedoresBultos, read.ProveedoresBultos)

        ' Runs the XmlSerializer round trip under both schema modes; each must give back the same
        ' rows.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            AssertSameRows(ds.ProveedoresBultos, ThroughXmlSerializer(ds).ProveedoresBultos)
        Next
        ' A typed table built without a data set must also survive XmlSerializer.
        Dim tableOnItsOwn = WithBultos(New ProveedoresBultosTable())
        AssertSameRows(tableOnItsOwn, ThroughXmlSerializer(tableOnItsOwn))
    End Sub

    ''' <summary>
    ''' Serializes to a string and back with an XmlSerializer built for T.
    ''' </summary>
    Private Shared Function ThroughXmlSerializer(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim text As New StringWriter()
        serializer.Serialize(text, value)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), T)
    End Function

    <Fact>
    Public Sub BinaryFormatterRoundTripsInBothRemotingFormats()
        Dim ds As New ProveedoresBultosDataSet()
        WithBultos(ds.ProveedoresBultos)
        ' Covers all four pairs of schema mode and remoting format.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            ds.SchemaSerializationMode = mode
            For Each remotingFormat In {SerializationFormat.Xml, SerializationFormat.Binary}
                ds.RemotingFormat = remotingFormat
                Dim stream As New MemoryStream()
                Dim formatter As New BinaryFormatter()
                formatter.Serialize(stream, ds)
                ' The stream is rewound so Deserialize reads from the start.
                stream.Position = 0
                Dim copy = Assert.IsType(Of ProveedoresBultosDataSet)(formatter.Deserialize(stream))
                AssertSameRows(ds.ProveedoresBultos, copy.ProveedoresBultos)
            Next
        Next
    End Sub
End Class
