<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmkoppeltabelen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmkoppeltabelen))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPerc_afdBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TabPerc_afdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlukscanDataSet = New plukscan2011.plukscanDataSet()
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
        Me.TabPerc_afdBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabPerc_afdDataGridView = New plukscan2011.gegevensraster()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabwerkDataGridView = New plukscan2011.gegevensraster()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TabwerkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabfustDataGridView = New plukscan2011.gegevensraster()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabfustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.butbarcodesmederwerkersafdrukken = New System.Windows.Forms.Button()
        Me.Butbarcodeafdrukkenkoppeltabellen = New System.Windows.Forms.Button()
        Me.Butafsluiten = New System.Windows.Forms.Button()
        Me.TabPerc_afdTableAdapter = New plukscan2011.plukscanDataSetTableAdapters.tabPerc_afdTableAdapter()
        Me.TableAdapterManager = New plukscan2011.plukscanDataSetTableAdapters.TableAdapterManager()
        Me.TabfustTableAdapter = New plukscan2011.plukscanDataSetTableAdapters.tabfustTableAdapter()
        Me.TabwerkTableAdapter = New plukscan2011.plukscanDataSetTableAdapters.tabwerkTableAdapter()
        Me.Butbarcodesafdrukkenwerkfust = New System.Windows.Forms.Button()
        Me.Barcodesafdrukkenfust = New System.Windows.Forms.Button()
        CType(Me.TabPerc_afdBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPerc_afdBindingNavigator.SuspendLayout()
        CType(Me.TabPerc_afdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlukscanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPerc_afdDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabwerkDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabwerkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabfustDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabfustBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPerc_afdBindingNavigator
        '
        Me.TabPerc_afdBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TabPerc_afdBindingNavigator.BindingSource = Me.TabPerc_afdBindingSource
        Me.TabPerc_afdBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TabPerc_afdBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TabPerc_afdBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TabPerc_afdBindingNavigatorSaveItem})
        Me.TabPerc_afdBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TabPerc_afdBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TabPerc_afdBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TabPerc_afdBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TabPerc_afdBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TabPerc_afdBindingNavigator.Name = "TabPerc_afdBindingNavigator"
        Me.TabPerc_afdBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TabPerc_afdBindingNavigator.Size = New System.Drawing.Size(559, 25)
        Me.TabPerc_afdBindingNavigator.TabIndex = 0
        Me.TabPerc_afdBindingNavigator.Text = "BindingNavigator1"
        Me.TabPerc_afdBindingNavigator.Visible = False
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
        'TabPerc_afdBindingSource
        '
        Me.TabPerc_afdBindingSource.DataMember = "tabPerc_afd"
        Me.TabPerc_afdBindingSource.DataSource = Me.PlukscanDataSet
        '
        'PlukscanDataSet
        '
        Me.PlukscanDataSet.DataSetName = "plukscanDataSet"
        Me.PlukscanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TabPerc_afdBindingNavigatorSaveItem
        '
        Me.TabPerc_afdBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TabPerc_afdBindingNavigatorSaveItem.Image = CType(resources.GetObject("TabPerc_afdBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TabPerc_afdBindingNavigatorSaveItem.Name = "TabPerc_afdBindingNavigatorSaveItem"
        Me.TabPerc_afdBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TabPerc_afdBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TabPerc_afdDataGridView
        '
        Me.TabPerc_afdDataGridView.AutoGenerateColumns = False
        Me.TabPerc_afdDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabPerc_afdDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.TabPerc_afdDataGridView.DataSource = Me.TabPerc_afdBindingSource
        Me.TabPerc_afdDataGridView.Location = New System.Drawing.Point(28, 65)
        Me.TabPerc_afdDataGridView.Name = "TabPerc_afdDataGridView"
        Me.TabPerc_afdDataGridView.Size = New System.Drawing.Size(386, 147)
        Me.TabPerc_afdDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Percafd_ID"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Percafd_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "omschrijving"
        Me.DataGridViewTextBoxColumn2.HeaderText = "omschrijving"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "oppervlakte"
        Me.DataGridViewTextBoxColumn3.HeaderText = "oppervlakte"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'TabwerkDataGridView
        '
        Me.TabwerkDataGridView.AutoGenerateColumns = False
        Me.TabwerkDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabwerkDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn1})
        Me.TabwerkDataGridView.DataSource = Me.TabwerkBindingSource
        Me.TabwerkDataGridView.Location = New System.Drawing.Point(30, 253)
        Me.TabwerkDataGridView.Name = "TabwerkDataGridView"
        Me.TabwerkDataGridView.Size = New System.Drawing.Size(386, 137)
        Me.TabwerkDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "werk_ID"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn7.HeaderText = "werk_ID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "werk omschrijving"
        Me.DataGridViewTextBoxColumn8.HeaderText = "werk omschrijving"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "oogsten"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "oogsten"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'TabwerkBindingSource
        '
        Me.TabwerkBindingSource.DataMember = "tabwerk"
        Me.TabwerkBindingSource.DataSource = Me.PlukscanDataSet
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(387, 27)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Perceel / afdeling tabel"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(29, 223)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(387, 27)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Werkomschrijving tabel"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(29, 402)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(387, 27)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Fust tabel"
        '
        'TabfustDataGridView
        '
        Me.TabfustDataGridView.AutoGenerateColumns = False
        Me.TabfustDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabfustDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.TabfustDataGridView.DataSource = Me.TabfustBindingSource
        Me.TabfustDataGridView.Location = New System.Drawing.Point(28, 432)
        Me.TabfustDataGridView.Name = "TabfustDataGridView"
        Me.TabfustDataGridView.Size = New System.Drawing.Size(384, 160)
        Me.TabfustDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fust_ID"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "fust_ID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "omschrijving"
        Me.DataGridViewTextBoxColumn5.HeaderText = "omschrijving"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "gewicht"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "gewicht"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'TabfustBindingSource
        '
        Me.TabfustBindingSource.DataMember = "tabfust"
        Me.TabfustBindingSource.DataSource = Me.PlukscanDataSet
        '
        'butbarcodesmederwerkersafdrukken
        '
        Me.butbarcodesmederwerkersafdrukken.Location = New System.Drawing.Point(298, 598)
        Me.butbarcodesmederwerkersafdrukken.Name = "butbarcodesmederwerkersafdrukken"
        Me.butbarcodesmederwerkersafdrukken.Size = New System.Drawing.Size(118, 60)
        Me.butbarcodesmederwerkersafdrukken.TabIndex = 7
        Me.butbarcodesmederwerkersafdrukken.Text = "&Barcodes medewerkers afdrukken"
        Me.butbarcodesmederwerkersafdrukken.UseVisualStyleBackColor = True
        '
        'Butbarcodeafdrukkenkoppeltabellen
        '
        Me.Butbarcodeafdrukkenkoppeltabellen.Location = New System.Drawing.Point(429, 96)
        Me.Butbarcodeafdrukkenkoppeltabellen.Name = "Butbarcodeafdrukkenkoppeltabellen"
        Me.Butbarcodeafdrukkenkoppeltabellen.Size = New System.Drawing.Size(118, 56)
        Me.Butbarcodeafdrukkenkoppeltabellen.TabIndex = 8
        Me.Butbarcodeafdrukkenkoppeltabellen.Text = "Barcodes afdrukken &Perceel afdeling"
        Me.Butbarcodeafdrukkenkoppeltabellen.UseVisualStyleBackColor = True
        '
        'Butafsluiten
        '
        Me.Butafsluiten.Location = New System.Drawing.Point(429, 597)
        Me.Butafsluiten.Name = "Butafsluiten"
        Me.Butafsluiten.Size = New System.Drawing.Size(118, 61)
        Me.Butafsluiten.TabIndex = 9
        Me.Butafsluiten.Text = "&Opslaan en Afsluiten"
        Me.Butafsluiten.UseVisualStyleBackColor = True
        '
        'TabPerc_afdTableAdapter
        '
        Me.TabPerc_afdTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.instellingenTableAdapter = Nothing
        Me.TableAdapterManager.plukscanTableAdapter = Nothing
        Me.TableAdapterManager.tabfustTableAdapter = Me.TabfustTableAdapter
        Me.TableAdapterManager.tabPerc_afdTableAdapter = Me.TabPerc_afdTableAdapter
        Me.TableAdapterManager.tabwerkTableAdapter = Me.TabwerkTableAdapter
        Me.TableAdapterManager.UpdateOrder = plukscan2011.plukscanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TabfustTableAdapter
        '
        Me.TabfustTableAdapter.ClearBeforeFill = True
        '
        'TabwerkTableAdapter
        '
        Me.TabwerkTableAdapter.ClearBeforeFill = True
        '
        'Butbarcodesafdrukkenwerkfust
        '
        Me.Butbarcodesafdrukkenwerkfust.Location = New System.Drawing.Point(429, 223)
        Me.Butbarcodesafdrukkenwerkfust.Name = "Butbarcodesafdrukkenwerkfust"
        Me.Butbarcodesafdrukkenwerkfust.Size = New System.Drawing.Size(118, 56)
        Me.Butbarcodesafdrukkenwerkfust.TabIndex = 10
        Me.Butbarcodesafdrukkenwerkfust.Text = "Barcodes afdrukken &Werk"
        Me.Butbarcodesafdrukkenwerkfust.UseVisualStyleBackColor = True
        '
        'Barcodesafdrukkenfust
        '
        Me.Barcodesafdrukkenfust.Location = New System.Drawing.Point(429, 402)
        Me.Barcodesafdrukkenfust.Name = "Barcodesafdrukkenfust"
        Me.Barcodesafdrukkenfust.Size = New System.Drawing.Size(118, 56)
        Me.Barcodesafdrukkenfust.TabIndex = 11
        Me.Barcodesafdrukkenfust.Text = "Barcodes afdrukken &Fust"
        Me.Barcodesafdrukkenfust.UseVisualStyleBackColor = True
        '
        'frmkoppeltabelen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 661)
        Me.Controls.Add(Me.Barcodesafdrukkenfust)
        Me.Controls.Add(Me.Butbarcodesafdrukkenwerkfust)
        Me.Controls.Add(Me.Butafsluiten)
        Me.Controls.Add(Me.Butbarcodeafdrukkenkoppeltabellen)
        Me.Controls.Add(Me.butbarcodesmederwerkersafdrukken)
        Me.Controls.Add(Me.TabfustDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabwerkDataGridView)
        Me.Controls.Add(Me.TabPerc_afdDataGridView)
        Me.Controls.Add(Me.TabPerc_afdBindingNavigator)
        Me.Name = "frmkoppeltabelen"
        Me.ShowInTaskbar = False
        Me.Text = "Koppel Tabellen"
        Me.TopMost = True
        CType(Me.TabPerc_afdBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPerc_afdBindingNavigator.ResumeLayout(False)
        Me.TabPerc_afdBindingNavigator.PerformLayout()
        CType(Me.TabPerc_afdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlukscanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPerc_afdDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabwerkDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabwerkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabfustDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabfustBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PlukscanDataSet As plukscanDataSet
    Friend WithEvents TabPerc_afdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPerc_afdTableAdapter As plukscanDataSetTableAdapters.tabPerc_afdTableAdapter
    Friend WithEvents TableAdapterManager As plukscanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabPerc_afdBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TabPerc_afdBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPerc_afdDataGridView As plukscan2011.gegevensraster
    Friend WithEvents TabwerkTableAdapter As plukscanDataSetTableAdapters.tabwerkTableAdapter
    Friend WithEvents TabwerkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabwerkDataGridView As plukscan2011.gegevensraster
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabfustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabfustTableAdapter As plukscan2011.plukscanDataSetTableAdapters.tabfustTableAdapter
    Friend WithEvents TabfustDataGridView As plukscan2011.gegevensraster
    Friend WithEvents butbarcodesmederwerkersafdrukken As System.Windows.Forms.Button
    Friend WithEvents Butbarcodeafdrukkenkoppeltabellen As System.Windows.Forms.Button
    Friend WithEvents Butafsluiten As System.Windows.Forms.Button
    Friend WithEvents Butbarcodesafdrukkenwerkfust As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Barcodesafdrukkenfust As System.Windows.Forms.Button
End Class
