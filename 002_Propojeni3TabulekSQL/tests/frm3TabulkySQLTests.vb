Imports System.IO
Imports System.Windows.Forms
Imports Mono.Data.Sqlite
Imports Propojeni3TabulekSQL
Imports Xunit

''' <summary>
''' Drives the real form, under Xvfb, on a database made anew from the shipped dsVzor.sql in a
''' folder of its own, which |DataDirectory| of the program's connection string points at.
''' </summary>
Public Class frm3TabulkySQLTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets a folder with a random name, so every test starts on a database of
    ''' its own.
    ''' </summary>
    Private ReadOnly adresar As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Every form a test opens is kept here so that Dispose can release it.
    ''' </summary>
    Private ReadOnly okna As New List(Of Form)

    Public Sub New()
        Directory.CreateDirectory(adresar)
        ' The script is read from the test assembly's embedded resource "dsVzor.sql" and run as
        ' one command, which creates and fills the database file.
        Dim skript As String = New StreamReader(GetType(frm3TabulkySQLTests).Assembly.GetManifestResourceStream("dsVzor.sql")).ReadToEnd()
        Using spojeni As New SqliteConnection("Data Source=" & Path.Combine(adresar, "dsVzor.db"))
            spojeni.Open()
            Using prikaz As New SqliteCommand(skript, spojeni)
                prikaz.ExecuteNonQuery()
            End Using
        End Using
        ' This must be set before a form opens, because the connection string's |DataDirectory| is
        ' resolved against it when the table adapter connects.
        AppDomain.CurrentDomain.SetData("DataDirectory", adresar)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each okno In okna
            okno.Dispose()
        Next
        ' DataDirectory is cleared before the folder is deleted, so no later test resolves it to a
        ' removed path.
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(adresar, True)
    End Sub

    Private Function Otevri() As frm3TabulkySQL
        Dim okno As New frm3TabulkySQL()
        okna.Add(okno)
        ' DoEvents lets the form's load and data binding run before the test reads the grids.
        okno.Show()
        Application.DoEvents()
        Return okno
    End Function

    Private Shared Function Mrizka(ByVal okno As Form, ByVal jmeno As String) As DataGridView
        Return DirectCast(okno.Controls(jmeno), DataGridView)
    End Function

    Private Shared Sub Klikni(ByVal okno As Form, ByVal tlacitko As String)
        ' Navigator buttons are found by item name, and DoEvents lets the click's effects finish.
        DirectCast(okno.Controls("TblZakaznikBindingNavigator"), BindingNavigator).Items(tlacitko).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Adds a customer with the navigator and clicks into its row, since Mono's
    ''' BindingSource.AddNew does not make the new row current.
    ''' </summary>
    Private Shared Function PridejZakaznika(ByVal okno As Form) As DataRowView
        Klikni(okno, "BindingNavigatorAddNewItem")
        Dim zakaznici = Mrizka(okno, "dgvTblZakaznik")
        ' The added row is the grid's last row, and clicking into it makes it the binding source's
        ' current row.
        zakaznici.CurrentCell = zakaznici.Rows(zakaznici.Rows.Count - 1).Cells(0)
        Application.DoEvents()
        Return Aktualni(okno)
    End Function

    ''' <summary>The values of one column of a grid, its new row left out.</summary>
    Private Shared Function Sloupec(ByVal mrizka As DataGridView, ByVal index As Integer) As String()
        Return mrizka.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(index).Value)).ToArray()
    End Function

    Private Shared Function Aktualni(ByVal okno As Form) As DataRowView
        ' Gives the row the customer grid's binding source currently points at.
        Return DirectCast(DirectCast(Mrizka(okno, "dgvTblZakaznik").DataSource, BindingSource).Current, DataRowView)
    End Function

    Private Function ZakazniciVDatabazi() As String()
        Dim zakaznici As New List(Of String)
        Using spojeni As New SqliteConnection("Data Source=" & Path.Combine(adresar, "dsVzor.db"))
            spojeni.Open()
            ' ORDER BY 1 sorts by customer number, so the result can be compared with a fixed
            ' array whatever order the rows were written in.
            Using cteni = New SqliteCommand("SELECT Identifikacni_cislo_zakaznika, Nazev_zakaznika FROM tblZakaznik ORDER BY 1", spojeni).ExecuteReader()
                While cteni.Read()
                    zakaznici.Add(cteni.GetString(0) & " " & cteni.GetString(1))
                End While
            End Using
        End Using
        Return zakaznici.ToArray()
    End Function

    <Fact>
    Public Sub WindowListsEveryCustomer()
        Dim okno = Otevri()

        ' The database script seeds the three customers Z001 to Z003 in this order.
        Assert.Equal({"Z001", "Z002", "Z003"}, Sloupec(Mrizka(okno, "dgvTblZakaznik"), 0))
        Assert.Equal({"Novák s.r.o.", "Strojírny Dvořák", "Kovo Svoboda"}, Sloupec(Mrizka(okno, "dgvTblZakaznik"), 1))
        Assert.Equal("of 3", DirectCast(okno.Controls("TblZakaznikBindingNavigator"), BindingNavigator).CountItem.Text)
    End Sub

    <Fact>
    Public Sub MovingToAnotherCustomerShowsExactlyItsProducts()
        Dim okno = Otevri()
        Dim vyrobky = Mrizka(okno, "dgvVyrobky")

        Assert.Equal({"Číslo výrobku", "Název výrobku", "Stav výrobku"}, vyrobky.Columns.Cast(Of DataGridViewColumn)().Take(3).Select(Function(c) c.HeaderText))
        Assert.Equal({"101", "102", "103"}, Sloupec(vyrobky, 0))
        Assert.Equal({"Šroub M8", "Matice M8", "Podložka 8"}, Sloupec(vyrobky, 1))
        Assert.Equal({"Skladem", "Skladem", "Ve výrobě"}, Sloupec(vyrobky, 2))

        ' The product grid is left on its last row, to show that moving to the next customer still
        ' replaces the whole product list; Z002 shows only 104.
        vyrobky.CurrentCell = vyrobky.Rows(vyrobky.Rows.Count - 1).Cells(1)
        Application.DoEvents()
        Klikni(okno, "BindingNavigatorMoveNextItem")
        Assert.Equal({"104"}, Sloupec(vyrobky, 0))

        Dim zakaznici = Mrizka(okno, "dgvTblZakaznik")
        ' Z003 has no products, so the product grid goes empty.
        zakaznici.CurrentCell = zakaznici.Rows(2).Cells(0)
        Application.DoEvents()
        Assert.Equal("Z003", Aktualni(okno)("Identifikacni_cislo_zakaznika"))
        Assert.Empty(Sloupec(vyrobky, 0))

        Klikni(okno, "BindingNavigatorMoveFirstItem")
        Assert.Equal({"101", "102", "103"}, Sloupec(vyrobky, 0))
    End Sub

    <Fact>
    Public Sub SavedAddsEditsAndDeletesAreInTheDatabaseAfterARestart()
        Dim okno = Otevri()
        Dim zakaznici = Mrizka(okno, "dgvTblZakaznik")

        zakaznici.CurrentCell = zakaznici.Rows(2).Cells(0)
        ' The primary key of Z003 itself is changed here. The save must find the row under its
        ' original number and write "Z009".
        Aktualni(okno)("Identifikacni_cislo_zakaznika") = "Z009"
        Aktualni(okno)("Nazev_zakaznika") = "Kovo Svoboda a syn"

        zakaznici.CurrentCell = zakaznici.Rows(1).Cells(0)
        ' Deletes Z002, the row just made current.
        Klikni(okno, "BindingNavigatorDeleteItem")

        Dim novy = PridejZakaznika(okno)
        ' A new customer has no link rows, so no products show.
        Assert.Empty(Sloupec(Mrizka(okno, "dgvVyrobky"), 0))
        novy("Identifikacni_cislo_zakaznika") = "Z004"
        novy("Nazev_zakaznika") = "Nová firma"
        zakaznici.CurrentCell = zakaznici.Rows(0).Cells(1)
        ' This edit is still open in the grid's editing control, so the save must commit it before
        ' writing.
        zakaznici.BeginEdit(True)
        zakaznici.EditingControl.Text = "Novák a spol."
        Klikni(okno, "TblZakaznikBindingNavigatorSaveItem")

        Assert.Equal({"Z001 Novák a spol.", "Z004 Nová firma", "Z009 Kovo Svoboda a syn"}, ZakazniciVDatabazi())
        okno.Close()
        ' A new form reads the database again, so its list shows what was saved.
        Assert.Equal({"Z001", "Z004", "Z009"}, Sloupec(Mrizka(Otevri(), "dgvTblZakaznik"), 0).OrderBy(Function(c) c))
    End Sub

    <Theory>
    <InlineData("Z002", GetType(ConstraintException))>
    <InlineData(Nothing, GetType(NoNullAllowedException))>
    Public Sub DuplicateOrEmptyCustomerNumberIsRefusedAndNothingIsWritten(ByVal cislo As String, ByVal chyba As Type)
        Dim okno = Otevri()
        Dim novy = PridejZakaznika(okno)
        Assert.True(novy.IsNew)
        ' In the Nothing case the number is left unset, which the non-null key column refuses.
        If cislo IsNot Nothing Then novy("Identifikacni_cislo_zakaznika") = cislo
        novy("Nazev_zakaznika") = "Nová firma"

        ' The constraint error comes out of the save click, and the database check below shows
        ' that no customer was written.
        Assert.Throws(chyba, Sub() Klikni(okno, "TblZakaznikBindingNavigatorSaveItem"))
        Assert.Equal({"Z001 Novák s.r.o.", "Z002 Strojírny Dvořák", "Z003 Kovo Svoboda"}, ZakazniciVDatabazi())
    End Sub

    <Fact>
    Public Sub DeletingEveryCustomerLeavesNoProductsAndAnEmptyDatabase()
        Dim okno = Otevri()
        Dim zakaznici = Mrizka(okno, "dgvTblZakaznik")
        ' Deleting Z002 moves the current row to Z003, which has no products.
        zakaznici.CurrentCell = zakaznici.Rows(1).Cells(0)
        Application.DoEvents()
        Klikni(okno, "BindingNavigatorDeleteItem")
        Assert.Equal("Z003", Aktualni(okno)("Identifikacni_cislo_zakaznika"))
        Assert.Empty(Sloupec(Mrizka(okno, "dgvVyrobky"), 0))

        ' The two remaining deletes remove Z003 and then Z001.
        For i = 1 To 2
            Klikni(okno, "BindingNavigatorDeleteItem")
        Next

        Assert.Empty(Sloupec(Mrizka(okno, "dgvTblZakaznik"), 0))
        Assert.Empty(Sloupec(Mrizka(okno, "dgvVyrobky"), 0))
        ' Only saving writes the three deletions to the database.
        Klikni(okno, "TblZakaznikBindingNavigatorSaveItem")
        Assert.Empty(ZakazniciVDatabazi())
    End Sub

End Class
