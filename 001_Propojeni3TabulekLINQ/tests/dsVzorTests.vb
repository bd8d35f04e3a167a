Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Schema
Imports Propojeni3TabulekLINQ
Imports Xunit

Public Class dsVzorTests

    ''' <summary>Two customers, three products in two states, one norm and the links between them.</summary>
    Private Shared Function Vzor() As dsVzor
        ' The state "Skladem" is given no comment, so its Koment stays null; the XML round-trip
        ' test relies on that null surviving.
        Dim ds As New dsVzor()
        Dim skladem = ds.tblStavVyrobku.AddtblStavVyrobkuRow("Skladem", Nothing)
        Dim vyrazen = ds.tblStavVyrobku.AddtblStavVyrobkuRow("Vyřazen", "Již se nevyrábí")
        ' Passing the parent row, not a key, lets the typed Add copy the state's key into the
        ' product's state column.
        Dim sroub = ds.tblVyrobek.AddtblVyrobekRow(101, "Šroub M8", skladem, Nothing)
        Dim matice = ds.tblVyrobek.AddtblVyrobekRow(102, "Matice M8", skladem, Nothing)
        ' Product 104 is the only one in "Vyřazen" and the only one linked to Z002, which gives
        ' the tests a customer with exactly one product.
        Dim nyt = ds.tblVyrobek.AddtblVyrobekRow(104, "Nýt 4x10", vyrazen, Nothing)
        Dim novak = ds.tblZakaznik.AddtblZakaznikRow("Z001", "Novák s.r.o.", "Brno", Nothing)
        Dim dvorak = ds.tblZakaznik.AddtblZakaznikRow("Z002", "Strojírny Dvořák", "Praha", "Stálý zákazník")
        Dim norma = ds.tblDleNormy.AddtblDleNormyRow("ČSN 02 1143", "Šrouby")
        ' The links give Z001 the products {101, 102} and Z002 the product {104}. Each link row's
        ' composite key comes from the two parent rows.
        ds.tblPropojovaciZ_V.AddtblPropojovaciZ_VRow(novak, sroub)
        ds.tblPropojovaciZ_V.AddtblPropojovaciZ_VRow(novak, matice)
        ds.tblPropojovaciZ_V.AddtblPropojovaciZ_VRow(dvorak, nyt)
        ' Only product 101 is tied to a norm, so product 104 has no norm links.
        ds.tblPropojovaciV_N.AddtblPropojovaciV_NRow(sroub, norma)
        Return ds
    End Function

    Private Shared Function VyrobkyZakaznika(ByVal zakaznik As dsVzor.tblZakaznikRow) As Integer()
        ' Follows the child relation from the customer to its link rows, then each link's parent
        ' relation to the product, and returns the product numbers sorted ascending so the order
        ' of child rows does not matter; for Z001 this yields {101, 102}.
        Return zakaznik.GettblPropojovaciZ_VRows().Select(Function(v) v.tblVyrobekRow.Cislo_vyrobku).OrderBy(Function(c) c).ToArray()
    End Function

    <Fact>
    Public Sub TypedTableAddsFindsAndRemovesRows()
        Dim ds As New dsVzor()
        ' Adds the first customer through the parameter overload and the second through NewRow
        ' plus Add, so both typed ways of adding rows are checked.
        ds.tblZakaznik.AddtblZakaznikRow("Z001", "Novák s.r.o.", "Brno", Nothing)
        Dim radek = ds.tblZakaznik.NewtblZakaznikRow()
        radek.Identifikacni_cislo_zakaznika = "Z002"
        radek.Nazev_zakaznika = "Strojírny Dvořák"
        ds.tblZakaznik.AddtblZakaznikRow(radek)

        Assert.Equal(2, ds.tblZakaznik.Count)
        Assert.Equal("Strojírny Dvořák", ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z002").Nazev_zakaznika)

        ' After removal the primary-key lookup must return Nothing and the count must drop to 1.
        ds.tblZakaznik.RemovetblZakaznikRow(ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z001"))
        Assert.Null(ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z001"))
        Assert.Equal(1, ds.tblZakaznik.Count)
    End Sub

    <Fact>
    Public Sub TypedTablesFindRowsOnCompositeKeys()
        Dim ds = Vzor()
        ' The key is (customer number, product number). Z002 is linked only to 104, so (Z002, 102)
        ' finds no row.
        Assert.NotNull(ds.tblPropojovaciZ_V.FindByIdentifikacni_cislo_zakaznikaCislo_vyrobku("Z001", 102))
        Assert.Null(ds.tblPropojovaciZ_V.FindByIdentifikacni_cislo_zakaznikaCislo_vyrobku("Z002", 102))
        Assert.Equal("Šrouby", ds.tblPropojovaciV_N.FindByCislo_vyrobkuCislo_normy(101, "ČSN 02 1143").tblDleNormyRow.Druh_normy)
    End Sub

    <Fact>
    Public Sub ConstraintsRefuseDuplicateOrMissingKeysAndOverlongTexts()
        Dim ds = Vzor()
        ' Z001 already exists, so the primary key refuses it.
        Assert.Throws(Of ConstraintException)(Sub() ds.tblZakaznik.AddtblZakaznikRow("Z001", "Jiný", Nothing, Nothing))
        ' The pair (Z001, 101) is already linked, so the link table's composite key refuses a
        ' second copy.
        Assert.Throws(Of ConstraintException)(Sub() ds.tblPropojovaciZ_V.AddtblPropojovaciZ_VRow(ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z001"), ds.tblVyrobek.FindByCislo_vyrobku(101)))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.tblZakaznik.AddtblZakaznikRow(Nothing, "Bez čísla", Nothing, Nothing))
        ' An 11-character customer number is over the column's maximum length.
        Assert.Throws(Of ArgumentException)(Sub() ds.tblZakaznik.AddtblZakaznikRow("Z0000000001", "Číslo o 11 znacích", Nothing, Nothing))
        ' A 26-character product name is over the name column's maximum length.
        Assert.Throws(Of ArgumentException)(Sub() ds.tblVyrobek.FindByCislo_vyrobku(101).Nazev_vyrobku = New String("x"c, 26))
        ' The counts are the fixture's, which shows that none of the refused rows was kept.
        Assert.Equal(3, ds.tblVyrobek.Count)
        Assert.Equal(2, ds.tblZakaznik.Count)
    End Sub

    <Fact>
    Public Sub EmptyOptionalColumnReadsAsNullAndItsGetterThrows()
        Dim ds = Vzor()
        Dim novak = ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z001")
        Assert.True(novak.IsKomentNull())
        ' Reading the typed getter of a null column throws StrongTypingException; a Function
        ' lambda is needed because this is a property read, not a call.
        Assert.Throws(Of StrongTypingException)(Function() novak.Koment)
        Assert.False(ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z002").IsKomentNull())

        ' Setting a value and then calling SetKomentNull brings the column back to null.
        novak.Koment = "Nový"
        novak.SetKomentNull()
        Assert.True(novak.IsKomentNull())
    End Sub

    <Fact>
    Public Sub CustomerReachesItsProductsThroughTheLinkTable()
        Dim ds = Vzor()
        Assert.Equal({101, 102}, VyrobkyZakaznika(ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z001")))
        Assert.Equal({104}, VyrobkyZakaznika(ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z002")))
        ' The relation also works from product to customer: product 102 is reached only from Z001.
        Assert.Equal({"Z001"}, ds.tblVyrobek.FindByCislo_vyrobku(102).GettblPropojovaciZ_VRows().Select(Function(v) v.tblZakaznikRow.Identifikacni_cislo_zakaznika))
    End Sub

    <Fact>
    Public Sub ProductReachesItsNormsAndStateReachesItsProducts()
        Dim ds = Vzor()
        Dim sroub = ds.tblVyrobek.FindByCislo_vyrobku(101)
        Assert.Equal({"ČSN 02 1143"}, sroub.GettblPropojovaciV_NRows().Select(Function(v) v.tblDleNormyRow.Cislo_normy))
        ' A product with no norm links gives an empty array, not Nothing.
        Assert.Empty(ds.tblVyrobek.FindByCislo_vyrobku(104).GettblPropojovaciV_NRows())
        Assert.Equal({101}, ds.tblDleNormy.FindByCislo_normy("ČSN 02 1143").GettblPropojovaciV_NRows().Select(Function(v) v.Cislo_vyrobku))

        Assert.Equal("Skladem", sroub.tblStavVyrobkuRow.Stav_vyrobku)
        ' Following state "Skladem" to its child products gives 101 and 102. Product 104 is in
        ' "Vyřazen" and is left out.
        Assert.Equal({101, 102}, ds.tblStavVyrobku.FindByStav_vyrobku("Skladem").GettblVyrobekRows().Select(Function(v) v.Cislo_vyrobku).OrderBy(Function(c) c))
    End Sub

    <Fact>
    Public Sub LinkRowAddedWithParentRowsTakesTheirKeys()
        Dim ds = Vzor()
        Dim dvorak = ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z002")
        ' Adding the link through parent rows copies their keys into the link row, checked just
        ' below.
        Dim odkaz = ds.tblPropojovaciZ_V.AddtblPropojovaciZ_VRow(dvorak, ds.tblVyrobek.FindByCislo_vyrobku(101))

        Assert.Equal("Z002", odkaz.Identifikacni_cislo_zakaznika)
        Assert.Equal(101, odkaz.Cislo_vyrobku)
        Assert.Equal({101, 104}, VyrobkyZakaznika(dvorak))

        ' Setting the parent row property rewrites the link's product number to 102, so Z002 now
        ' reaches 102 instead of 101.
        odkaz.tblVyrobekRow = ds.tblVyrobek.FindByCislo_vyrobku(102)
        Assert.Equal({102, 104}, VyrobkyZakaznika(dvorak))
    End Sub

    <Fact>
    Public Sub TypedRowEventsCarryTheTypedRowAndTheAction()
        Dim ds = Vzor()
        ' AcceptChanges makes Z001 an unchanged row. Deleting it then marks it Deleted instead of
        ' detaching it, which the last expected event relies on.
        ds.AcceptChanges()
        Dim udalosti As New List(Of String)
        AddHandler ds.tblZakaznik.tblZakaznikRowChanging, Sub(s, e) udalosti.Add("Changing " & e.Action.ToString() & " " & e.Row.Identifikacni_cislo_zakaznika)
        AddHandler ds.tblZakaznik.tblZakaznikRowChanged, Sub(s, e) udalosti.Add("Changed " & e.Action.ToString() & " " & e.Row.Nazev_zakaznika)
        AddHandler ds.tblZakaznik.tblZakaznikRowDeleting, Sub(s, e) udalosti.Add("Deleting " & e.Action.ToString() & " " & e.Row.Identifikacni_cislo_zakaznika)
        ' Field values of a row are not readable once it is deleted, so this handler records the
        ' row state instead.
        AddHandler ds.tblZakaznik.tblZakaznikRowDeleted, Sub(s, e) udalosti.Add("Deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())

        ds.tblZakaznik.AddtblZakaznikRow("Z003", "Kovo Svoboda", Nothing, Nothing)
        ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z001").Delete()

        ' Adding a row raises Changing before Changed, and deleting raises Deleting before
        ' Deleted. Each event carries its action and the typed row.
        Assert.Equal({"Changing Add Z003", "Changed Add Kovo Svoboda", "Deleting Delete Z001", "Deleted Delete Deleted"}, udalosti)
    End Sub

    <Fact>
    Public Sub XmlRoundTripKeepsRowsAndRelations()
        Dim xml As New StringWriter()
        ' WriteSchema puts the schema into the XML, so reading it back restores the keys and
        ' relations as well as the rows.
        Vzor().WriteXml(xml, XmlWriteMode.WriteSchema)

        Dim ds As New dsVzor()
        ds.ReadXml(New StringReader(xml.ToString()))

        Assert.Equal(2, ds.tblZakaznik.Count)
        ' A null column is left out of the XML and reads back as null again.
        Assert.True(ds.tblStavVyrobku.FindByStav_vyrobku("Skladem").IsKomentNull())
        Assert.Equal({101, 102}, VyrobkyZakaznika(ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z001")))
        Assert.Equal("Vyřazen", ds.tblVyrobek.FindByCislo_vyrobku(104).tblStavVyrobkuRow.Stav_vyrobku)
    End Sub

    <Fact>
    Public Sub CloneGivesAnEmptyDatasetWithTypedTablesAndRelations()
        ' Clone copies the structure without rows; the cast holds because the clone is again a
        ' dsVzor.
        Dim kopie = DirectCast(Vzor().Clone(), dsVzor)

        Assert.Equal(0, kopie.tblZakaznik.Count)
        ' The typed property must return the same table object that the Tables collection holds.
        Assert.Same(kopie.Tables("tblZakaznik"), kopie.tblZakaznik)
        Dim novak = kopie.tblZakaznik.AddtblZakaznikRow("Z001", "Novák s.r.o.", Nothing, Nothing)
        ' Nothing for the state leaves the product without a state, which the schema accepts.
        kopie.tblVyrobek.AddtblVyrobekRow(101, "Šroub M8", Nothing, Nothing)
        kopie.tblPropojovaciZ_V.AddtblPropojovaciZ_VRow(novak, kopie.tblVyrobek.FindByCislo_vyrobku(101))
        Assert.Equal({101}, VyrobkyZakaznika(novak))
    End Sub

    <Fact>
    Public Sub FormatterRoundTripGivesBackTheDatasetWithItsRows()
        Dim proud As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(proud, Vzor())
        ' The stream is rewound so that Deserialize reads from the start of what was written.
        proud.Position = 0

        ' IsType both checks the type and returns the deserialized object cast to dsVzor.
        Dim ds = Assert.IsType(Of dsVzor)(formatter.Deserialize(proud))
        Assert.Equal(3, ds.tblVyrobek.Count)
        Assert.Equal({104}, VyrobkyZakaznika(ds.tblZakaznik.FindByIdentifikacni_cislo_zakaznika("Z002")))
    End Sub

    <Fact>
    Public Sub TypedDataSetSchemaIsAddedOnce()
        Dim schemata As New XmlSchemaSet()
        Dim typ = dsVzor.GetTypedDataSetSchema(schemata)
        ' The second call on the same schema set must not add the dataset's schema again; the
        ' Single call below proves this.
        dsVzor.GetTypedDataSetSchema(schemata)

        ' The returned type is a sequence whose first item is an "any" element in the dataset's
        ' namespace.
        Assert.Equal(New dsVzor().Namespace, DirectCast(DirectCast(typ.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Dim schema = schemata.Schemas("http://tempuri.org/dsVzor.xsd").Cast(Of XmlSchema)().Single()
        Assert.Contains(schema.Items.OfType(Of XmlSchemaElement)(), Function(e) e.Name = "dsVzor")
    End Sub

End Class
