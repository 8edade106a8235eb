''' <summary>
''' Tests the typed payroll dataset as a whole. A shared builder fills two employees with rows in
''' each child table. A shared checker confirms that a rebuilt dataset still exposes typed tables,
''' rows and columns, the same advance data and three relations. The checker runs after an
''' XmlSerializer round trip in both schema modes and after the serialization-constructor path.
''' Separate tests cover relation navigation, removing a table and Clone.
''' </summary>
Public Class DataSetTests

    ' Two employees, 1 and 2, each with one row in every child table; employee 1 has two advances.
    Private Shared Function Filled() As PayrollManagerDBDataSet
        Dim ds As New PayrollManagerDBDataSet()
        For Each id As Integer In {1, 2}
            ds.EmployeeRegistration.Rows.Add(id)
            ds.EmployeeAttendance.Rows.Add(id)
            ds.EmployeePayment.Rows.Add(id)
        Next
        ds.AdvanceEntry.Rows.Add(10, 1, 100D, 5D, #2026-01-05#)
        ds.AdvanceEntry.Rows.Add(11, 1, 50D, 2D, #2026-01-06#)
        ' Advance ID 12 is employee 2's only advance, and AssertSameContent looks it up by that
        ' ID.
        ds.AdvanceEntry.Rows.Add(12, 2, 70D, 3D, #2026-01-07#)
        Return ds
    End Function

    ''' <summary>
    ''' The reference checks require a rebuilt dataset to point its typed properties at the very
    ''' tables and columns found by name, not merely to carry the same data.
    ''' </summary>
    Private Shared Sub AssertSameContent(ByVal expected As PayrollManagerDBDataSet, ByVal actual As PayrollManagerDBDataSet)
        Assert.IsType(Of PayrollManagerDBDataSet.AdvanceEntryDataTable)(actual.Tables("AdvanceEntry"))
        Assert.Same(actual.Tables("Users"), actual.Users)
        Assert.Same(actual.AdvanceEntry.Columns("Amount"), actual.AdvanceEntry.AmountColumn)
        Assert.Equal(3, actual.AdvanceEntry.Count)
        Assert.IsType(Of PayrollManagerDBDataSet.AdvanceEntryRow)(actual.AdvanceEntry(2))
        ' Index 2 is the third advance, ID 12, and ItemArray compares every value in it.
        Assert.Equal(expected.AdvanceEntry(2).ItemArray, actual.AdvanceEntry(2).ItemArray)
        Assert.Equal(2, actual.EmployeeRegistration.Rows.Count)
        Assert.Equal(3, actual.Relations.Count)
        Dim second As DataRow = actual.EmployeeRegistration.Rows(1)
        ' Rows(1) relies on insertion order, so it is employee 2, whose single child through the
        ' relation must be advance 12.
        Assert.Equal(12, CInt(second.GetChildRows("EmployeeRegistrationAdvanceEntry").Single()("ID")))
    End Sub

    <Fact>
    Public Sub EachEmployeeReachesOnlyOwnRowsThroughTheRelations()
        Dim ds As PayrollManagerDBDataSet = Filled()
        Assert.Equal(6, ds.Tables.Count)
        Assert.IsType(Of PayrollManagerDBDataSet.EmployeeRegistrationRow)(ds.EmployeeRegistration.Rows(0))
        ' Each relation's only parent column must be the registration table's EmployeeID column.
        For Each relation As String In {"EmployeeRegistrationAdvanceEntry", "EmployeeRegistrationEmployeeAttendance", "EmployeeRegistrationEmployeePayment"}
            Assert.Same(ds.EmployeeRegistration.EmployeeIDColumn, ds.Relations(relation).ParentColumns.Single())
            For Each employee As DataRow In ds.EmployeeRegistration.Rows
                Dim children As DataRow() = employee.GetChildRows(relation)
                Assert.NotEmpty(children)
                ' Every child's EmployeeID must match its parent's, so no employee reaches
                ' another's rows.
                Assert.All(children, Sub(child) Assert.Equal(employee("EmployeeID"), child("EmployeeID")))
            Next
        Next
        Assert.Equal(2, ds.EmployeeRegistration.Rows(0).GetChildRows("EmployeeRegistrationAdvanceEntry").Length)

        ' After removal the typed Users property must return Nothing. This shows it follows the
        ' table collection, while unrelated typed members such as AmountColumn stay set.
        ds.Tables.Remove(ds.Users)
        Assert.Null(ds.Users)
        Assert.NotNull(ds.AdvanceEntry.AmountColumn)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripKeepsTypedTablesRowsAndRelations(ByVal mode As SchemaSerializationMode)
        Dim ds As PayrollManagerDBDataSet = Filled()
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(PayrollManagerDBDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        ' The schema element must appear only in IncludeSchema mode. With ExcludeSchema the XML
        ' carries no schema, yet the copy must still pass AssertSameContent.
        Assert.Equal(mode = SchemaSerializationMode.IncludeSchema, writer.ToString().Contains("<xs:element name=""AdvanceEntry"""))

        Dim back = DirectCast(serializer.Deserialize(New StringReader(writer.ToString())), PayrollManagerDBDataSet)
        AssertSameContent(ds, back)
    End Sub

    <Fact>
    Public Sub SerializationConstructorRebuildsTypedTablesAndRows()
        Dim ds As PayrollManagerDBDataSet = Filled()
        Dim info As New SerializationInfo(GetType(PayrollManagerDBDataSet), New FormatterConverter())
        Dim context As New StreamingContext(StreamingContextStates.All)
        ' GetObjectData fills info. The non-public (info, context) constructor is then invoked by
        ' reflection, in the way a formatter rebuilds an ISerializable object.
        ds.GetObjectData(info, context)

        Dim back = DirectCast(Activator.CreateInstance(GetType(PayrollManagerDBDataSet), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Object() {info, context}, Nothing), PayrollManagerDBDataSet)
        AssertSameContent(ds, back)
    End Sub

    <Fact>
    Public Sub CloneKeepsTypedSchemaAndModeWithoutRows()
        Dim ds As PayrollManagerDBDataSet = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone must keep the serialization mode, typed tables, columns and relations but no rows.
        ' A row added afterwards must still come back as the typed row.
        Dim cln = DirectCast(ds.Clone(), PayrollManagerDBDataSet)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)
        Assert.Same(cln.Tables("EmployeePayment"), cln.EmployeePayment)
        Assert.Same(cln.Tables("AdvanceEntry").Columns("Amount"), cln.AdvanceEntry.AmountColumn)
        Assert.Equal(3, cln.Relations.Count)
        Assert.Equal(0, cln.AdvanceEntry.Count)
        cln.AdvanceEntry.Rows.Add(1, 1, 1D, 0D, #2026-01-01#)
        Assert.IsType(Of PayrollManagerDBDataSet.AdvanceEntryRow)(cln.AdvanceEntry(0))
    End Sub

End Class
