Imports System.Data.OleDb
Imports System.Data.Common


Public Class frm3TabulkySQL

    Dim tabulka As DataTable
    Dim dsVyrobkyJoin As New DataSet("VyrobkyJoin")
    Dim dtVyrobkyJoin As New DataTable

    Private Sub TblZakaznikBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblZakaznikBindingNavigatorSaveItem.Click
        ' Commits the grid's pending edit into the row first; without it UpdateAll would miss that
        ' edit. Mono's Validate does nothing, so the grid's edit is ended here.
        Me.Validate()
        Me.dgvTblZakaznik.EndEdit()
        Me.TblZakaznikBindingSource.EndEdit()
        ' Only the customer adapter is set in the manager, so only customer rows are written back.
        Me.TableAdapterManager.UpdateAll(Me.DsVzor)

    End Sub

    Private Sub frm3TabulkySQL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's Application shows no dialog for an exception that an event handler leaves, it ends
        ' the program; so the dataset's refusal (a duplicate or empty number) is shown and work goes on.
        AddHandler System.Windows.Forms.Application.ThreadException, Sub(s, ev) System.Windows.Forms.MessageBox.Show(ev.Exception.Message)
        Me.TblZakaznikTableAdapter.Fill(Me.DsVzor.tblZakaznik)

    End Sub

    Private Sub TblZakaznikBindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles TblZakaznikBindingSource.CurrentChanged


        ' Mono's DataGridView shows none of the rows that come into an empty bound list, so the
        ' grid is unbound while the products are read.
        dgvVyrobky.DataSource = Nothing
        NactiDotaz()

        dgvVyrobky.DataSource = dtVyrobkyJoin
        ' Headers are set by index, so they follow the SELECT column order.
        dgvVyrobky.Columns(0).HeaderText = "Číslo výrobku"
        dgvVyrobky.Columns(1).HeaderText = "Název výrobku"
        dgvVyrobky.Columns(2).HeaderText = "Stav výrobku"

    End Sub


    ''' <summary>
    ''' Reloads the current customer's linked products through the same connection string the
    ''' adapter uses.
    ''' </summary>
    Private Sub NactiDotaz()

        'vytvoření connection
        Dim conn As New System.Data.OleDb.OleDbConnection(Me.TblZakaznikTableAdapter.Connection.ConnectionString)

        'SQL
        Dim strSelect As String = "SELECT tblVyrobek.Cislo_vyrobku, tblVyrobek.Nazev_vyrobku, " &
            "tblVyrobek.Stav_vyrobku, tblVyrobek.Koment " &
            "FROM tblVyrobek INNER JOIN tblPropojovaciZ_V ON tblVyrobek.Cislo_vyrobku = tblPropojovaciZ_V.Cislo_vyrobku " &
            "WHERE (((tblPropojovaciZ_V.Identifikacni_cislo_zakaznika)=?))"
        ' With no current customer (no row, or Mono's position -1 while the list fills) no product is read.
        Dim strIdZakaznika As String = ""
        If TblZakaznikBindingSource.Position >= 0 Then strIdZakaznika = TblZakaznikBindingSource.Current("Identifikacni_cislo_zakaznika") & ""

        'vyčistíme staré data před naplněním ze sql
        dsVyrobkyJoin.Clear()
        'adaptér
        Dim da As New OleDbDataAdapter(strSelect, conn)
        ' OleDb binds ? placeholders by position; the parameter name is not used.
        da.SelectCommand.Parameters.AddWithValue("@Identifikacni_cislo_zakaznika", strIdZakaznika)
        'naplnění dataset
        da.Fill(dsVyrobkyJoin)
        'přiřazení dtvyrobky
        dtVyrobkyJoin = dsVyrobkyJoin.Tables(0)
        'ukončení
        conn.Close()
        conn.Dispose()

    End Sub

End Class
