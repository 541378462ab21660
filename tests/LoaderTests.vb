Imports RENTELIO.My

''' <summary>
''' Reading a bet file into a table, as "Load Previous File" does.
''' </summary>
Public Class LoaderTests

    <Fact>
    Public Sub CSV2DataTableReadsNotesHeaderAndRows()
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllLines(path, {"<TSMnotes>Flat races only</TSMnotes>", "Horse,odds,WinLose", "Red Rum,5.5,1", "Arkle,3.25,L", "Desert Orchid,4,0"})
        Module1.csvhead = True
        Module1.sepno = 1

        Dim tb As DataTable = MyProject.Forms.results.CSV2DataTable(path, ",")

        Assert.Equal("Flat races only", Module1.tsmnotes)
        Assert.Equal({"Horse", "odds", "WinLose"}, tb.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(3, tb.Rows.Count)
        Assert.Equal({"Arkle", "3.25", "L"}, tb.Rows(1).ItemArray.Select(Function(v) CStr(v)).ToArray())
    End Sub

End Class
