<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm3TabulkySQL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm3TabulkySQL))
        Me.DsVzor = New Propojeni3TabulekLINQ.dsVzor()
        Me.TblZakaznikBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblZakaznikTableAdapter = New Propojeni3TabulekSQL.dsVzorTableAdapters.tblZakaznikTableAdapter()
        Me.TableAdapterManager = New Propojeni3TabulekSQL.dsVzorTableAdapters.TableAdapterManager()
        Me.TblZakaznikBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.TblZakaznikBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.dgvTblZakaznik = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvVyrobky = New System.Windows.Forms.DataGridView()
        CType(Me.DsVzor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblZakaznikBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblZakaznikBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblZakaznikBindingNavigator.SuspendLayout()
        CType(Me.dgvTblZakaznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvVyrobky, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsVzor
        '
        Me.DsVzor.DataSetName = "dsVzor"
        Me.DsVzor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblZakaznikBindingSource
        '
        Me.TblZakaznikBindingSource.DataMember = "tblZakaznik"
        Me.TblZakaznikBindingSource.DataSource = Me.DsVzor
        '
        'TblZakaznikTableAdapter
        '
        Me.TblZakaznikTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblDleNormyTableAdapter = Nothing
        Me.TableAdapterManager.tblPropojovaciV_NTableAdapter = Nothing
        Me.TableAdapterManager.tblPropojovaciZ_VTableAdapter = Nothing
        Me.TableAdapterManager.tblStavVyrobkuTableAdapter = Nothing
        Me.TableAdapterManager.tblVyrobekTableAdapter = Nothing
        Me.TableAdapterManager.tblZakaznikTableAdapter = Me.TblZakaznikTableAdapter
        Me.TableAdapterManager.UpdateOrder = Propojeni3TabulekSQL.dsVzorTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblZakaznikBindingNavigator
        '
        Me.TblZakaznikBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblZakaznikBindingNavigator.BindingSource = Me.TblZakaznikBindingSource
        Me.TblZakaznikBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblZakaznikBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblZakaznikBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblZakaznikBindingNavigatorSaveItem})
        Me.TblZakaznikBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblZakaznikBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblZakaznikBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblZakaznikBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblZakaznikBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblZakaznikBindingNavigator.Name = "TblZakaznikBindingNavigator"
        Me.TblZakaznikBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblZakaznikBindingNavigator.Size = New System.Drawing.Size(653, 25)
        Me.TblZakaznikBindingNavigator.TabIndex = 0
        Me.TblZakaznikBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'TblZakaznikBindingNavigatorSaveItem
        '
        Me.TblZakaznikBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblZakaznikBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblZakaznikBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblZakaznikBindingNavigatorSaveItem.Name = "TblZakaznikBindingNavigatorSaveItem"
        Me.TblZakaznikBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblZakaznikBindingNavigatorSaveItem.Text = "Save Data"
        '
        'dgvTblZakaznik
        '
        Me.dgvTblZakaznik.AllowUserToAddRows = False
        Me.dgvTblZakaznik.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTblZakaznik.AutoGenerateColumns = False
        Me.dgvTblZakaznik.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTblZakaznik.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvTblZakaznik.DataSource = Me.TblZakaznikBindingSource
        Me.dgvTblZakaznik.Location = New System.Drawing.Point(0, 28)
        Me.dgvTblZakaznik.Name = "dgvTblZakaznik"
        Me.dgvTblZakaznik.Size = New System.Drawing.Size(333, 288)
        Me.dgvTblZakaznik.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Identifikacni_cislo_zakaznika"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Identifikacni_cislo_zakaznika"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Nazev_zakaznika"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nazev_zakaznika"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Adresa_zakazníka"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Adresa_zakazníka"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Koment"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Koment"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'dgvVyrobky
        '
        Me.dgvVyrobky.AllowUserToAddRows = False
        Me.dgvVyrobky.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvVyrobky.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVyrobky.Location = New System.Drawing.Point(339, 28)
        Me.dgvVyrobky.Name = "dgvVyrobky"
        Me.dgvVyrobky.Size = New System.Drawing.Size(314, 288)
        Me.dgvVyrobky.TabIndex = 2
        '
        'frm3TabulkySQL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 320)
        Me.Controls.Add(Me.dgvVyrobky)
        Me.Controls.Add(Me.dgvTblZakaznik)
        Me.Controls.Add(Me.TblZakaznikBindingNavigator)
        Me.Name = "frm3TabulkySQL"
        Me.Text = "Propojení 3 tabulek - Vztah M:N"
        CType(Me.DsVzor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblZakaznikBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblZakaznikBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblZakaznikBindingNavigator.ResumeLayout(False)
        Me.TblZakaznikBindingNavigator.PerformLayout()
        CType(Me.dgvTblZakaznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvVyrobky, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsVzor As Propojeni3TabulekLINQ.dsVzor
    Friend WithEvents TblZakaznikBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblZakaznikTableAdapter As Propojeni3TabulekSQL.dsVzorTableAdapters.tblZakaznikTableAdapter
    Friend WithEvents TableAdapterManager As Propojeni3TabulekSQL.dsVzorTableAdapters.TableAdapterManager
    Friend WithEvents TblZakaznikBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblZakaznikBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvTblZakaznik As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvVyrobky As System.Windows.Forms.DataGridView

End Class
