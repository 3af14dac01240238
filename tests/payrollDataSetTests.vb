Imports Payslip = Payroll_Management_System.payrollDataSet.Empwise_payslipRow

Public Class payrollDataSetTests

    ''' <summary>
    ''' Every row gets identical values apart from its ID and name. The name is built from the ID,
    ''' so "E1" gives "Asha E1". Returns the typed row that was added.
    ''' </summary>
    Friend Shared Function AddPayslip(ds As payrollDataSet, id As String) As Payslip
        Return ds.Empwise_payslip.AddEmpwise_payslipRow(id, "Sales", "Asha " & id, New Date(2020, 1, 15), "12 Park St", 30000D, 2, 3000D, 800D, 4500D, 1800D, 1200D, 500D, 35800D)
    End Function

    ''' <summary>
    ''' The element order matches the argument order of AddEmpwise_payslipRow, so the result
    ''' compares directly with the literal arrays in the tests.
    ''' </summary>
    Friend Shared Function Values(r As Payslip) As Object()
        Return New Object() {r.Emp_ID, r.Department, r.EmpName, r.Date_Of_Join, r.Address, r.BasicSal, r.Leave, r.DA, r.TA, r.HRA, r.PF, r.ITAX, r.COMM, r.Net_Salary}
    End Function

    ''' <summary>
    ''' Rows come out in table order, so two tables compare equal only if their rows are in the same
    ''' order.
    ''' </summary>
    Friend Shared Function AllValues(table As payrollDataSet.Empwise_payslipDataTable) As List(Of Object())
        Return table.Select(Function(r) Values(r)).ToList()
    End Function

    ''' <summary>
    ''' Each call returns a new, independent dataset with rows E1 and E2. Tests can therefore
    ''' compare a modified instance against a fresh Sample().
    ''' </summary>
    Friend Shared Function Sample() As payrollDataSet
        Dim ds As New payrollDataSet()
        AddPayslip(ds, "E1")
        AddPayslip(ds, "E2")
        Return ds
    End Function

    ''' <summary>
    ''' Serializes into memory and reads the object back. The stream must be rewound first, or
    ''' Deserialize would start reading at the end of the written data.
    ''' </summary>
    Friend Shared Function BinaryRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

    ''' <summary>
    ''' The serializer is built for the static type T, so T must be the type you expect back.
    ''' </summary>
    Friend Shared Function XmlSerializerRoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Using writer As New StringWriter()
            serializer.Serialize(writer, value)
            Using reader As New StringReader(writer.ToString())
                Return CType(serializer.Deserialize(reader), T)
            End Using
        End Using
    End Function

    <Fact>
    Public Sub PayslipsAddedEitherWayReadBackThroughTypedProperties()
        Dim ds As New payrollDataSet()
        AddPayslip(ds, "E1")
        ' The new row has the table's columns but stays detached until it is added below.
        Dim row = ds.Empwise_payslip.NewEmpwise_payslipRow()
        row.Emp_ID = "E2" : row.Department = "Audit" : row.EmpName = "Ravi" : row.Date_Of_Join = New Date(2019, 6, 1)
        row.Address = "3 Hill Rd" : row.BasicSal = 20000D : row.Leave = 1 : row.DA = 2000D : row.TA = 600D
        row.HRA = 3000D : row.PF = 1200D : row.ITAX = 900D : row.COMM = 0D : row.Net_Salary = 23500D
        ds.Empwise_payslip.AddEmpwise_payslipRow(row)

        Assert.Equal(2, ds.Empwise_payslip.Count)
        Assert.Equal(New Object() {"E1", "Sales", "Asha E1", New Date(2020, 1, 15), "12 Park St", 30000D, 2, 3000D, 800D, 4500D, 1800D, 1200D, 500D, 35800D}, Values(ds.Empwise_payslip(0)))
        ' Same checks object identity: the row that was added is the one now in the table, not a
        ' copy.
        Assert.Same(row, ds.Empwise_payslip(1))
        Assert.Equal(New Object() {"E2", "Audit", "Ravi", New Date(2019, 6, 1), "3 Hill Rd", 20000D, 1, 2000D, 600D, 3000D, 1200D, 900D, 0D, 23500D}, Values(row))
    End Sub

    <Fact>
    Public Sub MissingValuesAreMarkedAndRefusedByName()
        Dim ds = Sample()
        Dim row = ds.Empwise_payslip(0)
        ' Method names are built from each column name. Every column therefore needs matching
        ' Is…Null and Set…Null members, or GetMethod returns Nothing and the call fails.
        For Each column As DataColumn In ds.Empwise_payslip.Columns
            Dim name = column.ColumnName
            Assert.False(CBool(GetType(Payslip).GetMethod("Is" & name & "Null").Invoke(row, Nothing)), name)
            GetType(Payslip).GetMethod("Set" & name & "Null").Invoke(row, Nothing)
            Assert.True(CBool(GetType(Payslip).GetMethod("Is" & name & "Null").Invoke(row, Nothing)), name)
            ' Reading a property through reflection wraps its exception. The real
            ' StrongTypingException is the InnerException, and its message quotes the column name.
            Dim thrown = Assert.Throws(Of Reflection.TargetInvocationException)(Function() GetType(Payslip).GetProperty(name).GetValue(row))
            Dim strong = Assert.IsType(Of StrongTypingException)(thrown.InnerException)
            Assert.Contains("'" & name & "'", strong.Message)
        Next

        ' A name of 255 characters is accepted. One of 256 throws, and the stored value stays at
        ' the earlier 255 characters.
        row.EmpName = New String("x"c, 255)
        Assert.Throws(Of ArgumentException)(Sub() row.EmpName = New String("x"c, 256))
        Assert.Equal(255, row.EmpName.Length)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndRemovalTakesItOut()
        Dim table = New payrollDataSet().Empwise_payslip
        Dim row = table.NewEmpwise_payslipRow()
        row.Emp_ID = "E1"
        Dim log As New List(Of String)
        ' Each handler logs the action and whether the event carried this exact row object.
        AddHandler table.Empwise_payslipRowChanging, Sub(s, e) log.Add($"Changing {e.Action} {e.Row Is row}")
        AddHandler table.Empwise_payslipRowChanged, Sub(s, e) log.Add($"Changed {e.Action} {e.Row Is row}")
        AddHandler table.Empwise_payslipRowDeleting, Sub(s, e) log.Add($"Deleting {e.Action} {e.Row Is row}")
        AddHandler table.Empwise_payslipRowDeleted, Sub(s, e) log.Add($"Deleted {e.Action} {e.Row Is row}")

        table.AddEmpwise_payslipRow(row)
        table.RemoveEmpwise_payslipRow(row)

        ' Only the first four log entries are checked: add events, then delete events, in that
        ' order.
        Assert.Equal({"Changing Add True", "Changed Add True", "Deleting Delete True", "Deleted Delete True"}, log.Take(4))
        Assert.Equal(0, table.Count)
        ' Removal detaches the row; it is no longer merely marked deleted.
        Assert.Equal(DataRowState.Detached, row.RowState)
    End Sub

    <Fact>
    Public Sub XmlFileWithSchemaReadsBackIntoANewDataSet()
        ' The temporary file is removed in Finally, even when an assertion fails.
        Dim path = IO.Path.GetTempFileName()
        Try
            ' WriteSchema puts the schema in the file with the data, so ReadXml can load it into
            ' an empty dataset.
            Sample().WriteXml(path, XmlWriteMode.WriteSchema)
            Dim back As New payrollDataSet()
            back.ReadXml(path)
            Assert.Equal(AllValues(Sample().Empwise_payslip), AllValues(back.Empwise_payslip))
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripKeepsTheRows(mode As SchemaSerializationMode)
        Dim ds = Sample()
        ' Runs once with the schema included and once without; the rows must survive in both
        ' cases.
        ds.SchemaSerializationMode = mode
        Dim back = XmlSerializerRoundTrip(ds)
        Assert.Equal(AllValues(ds.Empwise_payslip), AllValues(back.Empwise_payslip))
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedOnceAndNameTheTableType()
        Dim xs As New XmlSchemaSet()
        payrollDataSet.GetTypedDataSetSchema(xs)
        ' The second call must not add a duplicate, so the set still holds one schema.
        payrollDataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Count)

        Dim type = payrollDataSet.Empwise_payslipDataTable.GetTypedTableSchema(New XmlSchemaSet())
        ' Single fails if there is no attribute named tableTypeName or if there is more than one.
        Dim tableTypeName = type.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName")
        Assert.Equal("Empwise_payslipDataTable", tableTypeName.FixedValue)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripKeepsTheTypedRows(mode As SchemaSerializationMode)
        Dim ds = Sample()
        ds.SchemaSerializationMode = mode
        Dim back = BinaryRoundTrip(ds)
        Assert.Equal(AllValues(ds.Empwise_payslip), AllValues(back.Empwise_payslip))

        ' The typed table is also serialized on its own, apart from its dataset.
        Dim table = BinaryRoundTrip(ds.Empwise_payslip)
        Assert.Equal(AllValues(ds.Empwise_payslip), AllValues(table))
    End Sub

    <Fact>
    Public Sub CopiesStayTypedAndRemovingTheTableClearsTheProperty()
        Dim ds = Sample()
        ' Clone copies the structure but not the rows. The result is still a payrollDataSet whose
        ' table is empty.
        Dim clone = Assert.IsType(Of payrollDataSet)(ds.Clone())
        Assert.NotNull(clone.Empwise_payslip)
        Assert.Equal(0, clone.Empwise_payslip.Count)

        ' Copy brings the rows along as well.
        Dim copy = Assert.IsType(Of payrollDataSet)(ds.Copy())
        Assert.Equal(AllValues(ds.Empwise_payslip), AllValues(copy.Empwise_payslip))
        Dim tableCopy = Assert.IsType(Of payrollDataSet.Empwise_payslipDataTable)(ds.Empwise_payslip.Copy())
        Assert.Equal(AllValues(ds.Empwise_payslip), AllValues(tableCopy))

        ' After the table is removed from the dataset, the typed property returns Nothing.
        ds.Tables.Remove(ds.Empwise_payslip)
        Assert.Null(ds.Empwise_payslip)
    End Sub
End Class
