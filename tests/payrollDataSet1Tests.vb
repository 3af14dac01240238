Imports Summary = Payroll_Management_System.payrollDataSet1.Empwise_payslipRow

''' <summary>
''' Checks that summary rows keep their values when read back directly, after an XmlSerializer round
''' trip and after a BinaryFormatter round trip.
''' </summary>
Public Class payrollDataSet1Tests

    ''' <summary>
    ''' Turns each row into its five column values, in the order of the expected literals. This lets
    ''' Assert.Equal compare whole tables row by row and value by value.
    ''' </summary>
    Private Shared Function AllValues(ds As payrollDataSet1) As List(Of Object())
        Return ds.Empwise_payslip.Select(Function(r As Summary) New Object() {r.Emp_ID, r.Department, r.EmpName, r.Address, r.Net_Salary}).ToList()
    End Function

    <Fact>
    Public Sub SummaryRowsReadBackAndSurviveSerialization()
        Dim ds As New payrollDataSet1()
        ' Arguments follow the table's column order: ID, department, name, address and net salary.
        ds.Empwise_payslip.AddEmpwise_payslipRow("E1", "Sales", "Asha", "12 Park St", 35800D)
        ds.Empwise_payslip.AddEmpwise_payslipRow("E2", "Audit", "Ravi", "3 Hill Rd", 23500D)
        Dim expected As New List(Of Object()) From {
            New Object() {"E1", "Sales", "Asha", "12 Park St", 35800D},
            New Object() {"E2", "Audit", "Ravi", "3 Hill Rd", 23500D}}

        Assert.Equal(expected, AllValues(ds))
        ' Uses the shared round-trip helpers from payrollDataSetTests, so both test classes run
        ' the same serialization code.
        Assert.Equal(expected, AllValues(payrollDataSetTests.XmlSerializerRoundTrip(ds)))
        Assert.Equal(expected, AllValues(payrollDataSetTests.BinaryRoundTrip(ds)))
    End Sub
End Class
