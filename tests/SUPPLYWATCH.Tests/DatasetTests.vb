<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks that the typed dataset tables build rows from positional arguments, raise their row
''' events and find rows by key.
''' </summary>
Public Class DatasetTests

    <Fact>
    Public Sub ReportTablesStoreFindAndReportTheirRows()
        Dim ds As New DS_Reporting()
        ' The count covers every table in DS_Reporting, so adding or removing one breaks this
        ' assertion.
        Assert.Equal(8, ds.Tables.Count)
        Dim changed As DS_Reporting.VWNotInListRow = Nothing
        ' The handler keeps the row passed to the typed RowChanged event, so the Assert.Same below
        ' proves the Add method raises that event with the very row it returns.
        AddHandler ds.VWNotInList.VWNotInListRowChanged, Sub(sender, e) changed = e.Row
        Dim stamp As New Date(2026, 12, 1)

        ' The arguments map by position to VERTRAGSNR, MARKT, MODELL_NAME, ERFASSTWER, ERFASSTWANN
        ' and SERIENNR, as the two asserts below check.
        Dim notInList = ds.VWNotInList.AddVWNotInListRow("V1", "Markt 1", "Modell", "anna", stamp, "S1")
        Assert.Same(notInList, changed)
        Assert.Equal({"V1", "Markt 1", "Modell", "anna", "S1"}, {notInList.VERTRAGSNR, notInList.MARKT, notInList.MODELL_NAME, notInList.ERFASSTWER, notInList.SERIENNR})
        Assert.Equal(stamp, notInList.ERFASSTWANN)
        Assert.False(notInList.IsMARKTNull())

        Dim vertrag = ds.TBVERTRAG_NOTEXIST.AddTBVERTRAG_NOTEXISTRow("V2", "Markt 2", "liste.csv", stamp)
        ' No GUID is among the arguments, so the table fills it in; the test only relies on
        ' FindByGUID returning that same row.
        Assert.Same(vertrag, ds.TBVERTRAG_NOTEXIST.FindByGUID(vertrag.GUID))
        Assert.Equal("liste.csv", vertrag.DATEINAME)

        Dim meldung = ds.VWGERAET_MELDUNG_FEHLT.AddVWGERAET_MELDUNG_FEHLTRow("V3", "S3", "P3", "M3")
        Assert.Equal("P3", meldung.PRODUKT_NR)
        Dim ohneZo = ds.VWSUPPLY_OHNE_ZO.AddVWSUPPLY_OHNE_ZORow("Markt", "Toner", "S4", "Schwarz", "T4", True, stamp, 5, "MN", "PN")
        Assert.Equal(5, ohneZo.LEVEL)
        Assert.True(ohneZo.KEINE_ZUORDNUNG)
        Dim silent = ds.VWSILENT_GERAET.AddVWSILENT_GERAETRow("V5", "S5", "P5", "M5", "geraet5")
        ' The view tables checked this way have no key lookup here, so the row is reached by
        ' index; index 0 is the first row of a fresh dataset.
        Assert.Same(silent, ds.VWSILENT_GERAET(0))
        Dim silentSupply = ds.VWSILENT_SUPPLIES.AddVWSILENT_SUPPLIESRow("V6", "Markt", "G6", "S6", "Toner", "T6", "PN", stamp, "geraet6")
        Assert.Same(silentSupply, ds.VWSILENT_SUPPLIES(0))
        Dim nichtDef = ds.VWSUPPLIES_NICHT_DEF.AddVWSUPPLIES_NICHT_DEFRow("Markt", "Toner", "S7", "Gelb", "T7", True, stamp, 9, "MN", "PN")
        Assert.Same(nichtDef, ds.VWSUPPLIES_NICHT_DEF(0))
        Dim nieDa = ds.VWSERIENNR_NIE_DA.AddVWSERIENNR_NIE_DARow(7, 70, "S8", "P8", "M8", True, "anna", stamp, "bert", stamp, Nothing)
        ' The key spans two columns: the lookup with (7, 70) finds the row, while (7, 71) returns
        ' Nothing instead of throwing, so both parts must match.
        Assert.Same(nieDa, ds.VWSERIENNR_NIE_DA.FindByGUIDVERTRAG(7, 70))
        Assert.Null(ds.VWSERIENNR_NIE_DA.FindByGUIDVERTRAG(7, 71))
    End Sub

    <Fact>
    Public Sub NullColumnReadThroughTypedPropertyThrows()
        Dim ds As New DS_Reporting()
        Dim row = ds.VWGERAET_MELDUNG_FEHLT.AddVWGERAET_MELDUNG_FEHLTRow("V1", "S1", "P1", "M1")
        row.SetMODELL_NAMENull()
        Assert.True(row.IsMODELL_NAMENull())
        ' A DBNull column makes the typed getter throw StrongTypingException rather than return
        ' Nothing, so callers must test IsMODELL_NAMENull first.
        Assert.Throws(Of StrongTypingException)(Function() row.MODELL_NAME)
    End Sub

    <Fact>
    Public Sub OrderViewTakesRowsAndFindsThemByGuid()
        Dim ds As New MyDataset()
        ' The table is fetched by name and cast to its typed class; a renamed table gives Nothing
        ' and a changed type makes the cast fail.
        Dim table = CType(ds.Tables("VWSUPPLIES_2_ORDER"), MyDataset.VWSUPPLIES_2_ORDERDataTable)
        Dim stamp As New Date(2026, 12, 1)
        ' The 27 values follow the column order; the 24th, 42, is the GUID that the lookups below
        ' use, and the fifth, "Drucker", lands in DEVICE.
        Dim row = table.AddVWSUPPLIES_2_ORDERRow("Mandant", 1, 2, 3, "Drucker", "D1", "Markt", 100, 20, True, "Toner", 5, 10, "PN", "S1", 1, "offen", stamp, "anna", stamp, "anna", False, False, 42, False, 1, 7)
        Assert.Same(row, table.FindByGUID(42))
        Assert.Equal("Drucker", row("DEVICE"))
        Assert.Null(table.FindByGUID(43))
    End Sub

End Class
