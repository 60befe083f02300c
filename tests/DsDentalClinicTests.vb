''' <summary>
''' Checks the typed dsDentalClinic data set. Two helpers each add one known row, and the tests
''' check that the row is stored and raises the table's row-changed event, that it survives XML
''' round trips through the data set and through XmlSerializer, and that each table's schema names
''' its table type.
''' </summary>
Public Class DsDentalClinicTests
    ''' <summary>
    ''' The values are positional, so they must follow the parameter order of the typed add method.
    ''' </summary>
    Private Shared Function AddPatientForm(table As dsDentalClinic.PatientFormDataTable) As dsDentalClinic.PatientFormRow
        Return table.AddPatientFormRow(1, #2026-12-01#, "09:30", 7, 42, "Ana Souza", "34", "F",
            "Dor de dente", "Nenhum", "Nenhum", True, False, False, True, True, False, False, False, False,
            True, "2026-12-15", "Restauração", "Retorno", "Cárie", "Cárie no molar")
    End Function

    Private Shared Function AddSickLeave(table As dsDentalClinic.TrtmntSickLeaveDataTable) As dsDentalClinic.TrtmntSickLeaveRow
        Dim row As Data.DataRow = table.NewRow()
        ' ItemArray fills the columns in order, so the seventh value is the one the second test
        ' reads back through LeaveToColumn.
        row.ItemArray = New Object() {1, "SL-001", #2026-12-01#, "Ana Souza", "34", #2026-12-01#, #2026-12-03#, "Cárie", "3 dias"}
        table.Rows.Add(row)
        Return CType(row, dsDentalClinic.TrtmntSickLeaveRow)
    End Function

    <Fact>
    Public Sub AddedPatientFormIsInTheTableAndRaisesRowChanged()
        Dim ds As New dsDentalClinic()
        Dim changed As dsDentalClinic.PatientFormRow = Nothing
        ' The handler is attached before the row is added, so the lambda captures the row that the
        ' event passes.
        AddHandler ds.PatientForm.PatientFormRowChanged, Sub(sender, e) changed = e.Row

        Dim row As dsDentalClinic.PatientFormRow = AddPatientForm(ds.PatientForm)

        ' Single also fails if the table holds more or fewer than one row.
        Assert.Same(row, ds.PatientForm.Single())
        Assert.Equal("Ana Souza", row("PatientName"))
        Assert.Equal("Cárie no molar", row("Diagnosis"))
        Assert.Same(row, changed)
    End Sub

    <Fact>
    Public Sub AddedSickLeaveIsItemZeroAndRaisesRowChanged()
        Dim ds As New dsDentalClinic()
        Dim changed As dsDentalClinic.TrtmntSickLeaveRow = Nothing
        AddHandler ds.TrtmntSickLeave.TrtmntSickLeaveRowChanged, Sub(sender, e) changed = e.Row

        Dim row As dsDentalClinic.TrtmntSickLeaveRow = AddSickLeave(ds.TrtmntSickLeave)

        Assert.Same(row, ds.TrtmntSickLeave(0))
        Assert.Equal(1, ds.TrtmntSickLeave.Count)
        Assert.Equal(#2026-12-03#, ds.TrtmntSickLeave(0)(ds.TrtmntSickLeave.LeaveToColumn))
        Assert.Same(row, changed)
    End Sub

    <Fact>
    Public Sub DataSetComesBackWholeThroughXml()
        Dim ds As New dsDentalClinic()
        AddPatientForm(ds.PatientForm)
        AddSickLeave(ds.TrtmntSickLeave)
        Dim xml As New StringWriter()
        ds.WriteXml(xml)

        Dim read As New dsDentalClinic()
        read.ReadXml(New StringReader(xml.ToString()))

        ' The arrays are compared element by element, so every value, including the flags and the
        ' dates, must come back with the same type and content.
        Assert.Equal(ds.PatientForm(0).ItemArray, read.PatientForm(0).ItemArray)
        Assert.Equal(ds.TrtmntSickLeave(0).ItemArray, read.TrtmntSickLeave(0).ItemArray)
    End Sub

    <Fact>
    Public Sub XmlSerializerWritesAndReadsEachTable()
        Dim patientForm As New dsDentalClinic.PatientFormDataTable()
        AddPatientForm(patientForm)
        Dim sickLeave As New dsDentalClinic.TrtmntSickLeaveDataTable()
        AddSickLeave(sickLeave)
        For Each table As Data.DataTable In New Data.DataTable() {patientForm, sickLeave}
            Dim serializer As New XmlSerializer(table.GetType())
            Dim xml As New StringWriter()
            serializer.Serialize(xml, table)

            ' The serializer was built for the typed table's runtime type, so it returns that
            ' type, seen here as a plain DataTable.
            Dim read As Data.DataTable = CType(serializer.Deserialize(New StringReader(xml.ToString())), Data.DataTable)

            Assert.Equal(table.Rows(0).ItemArray, read.Rows(0).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub TableSchemasNameTheirTableAndShareTheDataSetSchema()
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        Dim patientForm As Xml.Schema.XmlSchemaComplexType = dsDentalClinic.PatientFormDataTable.GetTypedTableSchema(schemas)
        Dim sickLeave As Xml.Schema.XmlSchemaComplexType = dsDentalClinic.TrtmntSickLeaveDataTable.GetTypedTableSchema(schemas)

        ' The second attribute of each table's complex type carries the typed table's name as its
        ' fixed value.
        Assert.Equal("PatientFormDataTable", CType(patientForm.Attributes(1), Xml.Schema.XmlSchemaAttribute).FixedValue)
        Assert.Equal("TrtmntSickLeaveDataTable", CType(sickLeave.Attributes(1), Xml.Schema.XmlSchemaAttribute).FixedValue)
        ' Both calls share one set, which ends with a single schema, so the data set schema is
        ' added only once.
        Assert.Equal("http://tempuri.org/dsDentalClinic.xsd", schemas.Schemas().Cast(Of Xml.Schema.XmlSchema)().Single().TargetNamespace)
    End Sub
End Class
