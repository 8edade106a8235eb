' Registers two employees, records their advances, prints each one's totals through
' the EmployeeRegistrationAdvanceEntry relation and writes the dataset as XML.
Module Program

    Sub Main()
        Dim ds As New PayrollManagerDBDataSet()
        ds.EmployeeRegistration.Rows.Add(1)
        ds.EmployeeRegistration.Rows.Add(2)
        ' Rows are added by position; the second value is the employee ID that links an advance to
        ' its registration row, so employee 1 gets two advances and employee 2 gets one.
        ds.AdvanceEntry.Rows.Add(1, 1, 200D, 20D, #2026-03-02#)
        ds.AdvanceEntry.Rows.Add(2, 1, 150D, 15D, #2026-03-09#)
        ds.AdvanceEntry.Rows.Add(3, 2, 300D, 30D, #2026-03-02#)

        For Each employee As DataRow In ds.EmployeeRegistration.Rows
            Dim advance As Decimal = 0
            Dim deduction As Decimal = 0
            ' GetChildRows follows the relation from this employee's key. Employee 1 therefore
            ' sums 200 + 150 = 350 advance and 20 + 15 = 35 deduction.
            For Each entry As DataRow In employee.GetChildRows("EmployeeRegistrationAdvanceEntry")
                advance += CDec(entry(ds.AdvanceEntry.AmountColumn))
                deduction += CDec(entry(ds.AdvanceEntry.DeductionColumn))
            Next
            Console.WriteLine("Employee {0}: advance {1}, deduction {2}", employee("EmployeeID"), advance, deduction)
        Next

        ' Writes the rows of every table to the console as XML.
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
