Namespace SelvoTor_Xml_Servis
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim Urun_koduLabel As System.Windows.Forms.Label
        Dim Urun_adiLabel As System.Windows.Forms.Label
        Dim Resim2Label As System.Windows.Forms.Label
        Dim Resim3Label As System.Windows.Forms.Label
        Dim Resim4Label As System.Windows.Forms.Label
        Dim Resim5Label As System.Windows.Forms.Label
        Dim Resim6Label As System.Windows.Forms.Label
        Dim Resim7Label As System.Windows.Forms.Label
        Dim Resim8Label As System.Windows.Forms.Label
        Dim Resim9Label As System.Windows.Forms.Label
        Dim AdresLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.UrunBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.UrunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Urunler = New ValvoRo.urunler()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UrunBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.UrunDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kargolama_suresi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.adres = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Urun_koduTextBox = New System.Windows.Forms.TextBox()
        Me.Urun_adiTextBox = New System.Windows.Forms.TextBox()
        Me.Resim2TextBox = New System.Windows.Forms.TextBox()
        Me.Resim3TextBox = New System.Windows.Forms.TextBox()
        Me.Resim4TextBox = New System.Windows.Forms.TextBox()
        Me.Resim5TextBox = New System.Windows.Forms.TextBox()
        Me.Resim6TextBox = New System.Windows.Forms.TextBox()
        Me.Resim7TextBox = New System.Windows.Forms.TextBox()
        Me.Resim8TextBox = New System.Windows.Forms.TextBox()
        Me.Resim9TextBox = New System.Windows.Forms.TextBox()
        Me.AdresTextBox = New System.Windows.Forms.TextBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.bWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.bWorker = New System.ComponentModel.BackgroundWorker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Urun_koduLabel = New System.Windows.Forms.Label()
        Urun_adiLabel = New System.Windows.Forms.Label()
        Resim2Label = New System.Windows.Forms.Label()
        Resim3Label = New System.Windows.Forms.Label()
        Resim4Label = New System.Windows.Forms.Label()
        Resim5Label = New System.Windows.Forms.Label()
        Resim6Label = New System.Windows.Forms.Label()
        Resim7Label = New System.Windows.Forms.Label()
        Resim8Label = New System.Windows.Forms.Label()
        Resim9Label = New System.Windows.Forms.Label()
        AdresLabel = New System.Windows.Forms.Label()
        CType(Me.UrunBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UrunBindingNavigator.SuspendLayout()
        CType(Me.UrunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Urunler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UrunDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Urun_koduLabel
        '
        Urun_koduLabel.AutoSize = True
        Urun_koduLabel.Location = New System.Drawing.Point(6, 19)
        Urun_koduLabel.Name = "Urun_koduLabel"
        Urun_koduLabel.Size = New System.Drawing.Size(50, 13)
        Urun_koduLabel.TabIndex = 4
        Urun_koduLabel.Text = "Barkod : "
        '
        'Urun_adiLabel
        '
        Urun_adiLabel.AutoSize = True
        Urun_adiLabel.Location = New System.Drawing.Point(6, 44)
        Urun_adiLabel.Name = "Urun_adiLabel"
        Urun_adiLabel.Size = New System.Drawing.Size(55, 13)
        Urun_adiLabel.TabIndex = 6
        Urun_adiLabel.Text = "Kitap Adı :"
        '
        'Resim2Label
        '
        Resim2Label.AutoSize = True
        Resim2Label.Location = New System.Drawing.Point(931, 528)
        Resim2Label.Name = "Resim2Label"
        Resim2Label.Size = New System.Drawing.Size(40, 13)
        Resim2Label.TabIndex = 40
        Resim2Label.Text = "resim2:"
        Resim2Label.Visible = False
        '
        'Resim3Label
        '
        Resim3Label.AutoSize = True
        Resim3Label.Location = New System.Drawing.Point(931, 554)
        Resim3Label.Name = "Resim3Label"
        Resim3Label.Size = New System.Drawing.Size(40, 13)
        Resim3Label.TabIndex = 42
        Resim3Label.Text = "resim3:"
        Resim3Label.Visible = False
        '
        'Resim4Label
        '
        Resim4Label.AutoSize = True
        Resim4Label.Location = New System.Drawing.Point(931, 580)
        Resim4Label.Name = "Resim4Label"
        Resim4Label.Size = New System.Drawing.Size(40, 13)
        Resim4Label.TabIndex = 44
        Resim4Label.Text = "resim4:"
        Resim4Label.Visible = False
        '
        'Resim5Label
        '
        Resim5Label.AutoSize = True
        Resim5Label.Location = New System.Drawing.Point(931, 606)
        Resim5Label.Name = "Resim5Label"
        Resim5Label.Size = New System.Drawing.Size(40, 13)
        Resim5Label.TabIndex = 46
        Resim5Label.Text = "resim5:"
        Resim5Label.Visible = False
        '
        'Resim6Label
        '
        Resim6Label.AutoSize = True
        Resim6Label.Location = New System.Drawing.Point(931, 632)
        Resim6Label.Name = "Resim6Label"
        Resim6Label.Size = New System.Drawing.Size(40, 13)
        Resim6Label.TabIndex = 48
        Resim6Label.Text = "resim6:"
        Resim6Label.Visible = False
        '
        'Resim7Label
        '
        Resim7Label.AutoSize = True
        Resim7Label.Location = New System.Drawing.Point(931, 658)
        Resim7Label.Name = "Resim7Label"
        Resim7Label.Size = New System.Drawing.Size(40, 13)
        Resim7Label.TabIndex = 50
        Resim7Label.Text = "resim7:"
        Resim7Label.Visible = False
        '
        'Resim8Label
        '
        Resim8Label.AutoSize = True
        Resim8Label.Location = New System.Drawing.Point(931, 684)
        Resim8Label.Name = "Resim8Label"
        Resim8Label.Size = New System.Drawing.Size(40, 13)
        Resim8Label.TabIndex = 52
        Resim8Label.Text = "resim8:"
        Resim8Label.Visible = False
        '
        'Resim9Label
        '
        Resim9Label.AutoSize = True
        Resim9Label.Location = New System.Drawing.Point(931, 710)
        Resim9Label.Name = "Resim9Label"
        Resim9Label.Size = New System.Drawing.Size(40, 13)
        Resim9Label.TabIndex = 54
        Resim9Label.Text = "resim9:"
        Resim9Label.Visible = False
        '
        'AdresLabel
        '
        AdresLabel.AutoSize = True
        AdresLabel.Location = New System.Drawing.Point(6, 71)
        AdresLabel.Name = "AdresLabel"
        AdresLabel.Size = New System.Drawing.Size(33, 13)
        AdresLabel.TabIndex = 56
        AdresLabel.Text = "Link :"
        '
        'UrunBindingNavigator
        '
        Me.UrunBindingNavigator.AddNewItem = Nothing
        Me.UrunBindingNavigator.BindingSource = Me.UrunBindingSource
        Me.UrunBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UrunBindingNavigator.DeleteItem = Nothing
        Me.UrunBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.UrunBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.UrunBindingNavigatorSaveItem})
        Me.UrunBindingNavigator.Location = New System.Drawing.Point(363, 164)
        Me.UrunBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UrunBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UrunBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UrunBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UrunBindingNavigator.Name = "UrunBindingNavigator"
        Me.UrunBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UrunBindingNavigator.Size = New System.Drawing.Size(209, 25)
        Me.UrunBindingNavigator.TabIndex = 0
        Me.UrunBindingNavigator.Text = "BindingNavigator1"
        '
        'UrunBindingSource
        '
        Me.UrunBindingSource.DataMember = "urun"
        Me.UrunBindingSource.DataSource = Me.Urunler
        '
        'Urunler
        '
        Me.Urunler.DataSetName = "urunler"
        Me.Urunler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'UrunBindingNavigatorSaveItem
        '
        Me.UrunBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UrunBindingNavigatorSaveItem.Image = CType(resources.GetObject("UrunBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UrunBindingNavigatorSaveItem.Name = "UrunBindingNavigatorSaveItem"
        Me.UrunBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UrunBindingNavigatorSaveItem.Text = "Save Data"
        '
        'UrunDataGridView
        '
        Me.UrunDataGridView.AllowUserToAddRows = False
        Me.UrunDataGridView.AllowUserToDeleteRows = False
        Me.UrunDataGridView.AutoGenerateColumns = False
        Me.UrunDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UrunDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.kargolama_suresi, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.adres})
        Me.UrunDataGridView.DataSource = Me.UrunBindingSource
        Me.UrunDataGridView.Location = New System.Drawing.Point(63, 1)
        Me.UrunDataGridView.Name = "UrunDataGridView"
        Me.UrunDataGridView.ReadOnly = True
        Me.UrunDataGridView.Size = New System.Drawing.Size(852, 160)
        Me.UrunDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'kargolama_suresi
        '
        Me.kargolama_suresi.DataPropertyName = "kargolama_suresi"
        Me.kargolama_suresi.HeaderText = "kargolama_suresi"
        Me.kargolama_suresi.Name = "kargolama_suresi"
        Me.kargolama_suresi.ReadOnly = True
        Me.kargolama_suresi.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "urun_kodu"
        Me.DataGridViewTextBoxColumn2.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Barkod"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "urun_adi"
        Me.DataGridViewTextBoxColumn3.FillWeight = 250.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Kitap Adı"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 250
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "bayi_alis_fiyati"
        Me.DataGridViewTextBoxColumn5.HeaderText = "bayi_alis_fiyati"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "piyasa_fiyati"
        Me.DataGridViewTextBoxColumn16.HeaderText = "piyasa_fiyati"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "aciklama"
        Me.DataGridViewTextBoxColumn17.HeaderText = "aciklama"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "miktar"
        Me.DataGridViewTextBoxColumn18.HeaderText = "miktar"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "resim1"
        Me.DataGridViewTextBoxColumn19.HeaderText = "resim1"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "resim2"
        Me.DataGridViewTextBoxColumn20.HeaderText = "resim2"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "resim3"
        Me.DataGridViewTextBoxColumn21.HeaderText = "resim3"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "resim4"
        Me.DataGridViewTextBoxColumn22.HeaderText = "resim4"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "resim5"
        Me.DataGridViewTextBoxColumn23.HeaderText = "resim5"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "resim6"
        Me.DataGridViewTextBoxColumn24.HeaderText = "resim6"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "resim7"
        Me.DataGridViewTextBoxColumn25.HeaderText = "resim7"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "resim8"
        Me.DataGridViewTextBoxColumn26.HeaderText = "resim8"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "resim9"
        Me.DataGridViewTextBoxColumn27.HeaderText = "resim9"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "kategori"
        Me.DataGridViewTextBoxColumn29.HeaderText = "kategori"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "kdv_orani"
        Me.DataGridViewTextBoxColumn30.HeaderText = "kdv_orani"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "desi"
        Me.DataGridViewTextBoxColumn31.HeaderText = "desi"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'adres
        '
        Me.adres.DataPropertyName = "adres"
        Me.adres.FillWeight = 300.0!
        Me.adres.HeaderText = "Yerime Gönder Linki"
        Me.adres.Name = "adres"
        Me.adres.ReadOnly = True
        Me.adres.Width = 300
        '
        'Urun_koduTextBox
        '
        Me.Urun_koduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "urun_kodu", True))
        Me.Urun_koduTextBox.Location = New System.Drawing.Point(62, 16)
        Me.Urun_koduTextBox.Name = "Urun_koduTextBox"
        Me.Urun_koduTextBox.Size = New System.Drawing.Size(241, 20)
        Me.Urun_koduTextBox.TabIndex = 5
        '
        'Urun_adiTextBox
        '
        Me.Urun_adiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "urun_adi", True))
        Me.Urun_adiTextBox.Location = New System.Drawing.Point(62, 42)
        Me.Urun_adiTextBox.Name = "Urun_adiTextBox"
        Me.Urun_adiTextBox.Size = New System.Drawing.Size(241, 20)
        Me.Urun_adiTextBox.TabIndex = 7
        '
        'Resim2TextBox
        '
        Me.Resim2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "resim2", True))
        Me.Resim2TextBox.Location = New System.Drawing.Point(1040, 525)
        Me.Resim2TextBox.Name = "Resim2TextBox"
        Me.Resim2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Resim2TextBox.TabIndex = 41
        Me.Resim2TextBox.Visible = False
        '
        'Resim3TextBox
        '
        Me.Resim3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "resim3", True))
        Me.Resim3TextBox.Location = New System.Drawing.Point(1040, 551)
        Me.Resim3TextBox.Name = "Resim3TextBox"
        Me.Resim3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Resim3TextBox.TabIndex = 43
        Me.Resim3TextBox.Visible = False
        '
        'Resim4TextBox
        '
        Me.Resim4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "resim4", True))
        Me.Resim4TextBox.Location = New System.Drawing.Point(1040, 577)
        Me.Resim4TextBox.Name = "Resim4TextBox"
        Me.Resim4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Resim4TextBox.TabIndex = 45
        Me.Resim4TextBox.Visible = False
        '
        'Resim5TextBox
        '
        Me.Resim5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "resim5", True))
        Me.Resim5TextBox.Location = New System.Drawing.Point(1040, 603)
        Me.Resim5TextBox.Name = "Resim5TextBox"
        Me.Resim5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Resim5TextBox.TabIndex = 47
        Me.Resim5TextBox.Visible = False
        '
        'Resim6TextBox
        '
        Me.Resim6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "resim6", True))
        Me.Resim6TextBox.Location = New System.Drawing.Point(1040, 629)
        Me.Resim6TextBox.Name = "Resim6TextBox"
        Me.Resim6TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Resim6TextBox.TabIndex = 49
        Me.Resim6TextBox.Visible = False
        '
        'Resim7TextBox
        '
        Me.Resim7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "resim7", True))
        Me.Resim7TextBox.Location = New System.Drawing.Point(1040, 655)
        Me.Resim7TextBox.Name = "Resim7TextBox"
        Me.Resim7TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Resim7TextBox.TabIndex = 51
        Me.Resim7TextBox.Visible = False
        '
        'Resim8TextBox
        '
        Me.Resim8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "resim8", True))
        Me.Resim8TextBox.Location = New System.Drawing.Point(1040, 681)
        Me.Resim8TextBox.Name = "Resim8TextBox"
        Me.Resim8TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Resim8TextBox.TabIndex = 53
        Me.Resim8TextBox.Visible = False
        '
        'Resim9TextBox
        '
        Me.Resim9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "resim9", True))
        Me.Resim9TextBox.Location = New System.Drawing.Point(1040, 707)
        Me.Resim9TextBox.Name = "Resim9TextBox"
        Me.Resim9TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Resim9TextBox.TabIndex = 55
        Me.Resim9TextBox.Visible = False
        '
        'AdresTextBox
        '
        Me.AdresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UrunBindingSource, "adres", True))
        Me.AdresTextBox.Location = New System.Drawing.Point(62, 68)
        Me.AdresTextBox.Name = "AdresTextBox"
        Me.AdresTextBox.Size = New System.Drawing.Size(194, 20)
        Me.AdresTextBox.TabIndex = 57
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(124, 16)
        Me.RichTextBox2.Multiline = False
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(131, 20)
        Me.RichTextBox2.TabIndex = 73
        Me.RichTextBox2.Text = ""
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(124, 37)
        Me.RichTextBox3.Multiline = False
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(131, 20)
        Me.RichTextBox3.TabIndex = 74
        Me.RichTextBox3.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Ürün Koduna Göre :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Ürün Adına Göre :"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 311)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(142, 23)
        Me.Button3.TabIndex = 77
        Me.Button3.Text = "Listeyi Yükle"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'bWorker1
        '
        Me.bWorker1.WorkerReportsProgress = True
        Me.bWorker1.WorkerSupportsCancellation = True
        '
        'bWorker
        '
        Me.bWorker.WorkerReportsProgress = True
        Me.bWorker.WorkerSupportsCancellation = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(12, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(142, 23)
        Me.Button1.TabIndex = 88
        Me.Button1.Text = "Dosyayı İndir"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 300000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RichTextBox2)
        Me.GroupBox1.Controls.Add(Me.RichTextBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 201)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(261, 70)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ara"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Urun_koduTextBox)
        Me.GroupBox2.Controls.Add(Urun_koduLabel)
        Me.GroupBox2.Controls.Add(Urun_adiLabel)
        Me.GroupBox2.Controls.Add(AdresLabel)
        Me.GroupBox2.Controls.Add(Me.Urun_adiTextBox)
        Me.GroupBox2.Controls.Add(Me.AdresTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(321, 201)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(309, 100)
        Me.GroupBox2.TabIndex = 91
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Seçim"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Location = New System.Drawing.Point(262, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 23)
        Me.Button2.TabIndex = 58
        Me.Button2.Text = "Git"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Location = New System.Drawing.Point(160, 282)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 23)
        Me.Button4.TabIndex = 59
        Me.Button4.Text = "<-- Oku"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1297, 750)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Resim2Label)
        Me.Controls.Add(Me.Resim2TextBox)
        Me.Controls.Add(Resim3Label)
        Me.Controls.Add(Me.Resim3TextBox)
        Me.Controls.Add(Resim4Label)
        Me.Controls.Add(Me.Resim4TextBox)
        Me.Controls.Add(Resim5Label)
        Me.Controls.Add(Me.Resim5TextBox)
        Me.Controls.Add(Resim6Label)
        Me.Controls.Add(Me.Resim6TextBox)
        Me.Controls.Add(Resim7Label)
        Me.Controls.Add(Me.Resim7TextBox)
        Me.Controls.Add(Resim8Label)
        Me.Controls.Add(Me.Resim8TextBox)
        Me.Controls.Add(Resim9Label)
        Me.Controls.Add(Me.Resim9TextBox)
        Me.Controls.Add(Me.UrunDataGridView)
        Me.Controls.Add(Me.UrunBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UrunBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UrunBindingNavigator.ResumeLayout(False)
        Me.UrunBindingNavigator.PerformLayout()
        CType(Me.UrunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Urunler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UrunDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Urunler As urunler
    Friend WithEvents UrunBindingSource As BindingSource
    Friend WithEvents UrunBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents UrunBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents UrunDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Urun_koduTextBox As TextBox
    Friend WithEvents Urun_adiTextBox As TextBox
    Friend WithEvents Resim2TextBox As TextBox
    Friend WithEvents Resim3TextBox As TextBox
    Friend WithEvents Resim4TextBox As TextBox
    Friend WithEvents Resim5TextBox As TextBox
    Friend WithEvents Resim6TextBox As TextBox
    Friend WithEvents Resim7TextBox As TextBox
    Friend WithEvents Resim8TextBox As TextBox
    Friend WithEvents Resim9TextBox As TextBox
    Friend WithEvents AdresTextBox As TextBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents bWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents bWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kargolama_suresi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents adres As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
End Namespace
