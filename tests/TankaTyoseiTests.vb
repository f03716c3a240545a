Imports System.IO
Imports DORVEVIA.Sentaku.TankaTyosei

''' <summary>
''' Unit-price adjustment: the ctsys table list S000 leads to the unit-price tables; the estimate's
''' designated prices (T010/T020) are kept by T_ShiteiTankas.
''' </summary>
Public Class TankaTyoseiTests
    ''' <summary>Adds one row, setting the named columns (name, value, name, value, ...).</summary>
    Private Shared Function AddRow(table As DataTable, ParamArray nameValues As Object()) As DataRow
        ' Expects pairs of column name and value; an odd count makes nameValues(i + 1) read past
        ' the end of the array.
        Dim row = table.NewRow()
        For i = 0 To nameValues.Length - 1 Step 2
            ' If(...) turns Nothing into DBNull, because a DataRow will not hold Nothing; this
            ' lets Meisai pass a053 and c034 unset.
            row(CStr(nameValues(i))) = If(nameValues(i + 1), DBNull.Value)
        Next
        ' The row is added before it is returned, so callers such as Meisai hold a row that
        ' belongs to the table.
        table.Rows.Add(row)
        Return row
    End Function

    ''' <summary>Writes the tables into the SQLite file folder\fileName.</summary>
    Private Shared Sub SaveAs(folder As String, fileName As String, ParamArray tables As DataTable())
        ' SqliteFiles.Create returns a connection string; its Data Source key gives the path of
        ' the file that holds the tables.
        Dim builder As New Data.Common.DbConnectionStringBuilder With {.ConnectionString = SqliteFiles.Create(tables)}
        File.Move(CStr(builder("Data Source")), Path.Combine(folder, fileName))
    End Sub

    ''' <summary>
    ''' A ctsys folder: S000 lists the base-price table T110_2012 (in kiso.mdb), the rental table
    ''' T120_2012 (in sonryo.mdb) and T110_GONE, which no file holds.
    ''' </summary>
    Private Shared Function CtsysFolder() As String
        ' A new GUID per call gives each test its own set of files, so tests never share or
        ' overwrite them.
        Dim folder = Path.Combine(Path.GetTempPath(), "ctsys-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim s000 As New DataTable("S000")
        For Each name In {"A000", "A001", "A002"}
            s000.Columns.Add(name, GetType(String))
        Next
        s000.Columns.Add("L000", GetType(Integer))
        ' The rows are added out of L000 order. T110_GONE sets no A002, so that column is DBNull.
        ' T110_GONE points at kiso.mdb, which holds only T110_2012, so reading it fails at query
        ' time rather than file lookup.
        AddRow(s000, "L000", 2, "A000", "T120_2012", "A001", "sonryo.mdb", "A002", "pw2")
        AddRow(s000, "L000", 1, "A000", "T110_2012", "A001", "kiso.mdb", "A002", "pw1")
        AddRow(s000, "L000", 3, "A000", "T110_GONE", "A001", "kiso.mdb")
        SaveAs(folder, "ctsys.mdb", s000)

        ' The typed table is renamed to the name S000 lists, so the saved file holds a table under
        ' that name.
        Dim kiso As New DataSet_ctHyoujun.T110DataTable With {.TableName = "T110_2012"}
        ' Z001 has a standard row (L000 0, price 1200) and a non-standard row (L000 1, price 999);
        ' the test expects 1200. Z002 has no C010, so its price column is DBNull.
        AddRow(kiso, "L000", 0, "A000", "Z001", "A010", "m3", "C010", 1200D)
        AddRow(kiso, "L000", 1, "A000", "Z001", "C010", 999D)
        AddRow(kiso, "L000", 0, "A000", "Z002")
        SaveAs(folder, "kiso.mdb", kiso)

        Dim sonryo As New DataSet_Sonryo.T120DataTable With {.TableName = "T120_2012"}
        ' C014 is 800 and differs from the 6000 in C010 and C015, so the test can tell which
        ' column the h unit reads.
        AddRow(sonryo, "L000", 0, "A000", "H001", "A010", "供用日", "C010", 6000D, "C014", 800D, "C015", 6000D)
        SaveAs(folder, "sonryo.mdb", sonryo)
        Return folder
    End Function

    ''' <summary>
    ''' Checks the base-price lookup through S000 and the difference between an empty price, a
    ''' missing code and a missing table.
    ''' </summary>
    <Fact>
    Public Sub KisoTankaIsFoundThroughS000AndEmptyOrMissingPricesAreToldApart()
        Dim sakusei As New TankaSakusei(CtsysFolder())

        ' Only the standard rows (L000 = 0) count.
        Dim found = sakusei.GetKisoTankaData("T110_2012", "Z001")
        Assert.True(found.Has単価Value)
        Assert.Equal(1200D, found.単価)
        Assert.Equal("T110_2012", found.TableName)

        ' Later reads of the table reuse its adapter with the new code: Z002 finds its own empty row.
        Dim empty = sakusei.GetKisoTankaData("T110_2012", "Z002")
        Assert.False(empty.Has単価Value)
        Assert.NotNull(empty.OriginalDataRow)
        ' For Z999 IsLoaded is true while OriginalDataRow is Nothing. This marks a code that has
        ' no row, unlike Z002, which has a row with an empty price.
        Dim missing = sakusei.GetKisoTankaData("T110_2012", "Z999")
        Assert.False(missing.Has単価Value)
        Assert.True(missing.IsLoaded)
        Assert.Null(missing.OriginalDataRow)

        ' A table S000 does not list names no file; one its file does not hold fails in the query.
        Assert.Throws(Of FileNotFoundException)(Function() sakusei.GetKisoTankaData("T110_NONE", "Z001"))
        Assert.Throws(Of Mono.Data.Sqlite.SqliteException)(Function() sakusei.GetKisoTankaData("T110_GONE", "Z001"))
    End Sub

    ''' <summary>
    ''' Checks that a rental price is chosen by unit: 800 for h and 6000 for 日 and 供用日; m3 has no
    ''' column and gives Nothing.
    ''' </summary>
    <Fact>
    Public Sub SonryoTankaIsReadByTheRowsUnit()
        Dim sakusei As New TankaSakusei(CtsysFolder())
        ' A base-price read of the same table first must not leave its short column list to this read.
        sakusei.GetKisoTankaData("T120_2012", "H001")
        Dim tanka = sakusei.GetSonryoTankaData("T120_2012", "H001")
        Assert.Equal(6000D, tanka.単価)
        Assert.Equal(800D, tanka.Get単価("h"))
        Assert.Equal(6000D, tanka.Get単価("日"))
        Assert.Equal(6000D, tanka.Get単価("供用日"))
        Assert.Null(tanka.Get単価("m3"))
        Assert.Null(sakusei.GetSonryoTankaData("T120_2012", "H999").Get単価("h"))
        ' The rental-price list reads each preferred table's row by the design document's unit.
        Dim listed = sakusei.GetSonryoTankaList("H001", "日", New List(Of YusenTankaMei) From {New YusenTankaMei With {.TableName = "T120_2012"}})
        Assert.Equal(6000D, listed(0).単価)
    End Sub

    ''' <summary>
    ''' T_kijunTankas should call its delegate once per distinct name, code and date, and serve
    ''' repeat requests without calling it again.
    ''' </summary>
    <Fact>
    Public Sub KijunTankasAsksOncePerNameCodeAndDate()
        Dim asked As New List(Of String)
        Dim kijun As New T_kijunTankas With {
            .GetKisoTankaDelegate = Function(mei, id, bukakari)
                                        asked.Add(mei & id & bukakari.Year)
                                        ' The price is set to the year, so each returned value
                                        ' shows which date produced it: 2012 on the repeat call at
                                        ' 106 proves the cached result was used.
                                        Return New T_Tanka With {.採用単価名 = mei, .単価標準ID = id, .歩掛年度 = bukakari, .単価 = bukakari.Year}
                                    End Function}
        Assert.Equal(2012D, kijun.GetKisoTanka("A", "Z001", #4/1/2012#).単価)
        Assert.Equal(2013D, kijun.GetKisoTanka("A", "Z001", #4/1/2013#).単価)
        Assert.Equal(2012D, kijun.GetKisoTanka("A", "Z001", #4/1/2012#).単価)
        kijun.GetKisoTanka("B", "Z001", #4/1/2012#)
        ' Only three calls are logged for five requests: the repeat at 106 asked nothing, and name
        ' B with the same code and date counts as a new key.
        Assert.Equal({"AZ0012012", "AZ0012013", "BZ0012012"}, asked)
    End Sub

    ''' <summary>
    ''' Checks reading and writing of designated prices in T010 and T020 for estimate 7.
    ''' </summary>
    <Fact>
    Public Sub ShiteiTankasKeepBidAndPreAdjustmentPricesPerUnit()
        Dim t010 As New DataSet_Sekkeisyo.T010DataTable
        ' The code with vbCr and 01 appended holds the price GetTankaT010単価 reads (1500); the bare
        ' code holds the one GetTankaT010専用単価 reads (1400).
        AddRow(t010, "L000", 7, "A000", "K1" & vbCr & "01", "C010", 1500D)
        AddRow(t010, "L000", 7, "A000", "K1", "C010", 1400D)
        Dim t020 As New DataSet_Sekkeisyo.T020DataTable
        ' Unit h, C010 700, C014 700, C015 5000. The reads below expect 700 for h, 5000 for 日 and
        ' Nothing for 供用日.
        AddRow(t020, "L000", 7, "A000", "H1" & vbCr & "01", "A010", "h", "C010", 700D, "C014", 700D, "C015", 5000D)
        t010.AcceptChanges()
        t020.AcceptChanges()
        Dim tankas As New T_ShiteiTankas(7, t010, t020)
        ' A bare object is enough, because the test only checks that ChangedItem is this same
        ' instance.
        Dim item As New Object

        Assert.Equal(1500D, tankas.GetTankaT010単価("K1"))
        Assert.Equal(1400D, tankas.GetTankaT010専用単価("K1"))
        Assert.Null(tankas.GetTankaT010調整前単価("K1"))
        Assert.Equal(700D, tankas.GetSonryoTankaT020指定単価("H1", "h"))
        Assert.Equal(5000D, tankas.GetSonryoTankaT020指定単価("H1", "日"))
        Assert.Null(tankas.GetSonryoTankaT020指定単価("H1", "供用日"))

        ' A new bid price adds the bid row and keeps the old price in the pre-adjustment row.
        tankas.SetSonryoTankaT020指定単価("H2", 900D, 1000D, "h", item)
        Assert.Same(item, tankas.ChangedItem)
        Assert.Equal(900D, tankas.GetSonryoTankaT020指定単価("H2", "h"))
        Assert.Equal(1000D, tankas.GetSonryoTankaT020調整前単価("H2", "h"))
        Assert.Equal("h", t020.Single(Function(r) r.A000 = "H2" & vbCr & "01").A010)
        ' A later change with another old price updates the pre-adjustment row in the unit's column.
        tankas.SetSonryoTankaT020指定単価("H2", 950D, 1100D, "h", item)
        Assert.Equal(1100D, tankas.GetSonryoTankaT020調整前単価("H2", "h"))

        ' An existing bid price changes in place; clearing it deletes bid and pre-adjustment rows.
        tankas.SetTankaT010単価("K1", 1600D, 1450D, item)
        Assert.Equal(1600D, tankas.GetTankaT010単価("K1"))
        Assert.Equal(1450D, tankas.GetTankaT010調整前単価("K1"))
        tankas.SetTankaT010単価("K1", Nothing, 1450D, item)
        ' After the update only the bare K1 row is live. The suffixed row, which was Unchanged, is
        ' left in the table as Deleted, so an adapter update would remove it from the file.
        tankas.T010DataTableUpdate()
        Assert.Equal({"K1"}, t010.Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r.RowState <> DataRowState.Detached).Select(Function(r) r.A000))
        Assert.Equal(DataRowState.Deleted, t010.Rows(0).RowState)
    End Sub

    ' ---- Rows of the adjustment window ----

    Private Shared ReadOnly EstimateRows As DataTable = MakeEstimateRows()

    Private Shared Function MakeEstimateRows() As DataTable
        Dim t As New DataTable("Sekkeisyo")
        For Each name In {"A001", "A014", "A053"}
            t.Columns.Add(name, GetType(String))
        Next
        t.Columns.Add("D000", GetType(Date))
        t.Columns.Add("C034", GetType(Decimal))
        t.Columns.Add("I020", GetType(Short))
        Return t
    End Function

    ''' <summary>A row of kind kubun (D, E, H, I) for code a001 with its price, quantity, unit and category I020.</summary>
    Private Shared Function Meisai(kubun As String, a001 As String, tanka As Decimal, suryo As Double, Optional tani As String = "m3",
                                   Optional i020 As Short = 0, Optional saiyo As String = "2012年度",
                                   Optional a053 As String = Nothing, Optional c034 As Object = Nothing) As T_MeisaiForTankaTyousei
        ' 総括数量 is set equal to 数量, so every total is price × quantity. M900 carries the 採用単価名 that
        ' picks the price table.
        Dim m As New T_MeisaiForTankaTyousei With {.L002 = 100, .区分 = kubun, .単価 = tanka, .数量 = suryo, .総括数量 = suryo,
                                                    .M900 = "採用単価名=" & saiyo & ";", .Tyokukou = 0}
        m.OriginalDataRow = AddRow(EstimateRows, "A001", a001, "A014", tani, "D000", #4/1/2012#, "I020", i020, "A053", a053, "C034", c034)
        Return m
    End Function

    ''' <summary>
    ''' Checks that 標準単価 comes from T110 for kind D and from T120 for kinds H and I.
    ''' </summary>
    <Fact>
    Public Sub StandardPriceComesFromTheBaseOrRentalTableForTheRowsNameCodeDateAndUnit()
        Dim sakusei As New TankaSakusei(CtsysFolder())
        Dim asked As New List(Of String)
        ' As the list reader does: the row's 採用単価名 picks the table (here 2012年度), others have none.
        Dim kijun As New T_kijunTankas With {
            .GetKisoTankaDelegate = Function(mei, id, d)
                                        asked.Add(mei & "/" & id & "/" & d.ToString("yyyyMMdd"))
                                        ' Only 2012年度 resolves to a table. Other names, such as
                                        ' 見積単価, get a T_Tanka with no price, so 標準単価 is Nothing.
                                        Return If(mei = "2012年度", sakusei.GetKisoTankaData("T110_2012", id), New T_Tanka With {.単価標準ID = id})
                                    End Function,
            .GetSonryoTankaDelegate = Function(mei, id, d) sakusei.GetSonryoTankaData("T120_2012", id)}
        Dim kiso = Meisai("D", "Z001", 1000D, 1)
        Dim mitumori = Meisai("D", "Z001", 1000D, 1, saiyo:="見積単価")
        Dim sonryoH = Meisai("H", "H001", 700D, 1, tani:="h")
        Dim sonryoDay = Meisai("I", "H001", 700D, 1, tani:="日")
        For Each m In {kiso, mitumori, sonryoH, sonryoDay}
            m.KijunTankaData = kijun
        Next

        Assert.Equal(1200D, kiso.標準単価)
        Assert.Null(mitumori.標準単価)
        Assert.Equal(800D, sonryoH.標準単価)
        Assert.Equal(6000D, sonryoDay.標準単価)
        ' The two rental rows never call the base-price delegate. The quoted row still asks, even
        ' though its answer is empty.
        Assert.Equal({"2012年度/Z001/20120401", "見積単価/Z001/20120401"}, asked)
    End Sub

    ''' <summary>Estimate 7's 損料 rows in h, 日 and 供用日 (each its own code, priced tanka) on the T020 the file holds.</summary>
    Private Shared Function SonryoRows(adapter As DataSet_SekkeisyoTableAdapters.T020TableAdapter, tanka As Decimal, ByRef tankas As T_ShiteiTankas) As T_MeisaiForTankaTyousei()
        ' Fills estimate 7's T020 rows from the file. A new T_ShiteiTankas is then returned
        ' through ByRef, so the caller can save it.
        Dim t020 As New DataSet_Sekkeisyo.T020DataTable
        adapter.FillBy_SekkeisyoID(t020, 7)
        tankas = New T_ShiteiTankas(7, New DataSet_Sekkeisyo.T010DataTable, t020)
        ' Makes one row per unit, with codes H-h, H-日 and H-供用日.
        Dim rows = {"h", "日", "供用日"}.Select(Function(tani) Meisai("H", "H-" & tani, tanka, 1, tani:=tani)).ToArray
        For Each m In rows
            m.SenyoTanka = tankas
        Next
        Return rows
    End Function

    ''' <summary>
    ''' Checks that a price set twice keeps the first old price as the pre-adjustment price and
    ''' survives a save and reload.
    ''' </summary>
    <Fact>
    Public Sub SonryoPriceSetTwiceIsSavedAndReadBackByUnitAfterReopening()
        Dim adapter As New DataSet_SekkeisyoTableAdapters.T020TableAdapter
        ' Points the adapter at a fresh SQLite file that holds an empty T020 table.
        adapter.Connection.ConnectionString = SqliteFiles.Create(New DataSet_Sekkeisyo.T020DataTable)
        Dim tankas As T_ShiteiTankas = Nothing
        For Each m In SonryoRows(adapter, 500D, tankas)
            m.調整単価 = 7D
            m.調整単価 = 700D
        Next
        ' Saved as SenyoTankaUpdate does; reopened with the rows priced at the adjusted price.
        tankas.T020DataTableUpdate()
        adapter.Update(tankas.T020DataTable)
        ' Reloaded rows are priced 700, as after the save. The pre-adjustment 500 can then only
        ' come from the saved T020 rows.
        Dim reopened = SonryoRows(adapter, 700D, tankas)
        Assert.Equal({700D, 700D, 700D}, reopened.Select(Function(m) m.調整単価.Value))
        Assert.Equal({500D, 500D, 500D}, reopened.Select(Function(m) m.調整前単価))
    End Sub

    ''' <summary>
    ''' Checks that a bid price for a base-price code goes to T010 and is shared by every row of
    ''' that code, but not by quoted rows.
    ''' </summary>
    <Fact>
    Public Sub BidPriceOfABasePriceGoesToT010AndRowsOfTheSameCodeFollow()
        Dim t010 As New DataSet_Sekkeisyo.T010DataTable
        Dim t020 As New DataSet_Sekkeisyo.T020DataTable
        Dim tankas As New T_ShiteiTankas(7, t010, t020)
        Dim first = Meisai("D", "K1", 1200D, 2)
        Dim second = Meisai("D", "K1", 1200D, 3)
        Dim other = Meisai("D", "K2", 100D, 1)
        Dim sonryo = Meisai("H", "H1", 700D, 10, tani:="h")
        Dim quoted = Meisai("D", "K1", 1200D, 1, saiyo:="見積単価")
        For Each m In {first, second, other, sonryo, quoted}
            m.SenyoTanka = tankas
        Next
        Dim vm As New TankaTyoseiViewModel
        vm.ViewSourceSet({first, second, other, sonryo, quoted})
        Dim changed As New List(Of String)
        AddHandler vm.PropertyChanged, Sub(s, e) changed.Add(e.PropertyName)

        Assert.Null(second.調整単価)
        ' A quoted price of the same code is kept on its row and stays when the T010 price changes.
        quoted.調整単価 = 1250D
        first.調整単価 = 1500D
        Assert.Equal(1250D, quoted.調整単価)
        Assert.Equal(1500D, tankas.GetTankaT010単価("K1"))
        Assert.Equal(1200D, tankas.GetTankaT010調整前単価("K1"))
        Assert.Equal(1500D, second.調整単価)
        Assert.True(first.TyoseiTankaChanged)
        Assert.False(second.TyoseiTankaChanged)
        Assert.Contains("TotalTyoseiKingaku", changed)
        sonryo.調整単価 = 650D
        Assert.Equal(650D, tankas.GetSonryoTankaT020指定単価("H1", "h"))
        ' Total 15350: K1 rows at 1500 (2 + 3 units), K2 unchanged at 100, H1 at 650 × 10, and the
        ' quoted row 1250 × 1.
        Assert.Equal(2 * 1500D + 3 * 1500D + 100D + 6500D + 1250D, vm.TotalTyoseiKingaku)

        ' With the bid price cleared the row falls back to the price before adjustment.
        first.調整単価 = Nothing
        Assert.Null(second.調整単価)
        ' Falls back to the old 1200 price: 3 × 1200 = 3600.
        Assert.Equal(3 * 1200D, second.調整総括金額)
    End Sub

    ''' <summary>
    ''' Checks that special and quoted prices stay on their own row, that a group row passes its
    ''' price to its members, and that a price out of range is an error.
    ''' </summary>
    <Fact>
    Public Sub SpecialAndQuotedPricesStayOnTheRowAndOutOfRangeInputIsAnError()
        Dim tankas As New T_ShiteiTankas(7, New DataSet_Sekkeisyo.T010DataTable, New DataSet_Sekkeisyo.T020DataTable)
        Dim adjusted = Meisai("E", "S1", 850D, 2, a053:="850", c034:=900D)
        Dim quoted = Meisai("D", "Q1", 400D, 1, saiyo:="見積単価")
        For Each m In {adjusted, quoted}
            m.SenyoTanka = tankas
        Next
        Assert.Equal(850D, adjusted.調整単価)
        Assert.Equal(900D, adjusted.調整前単価)
        quoted.調整単価 = 380D
        Assert.Equal(400D, quoted.調整前単価)
        ' Setting the quoted price wrote no T010 row.
        Assert.Equal(0, tankas.T010DataTable.Rows.Count)

        ' A group row hands its price to every row it stands for.
        Dim members = {Meisai("E", "S2", 10D, 1), Meisai("E", "S2", 10D, 2)}
        Dim group = members(0).GetLinkMeisaiClone(members(0).L002, members)
        group.調整単価 = 12D
        Assert.Equal({12D, 12D}, members.Select(Function(m) m.調整単価.Value))
        Assert.True(members(1).TyoseiTankaChanged)

        Dim vm As New TankaTyoseiViewModel
        vm.ViewSourceSet({adjusted})
        Dim errorRows As New List(Of Object)
        AddHandler vm.MeisaiTankaErrorOccurred, Sub(s, e) errorRows.Add(e.Item)
        ' 100000000000 is over the maximum; the error text names 最大値 and the event reports this
        ' row.
        adjusted.調整単価 = 100000000000D
        Assert.True(adjusted.HasError)
        Assert.Contains("最大値", adjusted.Error)
        Assert.Equal({adjusted}, errorRows)
        ' Setting a price in range clears the error.
        adjusted.調整単価 = 1D
        Assert.False(adjusted.HasError)
    End Sub

    ''' <summary>
    ''' Checks filtering by category and the totals against the cost upper limit.
    ''' </summary>
    <Fact>
    Public Sub ViewModelFiltersByCategoryAndSumsTheTotals()
        Dim zairyo = Meisai("D", "Z1", 100D, 1, i020:=0S)
        Dim roumu = Meisai("D", "R1", 200D, 1, i020:=1S)
        Dim syozappi = Meisai("D", "Z9", 300D, 1, i020:=0S)
        syozappi.名称 = "諸雑費"
        Dim kyoutuu = Meisai("D", "Z2", 1000D, 1, i020:=0S)
        kyoutuu.L002 = 1000
        kyoutuu.Tyokukou = 1
        Dim tankas As New T_ShiteiTankas(7, New DataSet_Sekkeisyo.T010DataTable, New DataSet_Sekkeisyo.T020DataTable)
        For Each m In {zairyo, roumu, syozappi, kyoutuu}
            m.SenyoTanka = tankas
        Next
        Dim vm As New TankaTyoseiViewModel
        Dim changed As New List(Of String)
        AddHandler vm.PropertyChanged, Sub(s, e) changed.Add(e.PropertyName)
        vm.ViewSourceSet({zairyo, roumu, syozappi, kyoutuu})
        Assert.Contains("TotalTyoseiKingaku", changed)

        ' Hides the roumu row, whose I020 is 1. The shown rows then start with zairyo and kyoutuu
        ' and end with a row whose L000 is -1, which is none of the four rows.
        vm.RoumuhiChecked = False
        Dim shown = vm.DataGridViewSource.ToArray
        Assert.Equal({zairyo, kyoutuu}, shown.Take(2))
        Assert.Equal(-1, shown.Last.L000)
        vm.SyozappiVisible = True
        Assert.Contains(syozappi, vm.DataGridViewSource)

        Dim jougen As New KeihiTyosei.KeihiSyukeiData(KeihiTyosei.KingakuDataType.上限金額) With {.工事費ID = 0, .直接工事費 = 2000D}
        Dim tyousei As New KeihiTyosei.KeihiSyukeiData(KeihiTyosei.KingakuDataType.調整金額) With {.工事費ID = 0}
        vm.SekkeisyoSyukeiDataList = New List(Of KeihiTyosei.KeihiSyukeiData) From {jougen, tyousei}
        changed.Clear()
        vm.SekkeisyoKakakuUpdate()
        Assert.Contains("TotalTyoseiKingaku", changed)
        Assert.Equal(2000D, vm.TotalKingaku)
        ' 1600 is the sum of all four rows (100 + 200 + 300 + 1000), hidden ones included, taken
        ' from the 2000 upper limit.
        Assert.Equal(2000D - 1600D, vm.Sagaku)
        zairyo.調整単価 = 50D
        ' 550 = 50 + 200 + 300: the new zairyo price plus roumu and syozappi. kyoutuu is left out.
        Assert.Equal(550D, tyousei.直接工事費)
        Assert.Equal(1000D, tyousei.共通仮設費積上合計)
    End Sub
End Class
