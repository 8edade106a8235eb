''' <summary>
''' Exercises the typed AdvanceEntry table on its own, with no containing dataset. One test attaches
''' handlers to the table's typed row events, then adds, edits and deletes a row. It checks that the
''' events fire in order, with the table as sender and the same typed row each time. The other test
''' serializes a two-row table with XmlSerializer and checks that the copy read back has the same
''' count, typed rows and values.
''' </summary>
Public Class AdvanceEntryTableTests

    <Fact>
    Public Sub RowEventsAreRaisedInOrderWithTheTypedRow()
        Dim table As New PayrollManagerDBDataSet.AdvanceEntryDataTable()
        ' The cast lets each event's e.Row be compared by reference with this row. The row stays
        ' detached until Rows.Add.
        Dim row = DirectCast(table.NewRow(), PayrollManagerDBDataSet.AdvanceEntryRow)
        Dim heard As New List(Of String)
        Dim record = Sub(name As String, sender As Object, e As PayrollManagerDBDataSet.AdvanceEntryRowChangeEvent)
                         Assert.Same(table, sender)
                         Assert.Same(row, e.Row)
                         heard.Add(name & " " & e.Action.ToString())
                     End Sub
        AddHandler table.AdvanceEntryRowChanging, Sub(sender, e) record("Changing", sender, e)
        AddHandler table.AdvanceEntryRowChanged, Sub(sender, e) record("Changed", sender, e)
        AddHandler table.AdvanceEntryRowDeleting, Sub(sender, e) record("Deleting", sender, e)

        ' The expected list starts with the Add pair, so setting ItemArray on the still-detached
        ' row must raise no event.
        row.ItemArray = New Object() {1, 1, 100D, 5D, #2026-01-05#}
        table.Rows.Add(row)
        row("Amount") = 120D
        ' Only Deleting is heard here because no handler is attached to a deleted-row event.
        row.Delete()

        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete"}, heard)
    End Sub

    <Fact>
    Public Sub TableAloneRoundTripsThroughXmlSerializer()
        Dim table As New PayrollManagerDBDataSet.AdvanceEntryDataTable()
        table.Rows.Add(1, 7, 100D, 5D, #2026-01-05#)
        table.Rows.Add(2, 8, 60D, 1D, #2026-01-06#)
        Dim serializer As New XmlSerializer(GetType(PayrollManagerDBDataSet.AdvanceEntryDataTable))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, table)

        Dim back = DirectCast(serializer.Deserialize(New StringReader(writer.ToString())), PayrollManagerDBDataSet.AdvanceEntryDataTable)
        Assert.Equal(2, back.Count)
        Assert.IsType(Of PayrollManagerDBDataSet.AdvanceEntryRow)(back(1))
        ' Index 1 is the second row. Comparing ItemArray checks all five values, including the
        ' date.
        Assert.Equal(table(1).ItemArray, back(1).ItemArray)
    End Sub

End Class
