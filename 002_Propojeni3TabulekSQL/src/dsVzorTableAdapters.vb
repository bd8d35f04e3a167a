Imports System.Configuration
Imports System.Data.OleDb
Imports Propojeni3TabulekLINQ

Namespace dsVzorTableAdapters

    ''' <summary>
    ''' Reads the customers of dsVzor from the database and writes their changes back, on the
    ''' connection string dsVzorConnectionString of the program's App.config.
    ''' </summary>
    Public Class tblZakaznikTableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly Adapter As OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Public ReadOnly Property Connection As OleDbConnection

        Public Sub New()
            Connection = New OleDbConnection(ConfigurationManager.ConnectionStrings("dsVzorConnectionString").ConnectionString)
            Adapter = New OleDbDataAdapter("SELECT Identifikacni_cislo_zakaznika, Nazev_zakaznika, Adresa_zakazníka, Koment FROM tblZakaznik", Connection)

            Dim insert As New OleDbCommand("INSERT INTO tblZakaznik (Identifikacni_cislo_zakaznika, Nazev_zakaznika, Adresa_zakazníka, Koment) VALUES (?, ?, ?, ?)", Connection)
            PridejParametry(insert, DataRowVersion.Current, "Identifikacni_cislo_zakaznika", "Nazev_zakaznika", "Adresa_zakazníka", "Koment")
            Adapter.InsertCommand = insert

            Dim update As New OleDbCommand("UPDATE tblZakaznik SET Identifikacni_cislo_zakaznika = ?, Nazev_zakaznika = ?, Adresa_zakazníka = ?, Koment = ? " &
                "WHERE Identifikacni_cislo_zakaznika = ?", Connection)
            PridejParametry(update, DataRowVersion.Current, "Identifikacni_cislo_zakaznika", "Nazev_zakaznika", "Adresa_zakazníka", "Koment")
            PridejParametry(update, DataRowVersion.Original, "Identifikacni_cislo_zakaznika")
            Adapter.UpdateCommand = update

            Dim delete As New OleDbCommand("DELETE FROM tblZakaznik WHERE Identifikacni_cislo_zakaznika = ?", Connection)
            PridejParametry(delete, DataRowVersion.Original, "Identifikacni_cislo_zakaznika")
            Adapter.DeleteCommand = delete
        End Sub

        ''' <summary>
        ''' Adds one parameter for each column, in the order of the command's ? places; each takes
        ''' its value from the row's column in the given version, and a name of its own.
        ''' </summary>
        Private Shared Sub PridejParametry(ByVal cmd As OleDbCommand, ByVal version As DataRowVersion, ByVal ParamArray sloupce() As String)
            For Each sloupec As String In sloupce
                Dim parametr = cmd.Parameters.AddWithValue(If(version = DataRowVersion.Original, "Original_", "") & sloupec, DBNull.Value)
                parametr.SourceColumn = sloupec
                parametr.SourceVersion = version
            Next
        End Sub

        Public Function Fill(ByVal dataTable As dsVzor.tblZakaznikDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataRows() As DataRow) As Integer
            Return Adapter.Update(dataRows)
        End Function

    End Class

    Public Class tblDleNormyTableAdapter
    End Class

    Public Class tblPropojovaciV_NTableAdapter
    End Class

    Public Class tblPropojovaciZ_VTableAdapter
    End Class

    Public Class tblStavVyrobkuTableAdapter
    End Class

    Public Class tblVyrobekTableAdapter
    End Class

    ''' <summary>
    ''' Writes the changes of a dsVzor back through the table adapters that are set; the program
    ''' sets only the customer adapter.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property tblDleNormyTableAdapter As tblDleNormyTableAdapter

        Public Property tblPropojovaciV_NTableAdapter As tblPropojovaciV_NTableAdapter

        Public Property tblPropojovaciZ_VTableAdapter As tblPropojovaciZ_VTableAdapter

        Public Property tblStavVyrobkuTableAdapter As tblStavVyrobkuTableAdapter

        Public Property tblVyrobekTableAdapter As tblVyrobekTableAdapter

        Public Property tblZakaznikTableAdapter As tblZakaznikTableAdapter

        ''' <summary>
        ''' Writes the inserted, updated and deleted rows in the order that UpdateOrder names, and
        ''' returns how many rows were written.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As dsVzor) As Integer
            Dim pocet As Integer = 0
            If Me.tblZakaznikTableAdapter IsNot Nothing Then
                Dim poradi() As DataViewRowState = {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                If Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then
                    poradi = {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted}
                End If
                For Each stav As DataViewRowState In poradi
                    Dim radky() As DataRow = dataSet.tblZakaznik.Select(Nothing, Nothing, stav)
                    If radky.Length > 0 Then
                        pocet += Me.tblZakaznikTableAdapter.Update(radky)
                    End If
                Next
            End If
            Return pocet
        End Function

    End Class

End Namespace
