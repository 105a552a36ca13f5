<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmregistratie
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
        Dim BedrijfsnaamLabel As System.Windows.Forms.Label
        Dim ProgrammacodeLabel As System.Windows.Forms.Label
        Dim BedrijfsnaamLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmregistratie))
        Me.txtBedrijfsnaam = New System.Windows.Forms.TextBox()
        Me.txtregistratiecode = New System.Windows.Forms.TextBox()
        Me.Butregistratieuitstellen = New System.Windows.Forms.Button()
        Me.codeopvragen = New System.Windows.Forms.Button()
        Me.Butregistreren = New System.Windows.Forms.Button()
        Me.lblreturncode = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PlukscanDataSet = New plukscan2011.plukscanDataSet()
        Me.InstellingenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InstellingenTableAdapter = New plukscan2011.plukscanDataSetTableAdapters.instellingenTableAdapter()
        Me.TableAdapterManager = New plukscan2011.plukscanDataSetTableAdapters.TableAdapterManager()
        Me.InstellingenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.InstellingenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BedrijfsnaamTextBox = New System.Windows.Forms.TextBox()
        BedrijfsnaamLabel = New System.Windows.Forms.Label()
        ProgrammacodeLabel = New System.Windows.Forms.Label()
        BedrijfsnaamLabel1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlukscanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstellingenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstellingenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InstellingenBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'BedrijfsnaamLabel
        '
        BedrijfsnaamLabel.AutoSize = True
        BedrijfsnaamLabel.Location = New System.Drawing.Point(9, 177)
        BedrijfsnaamLabel.Name = "BedrijfsnaamLabel"
        BedrijfsnaamLabel.Size = New System.Drawing.Size(69, 13)
        BedrijfsnaamLabel.TabIndex = 0
        BedrijfsnaamLabel.Text = "bedrijfsnaam:"
        '
        'ProgrammacodeLabel
        '
        ProgrammacodeLabel.AutoSize = True
        ProgrammacodeLabel.Location = New System.Drawing.Point(13, 345)
        ProgrammacodeLabel.Name = "ProgrammacodeLabel"
        ProgrammacodeLabel.Size = New System.Drawing.Size(85, 13)
        ProgrammacodeLabel.TabIndex = 2
        ProgrammacodeLabel.Text = "Toegangs code:"
        '
        'BedrijfsnaamLabel1
        '
        BedrijfsnaamLabel1.AutoSize = True
        BedrijfsnaamLabel1.Location = New System.Drawing.Point(328, 412)
        BedrijfsnaamLabel1.Name = "BedrijfsnaamLabel1"
        BedrijfsnaamLabel1.Size = New System.Drawing.Size(69, 13)
        BedrijfsnaamLabel1.TabIndex = 0
        BedrijfsnaamLabel1.Text = "bedrijfsnaam:"
        '
        'txtBedrijfsnaam
        '
        Me.txtBedrijfsnaam.Location = New System.Drawing.Point(110, 174)
        Me.txtBedrijfsnaam.Name = "txtBedrijfsnaam"
        Me.txtBedrijfsnaam.Size = New System.Drawing.Size(307, 20)
        Me.txtBedrijfsnaam.TabIndex = 1
        '
        'txtregistratiecode
        '
        Me.txtregistratiecode.Location = New System.Drawing.Point(148, 345)
        Me.txtregistratiecode.Name = "txtregistratiecode"
        Me.txtregistratiecode.Size = New System.Drawing.Size(128, 20)
        Me.txtregistratiecode.TabIndex = 3
        '
        'Butregistratieuitstellen
        '
        Me.Butregistratieuitstellen.Location = New System.Drawing.Point(479, 23)
        Me.Butregistratieuitstellen.Name = "Butregistratieuitstellen"
        Me.Butregistratieuitstellen.Size = New System.Drawing.Size(113, 50)
        Me.Butregistratieuitstellen.TabIndex = 4
        Me.Butregistratieuitstellen.Text = "Registratie &uitstellen"
        Me.Butregistratieuitstellen.UseVisualStyleBackColor = True
        '
        'codeopvragen
        '
        Me.codeopvragen.Location = New System.Drawing.Point(479, 174)
        Me.codeopvragen.Name = "codeopvragen"
        Me.codeopvragen.Size = New System.Drawing.Size(113, 50)
        Me.codeopvragen.TabIndex = 5
        Me.codeopvragen.Text = "&Code opvragen"
        Me.codeopvragen.UseVisualStyleBackColor = True
        '
        'Butregistreren
        '
        Me.Butregistreren.Location = New System.Drawing.Point(482, 320)
        Me.Butregistreren.Name = "Butregistreren"
        Me.Butregistreren.Size = New System.Drawing.Size(113, 45)
        Me.Butregistreren.TabIndex = 6
        Me.Butregistreren.Text = "&Registreren"
        Me.Butregistreren.UseVisualStyleBackColor = True
        '
        'lblreturncode
        '
        Me.lblreturncode.AutoSize = True
        Me.lblreturncode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreturncode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblreturncode.Location = New System.Drawing.Point(8, 215)
        Me.lblreturncode.Name = "lblreturncode"
        Me.lblreturncode.Size = New System.Drawing.Size(136, 24)
        Me.lblreturncode.TabIndex = 7
        Me.lblreturncode.Text = "Returncode ?"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(12, 270)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(405, 56)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Location = New System.Drawing.Point(12, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(405, 74)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(145, 377)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(91, 13)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.Jalvolor.example"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resourceplukscan.jalvolorbanner
        Me.PictureBox1.Location = New System.Drawing.Point(162, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(235, 61)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(606, 398)
        Me.ShapeContainer1.TabIndex = 12
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 14
        Me.LineShape2.X2 = 594
        Me.LineShape2.Y1 = 165
        Me.LineShape2.Y2 = 165
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 17
        Me.LineShape1.X2 = 597
        Me.LineShape1.Y1 = 251
        Me.LineShape1.Y2 = 251
        '
        'PlukscanDataSet
        '
        Me.PlukscanDataSet.DataSetName = "plukscanDataSet"
        Me.PlukscanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InstellingenBindingSource
        '
        Me.InstellingenBindingSource.DataMember = "instellingen"
        Me.InstellingenBindingSource.DataSource = Me.PlukscanDataSet
        '
        'InstellingenTableAdapter
        '
        Me.InstellingenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.instellingenTableAdapter = Me.InstellingenTableAdapter
        Me.TableAdapterManager.plukscanTableAdapter = Nothing
        Me.TableAdapterManager.tabfustTableAdapter = Nothing
        Me.TableAdapterManager.tabPerc_afdTableAdapter = Nothing
        Me.TableAdapterManager.tabwerkTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = plukscan2011.plukscanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'InstellingenBindingNavigator
        '
        Me.InstellingenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.InstellingenBindingNavigator.BindingSource = Me.InstellingenBindingSource
        Me.InstellingenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.InstellingenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.InstellingenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.InstellingenBindingNavigatorSaveItem})
        Me.InstellingenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.InstellingenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.InstellingenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.InstellingenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.InstellingenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.InstellingenBindingNavigator.Name = "InstellingenBindingNavigator"
        Me.InstellingenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.InstellingenBindingNavigator.Size = New System.Drawing.Size(606, 25)
        Me.InstellingenBindingNavigator.TabIndex = 13
        Me.InstellingenBindingNavigator.Text = "BindingNavigator1"
        Me.InstellingenBindingNavigator.Visible = False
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
        'InstellingenBindingNavigatorSaveItem
        '
        Me.InstellingenBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.InstellingenBindingNavigatorSaveItem.Image = CType(resources.GetObject("InstellingenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.InstellingenBindingNavigatorSaveItem.Name = "InstellingenBindingNavigatorSaveItem"
        Me.InstellingenBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.InstellingenBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BedrijfsnaamTextBox
        '
        Me.BedrijfsnaamTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InstellingenBindingSource, "bedrijfsnaam", True))
        Me.BedrijfsnaamTextBox.Location = New System.Drawing.Point(393, 409)
        Me.BedrijfsnaamTextBox.Name = "BedrijfsnaamTextBox"
        Me.BedrijfsnaamTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BedrijfsnaamTextBox.TabIndex = 1
        '
        'frmregistratie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 398)
        Me.Controls.Add(BedrijfsnaamLabel1)
        Me.Controls.Add(Me.BedrijfsnaamTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblreturncode)
        Me.Controls.Add(Me.Butregistreren)
        Me.Controls.Add(Me.codeopvragen)
        Me.Controls.Add(Me.Butregistratieuitstellen)
        Me.Controls.Add(BedrijfsnaamLabel)
        Me.Controls.Add(Me.txtBedrijfsnaam)
        Me.Controls.Add(ProgrammacodeLabel)
        Me.Controls.Add(Me.txtregistratiecode)
        Me.Controls.Add(Me.InstellingenBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "frmregistratie"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registratie plukscan"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlukscanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstellingenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstellingenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InstellingenBindingNavigator.ResumeLayout(False)
        Me.InstellingenBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBedrijfsnaam As System.Windows.Forms.TextBox
    Friend WithEvents txtregistratiecode As System.Windows.Forms.TextBox
    Friend WithEvents Butregistratieuitstellen As System.Windows.Forms.Button
    Friend WithEvents codeopvragen As System.Windows.Forms.Button
    Friend WithEvents Butregistreren As System.Windows.Forms.Button
    Friend WithEvents lblreturncode As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PlukscanDataSet As plukscan2011.plukscanDataSet
    Friend WithEvents InstellingenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InstellingenTableAdapter As plukscan2011.plukscanDataSetTableAdapters.instellingenTableAdapter
    Friend WithEvents TableAdapterManager As plukscan2011.plukscanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InstellingenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents InstellingenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BedrijfsnaamTextBox As System.Windows.Forms.TextBox
End Class
