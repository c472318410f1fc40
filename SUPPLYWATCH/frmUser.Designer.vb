<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUser
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUser))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MyDataset = New SUPPLYWATCH.MyDataset()
        Me.TBUSER_RECHTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBUSER_RECHTETableAdapter = New SUPPLYWATCH.MyDatasetTableAdapters.TBUSER_RECHTETableAdapter()
        Me.TableAdapterManager = New SUPPLYWATCH.MyDatasetTableAdapters.TableAdapterManager()
        Me.TBUSER_RECHTEBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TBUSER_RECHTEBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TBUSER_RECHTEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBUSER_RECHTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBUSER_RECHTEBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TBUSER_RECHTEBindingNavigator.SuspendLayout()
        CType(Me.TBUSER_RECHTEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MyDataset
        '
        Me.MyDataset.DataSetName = "MyDataset"
        Me.MyDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBUSER_RECHTEBindingSource
        '
        Me.TBUSER_RECHTEBindingSource.DataMember = "TBUSER_RECHTE"
        Me.TBUSER_RECHTEBindingSource.DataSource = Me.MyDataset
        '
        'TBUSER_RECHTETableAdapter
        '
        Me.TBUSER_RECHTETableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TBGERAET_SUPPLY_ZUORDNUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBGERAETByMarktTableAdapter = Nothing
        Me.TableAdapterManager.TBGERAETE_NOTINLISTTableAdapter = Nothing
        Me.TableAdapterManager.TBGERAETE_VERFOLGUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBKONFIGURATIONTableAdapter = Nothing
        Me.TableAdapterManager.TBPRODUKT_VERTRAGTableAdapter = Nothing
        Me.TableAdapterManager.TBSTATUSTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLIESTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_BESTELLUNGTableAdapter = Nothing
        Me.TableAdapterManager.VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_DEFINITIONTableAdapter = Nothing
        Me.TableAdapterManager.TBSUPPLY_VERFOLGUNGTableAdapter = Nothing
        Me.TableAdapterManager.TBUSER_RECHTETableAdapter = Me.TBUSER_RECHTETableAdapter
        Me.TableAdapterManager.TBVERTRAEGETableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SUPPLYWATCH.MyDatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TBUSER_RECHTEBindingNavigator
        '
        Me.TBUSER_RECHTEBindingNavigator.BindingSource = Me.TBUSER_RECHTEBindingSource
        Me.TBUSER_RECHTEBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TBUSER_RECHTEBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TBUSER_RECHTEBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TBUSER_RECHTEBindingNavigatorSaveItem})
        Me.TBUSER_RECHTEBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TBUSER_RECHTEBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TBUSER_RECHTEBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TBUSER_RECHTEBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TBUSER_RECHTEBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TBUSER_RECHTEBindingNavigator.Name = "TBUSER_RECHTEBindingNavigator"
        Me.TBUSER_RECHTEBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TBUSER_RECHTEBindingNavigator.Size = New System.Drawing.Size(621, 25)
        Me.TBUSER_RECHTEBindingNavigator.TabIndex = 0
        Me.TBUSER_RECHTEBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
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
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TBUSER_RECHTEBindingNavigatorSaveItem
        '
        Me.TBUSER_RECHTEBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TBUSER_RECHTEBindingNavigatorSaveItem.Image = CType(resources.GetObject("TBUSER_RECHTEBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TBUSER_RECHTEBindingNavigatorSaveItem.Name = "TBUSER_RECHTEBindingNavigatorSaveItem"
        Me.TBUSER_RECHTEBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TBUSER_RECHTEBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'TBUSER_RECHTEDataGridView
        '
        Me.TBUSER_RECHTEDataGridView.AllowUserToAddRows = False
        Me.TBUSER_RECHTEDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Cyan
        Me.TBUSER_RECHTEDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TBUSER_RECHTEDataGridView.AutoGenerateColumns = False
        Me.TBUSER_RECHTEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TBUSER_RECHTEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.TBUSER_RECHTEDataGridView.DataSource = Me.TBUSER_RECHTEBindingSource
        Me.TBUSER_RECHTEDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBUSER_RECHTEDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.TBUSER_RECHTEDataGridView.Name = "TBUSER_RECHTEDataGridView"
        Me.TBUSER_RECHTEDataGridView.Size = New System.Drawing.Size(621, 384)
        Me.TBUSER_RECHTEDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GUID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "USR_NAME"
        Me.DataGridViewTextBoxColumn2.HeaderText = "UserName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "EINLESEN"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Einlesen"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "KONGIGURATION"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Konfiguration"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ERFASSTWER"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Erfasst Wer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "GEAENDERTWER"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Geändert wer"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "GEAENDERTWANN"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Geändert wann"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'frmUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 409)
        Me.Controls.Add(Me.TBUSER_RECHTEDataGridView)
        Me.Controls.Add(Me.TBUSER_RECHTEBindingNavigator)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmUser"
        Me.Text = "User-Rechte"
        CType(Me.MyDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBUSER_RECHTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBUSER_RECHTEBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBUSER_RECHTEBindingNavigator.ResumeLayout(False)
        Me.TBUSER_RECHTEBindingNavigator.PerformLayout()
        CType(Me.TBUSER_RECHTEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MyDataset As SUPPLYWATCH.MyDataset
    Friend WithEvents TBUSER_RECHTEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBUSER_RECHTETableAdapter As SUPPLYWATCH.MyDatasetTableAdapters.TBUSER_RECHTETableAdapter
    Friend WithEvents TableAdapterManager As SUPPLYWATCH.MyDatasetTableAdapters.TableAdapterManager
    Friend WithEvents TBUSER_RECHTEBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TBUSER_RECHTEBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TBUSER_RECHTEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
