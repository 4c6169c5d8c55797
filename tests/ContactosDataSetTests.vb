''' <summary>
''' Tests the typed contact data set: adding rows by position and by property, tracking nulls per
''' column, lookup and constraints on the Id key, removal, change events, and keeping rows through
''' XML files, XmlSerializer, Copy/Clone and BinaryFormatter. Most tests build their data with
''' TwoContacts and check it with AssertTwoContacts. A round trip therefore passes only if a full
''' row and a mostly null row both keep their values and their null flags. The two Guid fields are
''' the keys that every lookup uses.
''' </summary>
Public Class ContactosDataSetTests

    Private ReadOnly anaId As Guid = Guid.NewGuid()
    Private ReadOnly betoId As Guid = Guid.NewGuid()

    ' Ana has every field; Beto has only Id and Denominacion.
    Private Function TwoContacts() As ContactosDataSet
        Dim ds As New ContactosDataSet()
        ds.Contactos.AddContactosRow(anaId, "Ana", "Calle 1", "ana@mail.test", 7, "222", "333", "600", "amiga")
        ' Nothing passed for the integer Localidad_Id argument becomes 0, not null, so the
        ' returned row is marked null explicitly; AssertTwoContacts depends on that.
        ds.Contactos.AddContactosRow(betoId, "Beto", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing).SetLocalidad_IdNull()
        Return ds
    End Function

    ''' <summary>
    ''' Checks the row count, one value from each row, and that Beto's Email and Localidad_Id are
    ''' still null; every round-trip test ends here.
    ''' </summary>
    Private Sub AssertTwoContacts(table As ContactosDataSet.ContactosDataTable)
        Assert.Equal(2, table.Count)
        Dim ana = table.FindById(anaId)
        Assert.Equal("ana@mail.test", ana.Email)
        Assert.Equal(7, ana.Localidad_Id)
        Dim beto = table.FindById(betoId)
        Assert.Equal("Beto", beto.Denominacion)
        Assert.True(beto.IsEmailNull())
        Assert.True(beto.IsLocalidad_IdNull())
    End Sub

    <Fact>
    Public Sub KeepsContactsWithTypedFields()
        Dim ds As New ContactosDataSet()
        ds.Contactos.AddContactosRow(anaId, "Ana", "Calle 1", "ana@mail.test", 7, "222", "333", "600", "amiga")
        Dim row = ds.Contactos.NewContactosRow()
        row.Id = betoId
        row.Denominacion = "Beto"
        row.Localidad_Id = 3
        ds.Contactos.AddContactosRow(row)

        ' The typed Contactos property must be the same table object that the set holds under the
        ' name "Contactos".
        Assert.Same(ds.Contactos, ds.Tables("Contactos"))
        Assert.Equal(2, ds.Contactos.Count)
        Dim ana = ds.Contactos(0)
        ' The nine columns are compared in the same order as AddContactosRow's parameters.
        Assert.Equal(New Object() {anaId, "Ana", "Calle 1", "ana@mail.test", 7, "222", "333", "600", "amiga"},
                     New Object() {ana.Id, ana.Denominacion, ana.Domicilio, ana.Email, ana.Localidad_Id, ana.Tel2, ana.Tel3, ana.Celular, ana.Comentarios})
        Assert.Equal(3, ds.Contactos(1).Localidad_Id)
        Dim names As New List(Of String)
        ' Enumeration yields rows in the order they were added, Ana then Beto.
        For Each contacto As ContactosDataSet.ContactosRow In ds.Contactos
            names.Add(contacto.Denominacion)
        Next
        Assert.Equal({"Ana", "Beto"}, names)
    End Sub

    <Fact>
    Public Sub NullFieldsAreReportedAndThrowOnRead()
        Dim row = TwoContacts().Contactos.FindById(anaId)
        Assert.False(row.IsCelularNull())
        row.SetCelularNull()
        Assert.True(row.IsCelularNull())
        ' A null column throws StrongTypingException naming the column instead of returning
        ' Nothing, and the value-type Localidad_Id behaves the same.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.Celular)
        Assert.Contains("'Celular'", ex.Message)
        row.SetLocalidad_IdNull()
        ex = Assert.Throws(Of StrongTypingException)(Function() row.Localidad_Id)
        Assert.Contains("'Localidad_Id'", ex.Message)
    End Sub

    <Fact>
    Public Sub FindsByIdAndRejectsDuplicateOrMissingId()
        Dim ds = TwoContacts()
        Assert.Equal("Ana", ds.Contactos.FindById(anaId).Denominacion)
        ' An unknown Id gives Nothing rather than an exception.
        Assert.Null(ds.Contactos.FindById(Guid.NewGuid()))
        ' A second row with Ana's Id breaks the key and raises ConstraintException; a row with no
        ' Id raises NoNullAllowedException.
        Assert.Throws(Of ConstraintException)(Sub() ds.Contactos.AddContactosRow(anaId, "Otra", Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing))
        Dim noId = ds.Contactos.NewContactosRow()
        noId.Denominacion = "Sin Id"
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Contactos.AddContactosRow(noId))
        ' The count of 2 shows that neither failed add left a row in the table.
        Assert.Equal(2, ds.Contactos.Count)
    End Sub

    <Fact>
    Public Sub RemovesContact()
        Dim ds = TwoContacts()
        ds.Contactos.RemoveContactosRow(ds.Contactos.FindById(anaId))
        Assert.Equal(1, ds.Contactos.Count)
        Assert.Null(ds.Contactos.FindById(anaId))
        Assert.Equal(betoId, ds.Contactos(0).Id)
    End Sub

    <Fact>
    Public Sub RaisesTypedChangeEventsInOrder()
        Dim ds As New ContactosDataSet()
        Dim seen As New List(Of String)
        Dim rows As New List(Of ContactosDataSet.ContactosRow)
        ' record returns a handler bound to a label, so one lambda serves all four events and seen
        ' keeps the order in which they fired.
        Dim record = Function(name As String) New ContactosDataSet.ContactosRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(name & ":" & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler ds.Contactos.ContactosRowChanging, record("Changing")
        AddHandler ds.Contactos.ContactosRowChanged, record("Changed")
        AddHandler ds.Contactos.ContactosRowDeleting, record("Deleting")
        AddHandler ds.Contactos.ContactosRowDeleted, record("Deleted")

        Dim row = ds.Contactos.AddContactosRow(anaId, "Ana", Nothing, Nothing, 1, Nothing, Nothing, Nothing, Nothing)
        row.Email = "ana@mail.test"
        ds.Contactos.RemoveContactosRow(row)

        ' Each operation raises a before and an after event: the add, the single Email change,
        ' then the removal, each with the same row.
        Assert.Equal({"Changing:Add", "Changed:Add", "Changing:Change", "Changed:Change", "Deleting:Delete", "Deleted:Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub XmlFileRoundTripsContacts()
        Dim file = Path.GetTempFileName()
        Try
            TwoContacts().WriteXml(file, XmlWriteMode.WriteSchema)
            Dim read As New ContactosDataSet()
            read.ReadXml(file)
            AssertTwoContacts(read.Contactos)
        Finally
            ' The temporary file is deleted in Finally even when an assertion fails.
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsDataSetAndLoneTable()
        Dim text As New StringWriter()
        Dim setSerializer As New XmlSerializer(GetType(ContactosDataSet))
        setSerializer.Serialize(text, TwoContacts())
        Dim ds = CType(setSerializer.Deserialize(New StringReader(text.ToString())), ContactosDataSet)
        AssertTwoContacts(ds.Contactos)

        ' A lone typed table, outside any data set, must also serialize and come back typed.
        Dim table As New ContactosDataSet.ContactosDataTable()
        table.AddContactosRow(anaId, "Ana", Nothing, "ana@mail.test", 7, Nothing, Nothing, Nothing, Nothing)
        text = New StringWriter()
        Dim tableSerializer As New XmlSerializer(GetType(ContactosDataSet.ContactosDataTable))
        tableSerializer.Serialize(text, table)
        Dim readTable = CType(tableSerializer.Deserialize(New StringReader(text.ToString())), ContactosDataSet.ContactosDataTable)
        Assert.Equal("ana@mail.test", readTable.FindById(anaId).Email)

        Dim schemas As New XmlSchemaSet()
        ' The schema is added twice into the same set; a count of 1 shows the second call adds
        ' nothing.
        ContactosDataSet.GetTypedDataSetSchema(schemas)
        ContactosDataSet.GetTypedDataSetSchema(schemas)
        Assert.Equal(1, schemas.Count)
    End Sub

    <Fact>
    Public Sub CopyAndCloneAreTyped()
        Dim ds = TwoContacts()
        Dim copy = CType(ds.Copy(), ContactosDataSet)
        AssertTwoContacts(copy.Contactos)

        Dim clone = CType(ds.Clone(), ContactosDataSet)
        ' Clone copies the structure but no rows, yet its table stays typed, so FindById works
        ' after adding a row.
        Assert.Equal(0, clone.Contactos.Count)
        clone.Contactos.AddContactosRow(anaId, "Ana", Nothing, Nothing, 1, Nothing, Nothing, Nothing, Nothing)
        Assert.Equal("Ana", clone.Contactos.FindById(anaId).Denominacion)

        Dim tableCopy = CType(ds.Contactos.Copy(), ContactosDataSet.ContactosDataTable)
        AssertTwoContacts(tableCopy)
    End Sub

    Private Shared Function BinaryRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        ' The stream is rewound after writing, so deserialization starts at the first byte.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

    <Fact>
    Public Sub BinaryFormatterRoundTripsDataSetAndLoneTable()
        ' ExcludeSchema leaves the schema out of the stream, so the typed class must rebuild the
        ' columns itself.
        For Each mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds = TwoContacts()
            ds.SchemaSerializationMode = mode
            Dim read = BinaryRoundTrip(ds)
            AssertTwoContacts(read.Contactos)
        Next

        Dim table As New ContactosDataSet.ContactosDataTable()
        table.AddContactosRow(anaId, "Ana", Nothing, "ana@mail.test", 7, Nothing, Nothing, Nothing, Nothing)
        Assert.Equal(7, BinaryRoundTrip(table).FindById(anaId).Localidad_Id)
    End Sub
End Class
