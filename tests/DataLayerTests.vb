' Data layer of the Dossiers Manager: the typed dataset and its TableAdapters against the database
' (the SQL Server stand-in started by tests/run, schema src/Database/BELVIBEX.sql).
Public Class DataLayerTests

    Private Shared Function AddItem(ds As belviBex.BELVIBEXDataSet, group As String, label As String, code As String) As Integer
        Dim ta As New belviBex.BELVIBEXDataSetTableAdapters.TBL102TableAdapter
        ta.Fill(ds.TBL102)
        Dim g = ds.TBL102.First(Function(r) r.TBL102FLD002 = group)
        ds.TBL103.AddTBL103Row(g, label, code, Nothing)
        Dim n = New belviBex.BELVIBEXDataSetTableAdapters.TBL103TableAdapter().Update(ds.TBL103)
        Return n
    End Function

    <Fact>
    Public Sub Lists_FilledFromTheirGroup()
        Dim ds As New belviBex.BELVIBEXDataSet
        Assert.Equal(1, AddItem(ds, "PROFIL", "Intervenant test", "D"))
        Dim ta As New belviBex.BELVIBEXDataSetTableAdapters.TBL103_PROFILTableAdapter
        ta.Fill(ds.TBL103_PROFIL)
        Assert.Contains(ds.TBL103_PROFIL, Function(r) r("TBL103FLD003") = "Intervenant test" AndAlso r("TBL102FLD002") = "PROFIL")
        Dim other As New belviBex.BELVIBEXDataSetTableAdapters.TBL103_GRPDOSTableAdapter
        other.Fill(ds.TBL103_GRPDOS)
        Assert.DoesNotContain(ds.TBL103_GRPDOS, Function(r) r.TBL103FLD003 = "Intervenant test")
    End Sub

    <Fact>
    Public Sub Client_InsertedUpdatedDeletedThroughUpdate()
        Dim ds As New belviBex.BELVIBEXDataSet
        Dim ta As New belviBex.BELVIBEXDataSetTableAdapters.TBL110TableAdapter
        ta.Fill(ds.TBL110)
        Dim row = ds.TBL110.NewTBL110Row()
        row("TBL110FLD002") = "Client essai"
        row("TBL110FLD013") = False
        row("TBL110FLD018") = False
        ds.TBL110.AddTBL110Row(row)
        Assert.Equal(1, ta.Update(ds.TBL110))
        Dim id = CInt(row("TBL110FLD001"))
        Assert.True(id > 0)

        row("TBL110FLD002") = "Client renomme"
        Assert.Equal(1, ta.Update(ds.TBL110))
        Dim caption As New belviBex.BELVIBEXDataSetTableAdapters.TBL110_CAPTIONTableAdapter
        caption.Fill(ds.TBL110_CAPTION)
        Assert.Equal("Client renomme", ds.TBL110_CAPTION.First(Function(r) r("CLIENT_ID") = id)("CLIENT_CAPTION"))

        row.Delete()
        Assert.Equal(1, ta.Update(ds.TBL110))
        ta.Fill(ds.TBL110)
        Assert.DoesNotContain(ds.TBL110, Function(r) r("TBL110FLD001") = id)
    End Sub

    <Fact>
    Public Sub CategoryName_AndServerClock_ReadFromTheDatabase()
        AddItem(New belviBex.BELVIBEXDataSet, "IMPOTTAXE", "TVA", "1")
        Assert.Equal("TVA", New belviBex.BELVIBEXDataSetTableAdapters.QueriesTableAdapter().NameOfCategorie1())
        Assert.Null(New belviBex.BELVIBEXDataSetTableAdapters.QueriesTableAdapter().NameOfCategorie5())
        Dim now = CDate(New belviBex.BELVIBEXDataSetTableAdapters.TBL000TableAdapter().GetData.Item(0).Item(1))
        Assert.True(Math.Abs((now - Date.Now).TotalMinutes) < 5)
    End Sub
End Class
