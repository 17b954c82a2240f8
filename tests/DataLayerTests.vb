' Data layer of the Dossiers Manager: the typed dataset and its TableAdapters against the database
' (the SQL Server stand-in started by tests/run, schema src/Database/BELVIBEX.sql).
Public Class DataLayerTests

    ''' <summary>
    ''' Adds one TBL103 row under the TBL102 row whose TBL102FLD002 equals group and returns how
    ''' many rows Update wrote; First throws if no such group is stored.
    ''' </summary>
    Private Shared Function AddItem(ds As belviBex.BELVIBEXDataSet, group As String, label As String, code As String) As Integer
        Dim ta As New belviBex.BELVIBEXDataSetTableAdapters.TBL102TableAdapter
        ' The TBL102 rows are loaded so that the new row can point at an existing parent row.
        ta.Fill(ds.TBL102)
        Dim g = ds.TBL102.First(Function(r) r.TBL102FLD002 = group)
        ds.TBL103.AddTBL103Row(g, label, code, Nothing)
        Dim n = New belviBex.BELVIBEXDataSetTableAdapters.TBL103TableAdapter().Update(ds.TBL103)
        Return n
    End Function

    <Fact>
    Public Sub CategoryName_AndServerClock_ReadFromTheDatabase()
        AddItem(New belviBex.BELVIBEXDataSet, "IMPOTTAXE", "TVA", "1")
        ' NameOfCategorie1 returns the label just stored, while NameOfCategorie5 gives Nothing.
        Assert.Equal("TVA", New belviBex.BELVIBEXDataSetTableAdapters.QueriesTableAdapter().NameOfCategorie1())
        Assert.Null(New belviBex.BELVIBEXDataSetTableAdapters.QueriesTableAdapter().NameOfCategorie5())
        ' Column 1 of TBL000's first row is read as the server time and must be within five
        ' minutes of the local clock.
        Dim now = CDate(New belviBex.BELVIBEXDataSetTableAdapters.TBL000TableAdapter().GetData.Item(0).Item(1))
        Assert.True(Math.Abs((now - Date.Now).TotalMinutes) < 5)
    End Sub

    <Fact>
    Public Sub Month_SecondWithTheSameLabel_RefusedByTheDatabase()
        Dim ta As New belviBex.BELVIBEXDataSetTableAdapters.TBL001TableAdapter
        Dim first As New belviBex.BELVIBEXDataSet
        first.TBL001.AddTBL001Row("13/2026", #1/1/2026#, #1/31/2026#, 2026, 1, 1)
        Assert.Equal(1, ta.Update(first.TBL001))
        Dim second As New belviBex.BELVIBEXDataSet
        second.TBL001.AddTBL001Row("13/2026", #2/1/2026#, #2/28/2026#, 2026, 1, 1)
        ' The second month reuses the label "13/2026" with other dates, so the database refuses
        ' the insert and Update throws SqlException.
        Assert.Throws(Of System.Data.SqlClient.SqlException)(Sub() ta.Update(second.TBL001))
    End Sub
End Class
