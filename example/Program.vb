''' <summary>
''' Builds a typed payroll dataset holding two payslip rows and writes it as XML to the path given
''' as the first command-line argument. It then reads that file into a fresh dataset and prints each
''' row's ID, name and net salary. The program needs at least one argument.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim payroll As New payrollDataSet()
        payroll.Empwise_payslip.AddEmpwise_payslipRow("E1", "Sales", "Asha Rao", New Date(2020, 1, 15), "12 Park St", 30000D, 2, 3000D, 800D, 4500D, 1800D, 1200D, 500D, 35800D)
        payroll.Empwise_payslip.AddEmpwise_payslipRow("E2", "Audit", "Ravi Kumar", New Date(2019, 6, 1), "3 Hill Rd", 20000D, 1, 2000D, 600D, 3000D, 1200D, 900D, 0D, 23500D)
        payroll.WriteXml(args(0))

        Dim loaded As New payrollDataSet()
        loaded.ReadXml(args(0))
        For Each payslip In loaded.Empwise_payslip
            Console.WriteLine($"{payslip.Emp_ID} {payslip.EmpName} {payslip.Net_Salary}")
        Next
    End Sub
End Module
