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
        Me.components = New System.ComponentModel.Container
        Dim RacunIDLabel As System.Windows.Forms.Label
        Dim KupacIDLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim DatumIsporukeLabel As System.Windows.Forms.Label
        Dim IznosLabel As System.Windows.Forms.Label
        Dim PopustLabel As System.Windows.Forms.Label
        Dim KupacIDLabel1 As System.Windows.Forms.Label
        Dim ImeLabel As System.Windows.Forms.Label
        Dim PrezimeLabel As System.Windows.Forms.Label
        Dim AdresaLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim GradLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim RacunIDLabel1 As System.Windows.Forms.Label
        Dim NazivVrataLabel As System.Windows.Forms.Label
        Dim VisinaVrataLabel As System.Windows.Forms.Label
        Dim SirinaVrataLabel As System.Windows.Forms.Label
        Dim BrojHorizontalaLabel As System.Windows.Forms.Label
        Dim RacunIDLabel2 As System.Windows.Forms.Label
        Dim NazivVrataLabel1 As System.Windows.Forms.Label
        Dim VisinaVrataLabel1 As System.Windows.Forms.Label
        Dim SirinaVrataLabel1 As System.Windows.Forms.Label
        Dim BrojHorizontalaLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PodatciDataSet = New WindowsApplication1.PodatciDataSet
        Me.PredracunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PredracunTableAdapter = New WindowsApplication1.PodatciDataSetTableAdapters.PredracunTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.PodatciDataSetTableAdapters.TableAdapterManager
        Me.PredracunBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.PredracunBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.RacunIDTextBox = New System.Windows.Forms.TextBox
        Me.KupacIDTextBox = New System.Windows.Forms.TextBox
        Me.DatumDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DatumIsporukeDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.IznosTextBox = New System.Windows.Forms.TextBox
        Me.PopustTextBox = New System.Windows.Forms.TextBox
        Me.KupciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KupciTableAdapter = New WindowsApplication1.PodatciDataSetTableAdapters.KupciTableAdapter
        Me.KupacIDTextBox1 = New System.Windows.Forms.TextBox
        Me.ImeTextBox = New System.Windows.Forms.TextBox
        Me.PrezimeTextBox = New System.Windows.Forms.TextBox
        Me.AdresaTextBox = New System.Windows.Forms.TextBox
        Me.TelefonTextBox = New System.Windows.Forms.TextBox
        Me.GradTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.VrataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VrataTableAdapter = New WindowsApplication1.PodatciDataSetTableAdapters.VrataTableAdapter
        Me.RacunIDTextBox1 = New System.Windows.Forms.TextBox
        Me.NazivVrataTextBox = New System.Windows.Forms.TextBox
        Me.VisinaVrataTextBox = New System.Windows.Forms.TextBox
        Me.SirinaVrataTextBox = New System.Windows.Forms.TextBox
        Me.BrojHorizontalaTextBox = New System.Windows.Forms.TextBox
        Me.RacunIDTextBox2 = New System.Windows.Forms.TextBox
        Me.NazivVrataTextBox1 = New System.Windows.Forms.TextBox
        Me.VisinaVrataTextBox1 = New System.Windows.Forms.TextBox
        Me.SirinaVrataTextBox1 = New System.Windows.Forms.TextBox
        Me.BrojHorizontalaTextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        RacunIDLabel = New System.Windows.Forms.Label
        KupacIDLabel = New System.Windows.Forms.Label
        DatumLabel = New System.Windows.Forms.Label
        DatumIsporukeLabel = New System.Windows.Forms.Label
        IznosLabel = New System.Windows.Forms.Label
        PopustLabel = New System.Windows.Forms.Label
        KupacIDLabel1 = New System.Windows.Forms.Label
        ImeLabel = New System.Windows.Forms.Label
        PrezimeLabel = New System.Windows.Forms.Label
        AdresaLabel = New System.Windows.Forms.Label
        TelefonLabel = New System.Windows.Forms.Label
        GradLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        RacunIDLabel1 = New System.Windows.Forms.Label
        NazivVrataLabel = New System.Windows.Forms.Label
        VisinaVrataLabel = New System.Windows.Forms.Label
        SirinaVrataLabel = New System.Windows.Forms.Label
        BrojHorizontalaLabel = New System.Windows.Forms.Label
        RacunIDLabel2 = New System.Windows.Forms.Label
        NazivVrataLabel1 = New System.Windows.Forms.Label
        VisinaVrataLabel1 = New System.Windows.Forms.Label
        SirinaVrataLabel1 = New System.Windows.Forms.Label
        BrojHorizontalaLabel1 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PodatciDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PredracunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PredracunBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PredracunBindingNavigator.SuspendLayout()
        CType(Me.KupciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VrataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(341, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(472, 343)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(RacunIDLabel1)
        Me.TabPage1.Controls.Add(Me.RacunIDTextBox1)
        Me.TabPage1.Controls.Add(NazivVrataLabel)
        Me.TabPage1.Controls.Add(Me.NazivVrataTextBox)
        Me.TabPage1.Controls.Add(VisinaVrataLabel)
        Me.TabPage1.Controls.Add(Me.VisinaVrataTextBox)
        Me.TabPage1.Controls.Add(SirinaVrataLabel)
        Me.TabPage1.Controls.Add(Me.SirinaVrataTextBox)
        Me.TabPage1.Controls.Add(BrojHorizontalaLabel)
        Me.TabPage1.Controls.Add(Me.BrojHorizontalaTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(464, 317)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Vrata1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(RacunIDLabel2)
        Me.TabPage2.Controls.Add(Me.RacunIDTextBox2)
        Me.TabPage2.Controls.Add(NazivVrataLabel1)
        Me.TabPage2.Controls.Add(Me.NazivVrataTextBox1)
        Me.TabPage2.Controls.Add(VisinaVrataLabel1)
        Me.TabPage2.Controls.Add(Me.VisinaVrataTextBox1)
        Me.TabPage2.Controls.Add(SirinaVrataLabel1)
        Me.TabPage2.Controls.Add(Me.SirinaVrataTextBox1)
        Me.TabPage2.Controls.Add(BrojHorizontalaLabel1)
        Me.TabPage2.Controls.Add(Me.BrojHorizontalaTextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(464, 317)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Vrata2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PodatciDataSet
        '
        Me.PodatciDataSet.DataSetName = "PodatciDataSet"
        Me.PodatciDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PredracunBindingSource
        '
        Me.PredracunBindingSource.DataMember = "Predracun"
        Me.PredracunBindingSource.DataSource = Me.PodatciDataSet
        '
        'PredracunTableAdapter
        '
        Me.PredracunTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KupciTableAdapter = Me.KupciTableAdapter
        Me.TableAdapterManager.PredracunTableAdapter = Me.PredracunTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.PodatciDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VrataTableAdapter = Me.VrataTableAdapter
        '
        'PredracunBindingNavigator
        '
        Me.PredracunBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PredracunBindingNavigator.BindingSource = Me.PredracunBindingSource
        Me.PredracunBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PredracunBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PredracunBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PredracunBindingNavigatorSaveItem})
        Me.PredracunBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PredracunBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PredracunBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PredracunBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PredracunBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PredracunBindingNavigator.Name = "PredracunBindingNavigator"
        Me.PredracunBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PredracunBindingNavigator.Size = New System.Drawing.Size(856, 25)
        Me.PredracunBindingNavigator.TabIndex = 1
        Me.PredracunBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'PredracunBindingNavigatorSaveItem
        '
        Me.PredracunBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PredracunBindingNavigatorSaveItem.Image = CType(resources.GetObject("PredracunBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PredracunBindingNavigatorSaveItem.Name = "PredracunBindingNavigatorSaveItem"
        Me.PredracunBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.PredracunBindingNavigatorSaveItem.Text = "Save Data"
        '
        'RacunIDLabel
        '
        RacunIDLabel.AutoSize = True
        RacunIDLabel.Location = New System.Drawing.Point(21, 43)
        RacunIDLabel.Name = "RacunIDLabel"
        RacunIDLabel.Size = New System.Drawing.Size(56, 13)
        RacunIDLabel.TabIndex = 2
        RacunIDLabel.Text = "Racun ID:"
        '
        'RacunIDTextBox
        '
        Me.RacunIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PredracunBindingSource, "RacunID", True))
        Me.RacunIDTextBox.Location = New System.Drawing.Point(112, 40)
        Me.RacunIDTextBox.Name = "RacunIDTextBox"
        Me.RacunIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RacunIDTextBox.TabIndex = 3
        '
        'KupacIDLabel
        '
        KupacIDLabel.AutoSize = True
        KupacIDLabel.Location = New System.Drawing.Point(21, 69)
        KupacIDLabel.Name = "KupacIDLabel"
        KupacIDLabel.Size = New System.Drawing.Size(55, 13)
        KupacIDLabel.TabIndex = 4
        KupacIDLabel.Text = "Kupac ID:"
        '
        'KupacIDTextBox
        '
        Me.KupacIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PredracunBindingSource, "KupacID", True))
        Me.KupacIDTextBox.Location = New System.Drawing.Point(112, 66)
        Me.KupacIDTextBox.Name = "KupacIDTextBox"
        Me.KupacIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.KupacIDTextBox.TabIndex = 5
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(21, 96)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 6
        DatumLabel.Text = "Datum:"
        '
        'DatumDateTimePicker
        '
        Me.DatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PredracunBindingSource, "Datum", True))
        Me.DatumDateTimePicker.Location = New System.Drawing.Point(112, 92)
        Me.DatumDateTimePicker.Name = "DatumDateTimePicker"
        Me.DatumDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DatumDateTimePicker.TabIndex = 7
        '
        'DatumIsporukeLabel
        '
        DatumIsporukeLabel.AutoSize = True
        DatumIsporukeLabel.Location = New System.Drawing.Point(21, 122)
        DatumIsporukeLabel.Name = "DatumIsporukeLabel"
        DatumIsporukeLabel.Size = New System.Drawing.Size(85, 13)
        DatumIsporukeLabel.TabIndex = 8
        DatumIsporukeLabel.Text = "Datum Isporuke:"
        '
        'DatumIsporukeDateTimePicker
        '
        Me.DatumIsporukeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PredracunBindingSource, "DatumIsporuke", True))
        Me.DatumIsporukeDateTimePicker.Location = New System.Drawing.Point(112, 118)
        Me.DatumIsporukeDateTimePicker.Name = "DatumIsporukeDateTimePicker"
        Me.DatumIsporukeDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DatumIsporukeDateTimePicker.TabIndex = 9
        '
        'IznosLabel
        '
        IznosLabel.AutoSize = True
        IznosLabel.Location = New System.Drawing.Point(21, 147)
        IznosLabel.Name = "IznosLabel"
        IznosLabel.Size = New System.Drawing.Size(35, 13)
        IznosLabel.TabIndex = 10
        IznosLabel.Text = "Iznos:"
        '
        'IznosTextBox
        '
        Me.IznosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PredracunBindingSource, "Iznos", True))
        Me.IznosTextBox.Location = New System.Drawing.Point(112, 144)
        Me.IznosTextBox.Name = "IznosTextBox"
        Me.IznosTextBox.Size = New System.Drawing.Size(200, 20)
        Me.IznosTextBox.TabIndex = 11
        '
        'PopustLabel
        '
        PopustLabel.AutoSize = True
        PopustLabel.Location = New System.Drawing.Point(21, 173)
        PopustLabel.Name = "PopustLabel"
        PopustLabel.Size = New System.Drawing.Size(43, 13)
        PopustLabel.TabIndex = 12
        PopustLabel.Text = "Popust:"
        '
        'PopustTextBox
        '
        Me.PopustTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PredracunBindingSource, "Popust", True))
        Me.PopustTextBox.Location = New System.Drawing.Point(112, 170)
        Me.PopustTextBox.Name = "PopustTextBox"
        Me.PopustTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PopustTextBox.TabIndex = 13
        '
        'KupciBindingSource
        '
        Me.KupciBindingSource.DataMember = "Kupci"
        Me.KupciBindingSource.DataSource = Me.PodatciDataSet
        '
        'KupciTableAdapter
        '
        Me.KupciTableAdapter.ClearBeforeFill = True
        '
        'KupacIDLabel1
        '
        KupacIDLabel1.AutoSize = True
        KupacIDLabel1.Location = New System.Drawing.Point(51, 237)
        KupacIDLabel1.Name = "KupacIDLabel1"
        KupacIDLabel1.Size = New System.Drawing.Size(55, 13)
        KupacIDLabel1.TabIndex = 14
        KupacIDLabel1.Text = "Kupac ID:"
        '
        'KupacIDTextBox1
        '
        Me.KupacIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupciBindingSource, "KupacID", True))
        Me.KupacIDTextBox1.Location = New System.Drawing.Point(112, 234)
        Me.KupacIDTextBox1.Name = "KupacIDTextBox1"
        Me.KupacIDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.KupacIDTextBox1.TabIndex = 15
        '
        'ImeLabel
        '
        ImeLabel.AutoSize = True
        ImeLabel.Location = New System.Drawing.Point(51, 263)
        ImeLabel.Name = "ImeLabel"
        ImeLabel.Size = New System.Drawing.Size(27, 13)
        ImeLabel.TabIndex = 16
        ImeLabel.Text = "Ime:"
        '
        'ImeTextBox
        '
        Me.ImeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupciBindingSource, "Ime", True))
        Me.ImeTextBox.Location = New System.Drawing.Point(112, 260)
        Me.ImeTextBox.Name = "ImeTextBox"
        Me.ImeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ImeTextBox.TabIndex = 17
        '
        'PrezimeLabel
        '
        PrezimeLabel.AutoSize = True
        PrezimeLabel.Location = New System.Drawing.Point(51, 289)
        PrezimeLabel.Name = "PrezimeLabel"
        PrezimeLabel.Size = New System.Drawing.Size(47, 13)
        PrezimeLabel.TabIndex = 18
        PrezimeLabel.Text = "Prezime:"
        '
        'PrezimeTextBox
        '
        Me.PrezimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupciBindingSource, "Prezime", True))
        Me.PrezimeTextBox.Location = New System.Drawing.Point(112, 286)
        Me.PrezimeTextBox.Name = "PrezimeTextBox"
        Me.PrezimeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrezimeTextBox.TabIndex = 19
        '
        'AdresaLabel
        '
        AdresaLabel.AutoSize = True
        AdresaLabel.Location = New System.Drawing.Point(51, 315)
        AdresaLabel.Name = "AdresaLabel"
        AdresaLabel.Size = New System.Drawing.Size(43, 13)
        AdresaLabel.TabIndex = 20
        AdresaLabel.Text = "Adresa:"
        '
        'AdresaTextBox
        '
        Me.AdresaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupciBindingSource, "Adresa", True))
        Me.AdresaTextBox.Location = New System.Drawing.Point(112, 312)
        Me.AdresaTextBox.Name = "AdresaTextBox"
        Me.AdresaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AdresaTextBox.TabIndex = 21
        '
        'TelefonLabel
        '
        TelefonLabel.AutoSize = True
        TelefonLabel.Location = New System.Drawing.Point(51, 341)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(46, 13)
        TelefonLabel.TabIndex = 22
        TelefonLabel.Text = "Telefon:"
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupciBindingSource, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(112, 338)
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TelefonTextBox.TabIndex = 23
        '
        'GradLabel
        '
        GradLabel.AutoSize = True
        GradLabel.Location = New System.Drawing.Point(51, 367)
        GradLabel.Name = "GradLabel"
        GradLabel.Size = New System.Drawing.Size(33, 13)
        GradLabel.TabIndex = 24
        GradLabel.Text = "Grad:"
        '
        'GradTextBox
        '
        Me.GradTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupciBindingSource, "Grad", True))
        Me.GradTextBox.Location = New System.Drawing.Point(112, 364)
        Me.GradTextBox.Name = "GradTextBox"
        Me.GradTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GradTextBox.TabIndex = 25
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(51, 393)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 26
        EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KupciBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(112, 390)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EmailTextBox.TabIndex = 27
        '
        'VrataBindingSource
        '
        Me.VrataBindingSource.DataMember = "Vrata"
        Me.VrataBindingSource.DataSource = Me.PodatciDataSet
        '
        'VrataTableAdapter
        '
        Me.VrataTableAdapter.ClearBeforeFill = True
        '
        'RacunIDLabel1
        '
        RacunIDLabel1.AutoSize = True
        RacunIDLabel1.Location = New System.Drawing.Point(107, 60)
        RacunIDLabel1.Name = "RacunIDLabel1"
        RacunIDLabel1.Size = New System.Drawing.Size(56, 13)
        RacunIDLabel1.TabIndex = 0
        RacunIDLabel1.Text = "Racun ID:"
        '
        'RacunIDTextBox1
        '
        Me.RacunIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "RacunID", True))
        Me.RacunIDTextBox1.Location = New System.Drawing.Point(197, 57)
        Me.RacunIDTextBox1.Name = "RacunIDTextBox1"
        Me.RacunIDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RacunIDTextBox1.TabIndex = 1
        '
        'NazivVrataLabel
        '
        NazivVrataLabel.AutoSize = True
        NazivVrataLabel.Location = New System.Drawing.Point(107, 86)
        NazivVrataLabel.Name = "NazivVrataLabel"
        NazivVrataLabel.Size = New System.Drawing.Size(65, 13)
        NazivVrataLabel.TabIndex = 2
        NazivVrataLabel.Text = "Naziv Vrata:"
        '
        'NazivVrataTextBox
        '
        Me.NazivVrataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "NazivVrata", True))
        Me.NazivVrataTextBox.Location = New System.Drawing.Point(197, 83)
        Me.NazivVrataTextBox.Name = "NazivVrataTextBox"
        Me.NazivVrataTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NazivVrataTextBox.TabIndex = 3
        '
        'VisinaVrataLabel
        '
        VisinaVrataLabel.AutoSize = True
        VisinaVrataLabel.Location = New System.Drawing.Point(107, 112)
        VisinaVrataLabel.Name = "VisinaVrataLabel"
        VisinaVrataLabel.Size = New System.Drawing.Size(66, 13)
        VisinaVrataLabel.TabIndex = 4
        VisinaVrataLabel.Text = "Visina Vrata:"
        '
        'VisinaVrataTextBox
        '
        Me.VisinaVrataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "VisinaVrata", True))
        Me.VisinaVrataTextBox.Location = New System.Drawing.Point(197, 109)
        Me.VisinaVrataTextBox.Name = "VisinaVrataTextBox"
        Me.VisinaVrataTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VisinaVrataTextBox.TabIndex = 5
        '
        'SirinaVrataLabel
        '
        SirinaVrataLabel.AutoSize = True
        SirinaVrataLabel.Location = New System.Drawing.Point(107, 138)
        SirinaVrataLabel.Name = "SirinaVrataLabel"
        SirinaVrataLabel.Size = New System.Drawing.Size(64, 13)
        SirinaVrataLabel.TabIndex = 6
        SirinaVrataLabel.Text = "Sirina Vrata:"
        '
        'SirinaVrataTextBox
        '
        Me.SirinaVrataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "SirinaVrata", True))
        Me.SirinaVrataTextBox.Location = New System.Drawing.Point(197, 135)
        Me.SirinaVrataTextBox.Name = "SirinaVrataTextBox"
        Me.SirinaVrataTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SirinaVrataTextBox.TabIndex = 7
        '
        'BrojHorizontalaLabel
        '
        BrojHorizontalaLabel.AutoSize = True
        BrojHorizontalaLabel.Location = New System.Drawing.Point(107, 164)
        BrojHorizontalaLabel.Name = "BrojHorizontalaLabel"
        BrojHorizontalaLabel.Size = New System.Drawing.Size(84, 13)
        BrojHorizontalaLabel.TabIndex = 8
        BrojHorizontalaLabel.Text = "Broj Horizontala:"
        '
        'BrojHorizontalaTextBox
        '
        Me.BrojHorizontalaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "BrojHorizontala", True))
        Me.BrojHorizontalaTextBox.Location = New System.Drawing.Point(197, 161)
        Me.BrojHorizontalaTextBox.Name = "BrojHorizontalaTextBox"
        Me.BrojHorizontalaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BrojHorizontalaTextBox.TabIndex = 9
        '
        'RacunIDLabel2
        '
        RacunIDLabel2.AutoSize = True
        RacunIDLabel2.Location = New System.Drawing.Point(122, 75)
        RacunIDLabel2.Name = "RacunIDLabel2"
        RacunIDLabel2.Size = New System.Drawing.Size(56, 13)
        RacunIDLabel2.TabIndex = 0
        RacunIDLabel2.Text = "Racun ID:"
        '
        'RacunIDTextBox2
        '
        Me.RacunIDTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "RacunID", True))
        Me.RacunIDTextBox2.Location = New System.Drawing.Point(212, 72)
        Me.RacunIDTextBox2.Name = "RacunIDTextBox2"
        Me.RacunIDTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.RacunIDTextBox2.TabIndex = 1
        '
        'NazivVrataLabel1
        '
        NazivVrataLabel1.AutoSize = True
        NazivVrataLabel1.Location = New System.Drawing.Point(122, 101)
        NazivVrataLabel1.Name = "NazivVrataLabel1"
        NazivVrataLabel1.Size = New System.Drawing.Size(65, 13)
        NazivVrataLabel1.TabIndex = 2
        NazivVrataLabel1.Text = "Naziv Vrata:"
        '
        'NazivVrataTextBox1
        '
        Me.NazivVrataTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "NazivVrata", True))
        Me.NazivVrataTextBox1.Location = New System.Drawing.Point(212, 98)
        Me.NazivVrataTextBox1.Name = "NazivVrataTextBox1"
        Me.NazivVrataTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.NazivVrataTextBox1.TabIndex = 3
        '
        'VisinaVrataLabel1
        '
        VisinaVrataLabel1.AutoSize = True
        VisinaVrataLabel1.Location = New System.Drawing.Point(122, 127)
        VisinaVrataLabel1.Name = "VisinaVrataLabel1"
        VisinaVrataLabel1.Size = New System.Drawing.Size(66, 13)
        VisinaVrataLabel1.TabIndex = 4
        VisinaVrataLabel1.Text = "Visina Vrata:"
        '
        'VisinaVrataTextBox1
        '
        Me.VisinaVrataTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "VisinaVrata", True))
        Me.VisinaVrataTextBox1.Location = New System.Drawing.Point(212, 124)
        Me.VisinaVrataTextBox1.Name = "VisinaVrataTextBox1"
        Me.VisinaVrataTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.VisinaVrataTextBox1.TabIndex = 5
        '
        'SirinaVrataLabel1
        '
        SirinaVrataLabel1.AutoSize = True
        SirinaVrataLabel1.Location = New System.Drawing.Point(122, 153)
        SirinaVrataLabel1.Name = "SirinaVrataLabel1"
        SirinaVrataLabel1.Size = New System.Drawing.Size(64, 13)
        SirinaVrataLabel1.TabIndex = 6
        SirinaVrataLabel1.Text = "Sirina Vrata:"
        '
        'SirinaVrataTextBox1
        '
        Me.SirinaVrataTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "SirinaVrata", True))
        Me.SirinaVrataTextBox1.Location = New System.Drawing.Point(212, 150)
        Me.SirinaVrataTextBox1.Name = "SirinaVrataTextBox1"
        Me.SirinaVrataTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SirinaVrataTextBox1.TabIndex = 7
        '
        'BrojHorizontalaLabel1
        '
        BrojHorizontalaLabel1.AutoSize = True
        BrojHorizontalaLabel1.Location = New System.Drawing.Point(122, 179)
        BrojHorizontalaLabel1.Name = "BrojHorizontalaLabel1"
        BrojHorizontalaLabel1.Size = New System.Drawing.Size(84, 13)
        BrojHorizontalaLabel1.TabIndex = 8
        BrojHorizontalaLabel1.Text = "Broj Horizontala:"
        '
        'BrojHorizontalaTextBox1
        '
        Me.BrojHorizontalaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrataBindingSource, "BrojHorizontala", True))
        Me.BrojHorizontalaTextBox1.Location = New System.Drawing.Point(212, 176)
        Me.BrojHorizontalaTextBox1.Name = "BrojHorizontalaTextBox1"
        Me.BrojHorizontalaTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.BrojHorizontalaTextBox1.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(468, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 28)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(31, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(38, 28)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(18, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(38, 28)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 498)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(KupacIDLabel1)
        Me.Controls.Add(Me.KupacIDTextBox1)
        Me.Controls.Add(ImeLabel)
        Me.Controls.Add(Me.ImeTextBox)
        Me.Controls.Add(PrezimeLabel)
        Me.Controls.Add(Me.PrezimeTextBox)
        Me.Controls.Add(AdresaLabel)
        Me.Controls.Add(Me.AdresaTextBox)
        Me.Controls.Add(TelefonLabel)
        Me.Controls.Add(Me.TelefonTextBox)
        Me.Controls.Add(GradLabel)
        Me.Controls.Add(Me.GradTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(RacunIDLabel)
        Me.Controls.Add(Me.RacunIDTextBox)
        Me.Controls.Add(KupacIDLabel)
        Me.Controls.Add(Me.KupacIDTextBox)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumDateTimePicker)
        Me.Controls.Add(DatumIsporukeLabel)
        Me.Controls.Add(Me.DatumIsporukeDateTimePicker)
        Me.Controls.Add(IznosLabel)
        Me.Controls.Add(Me.IznosTextBox)
        Me.Controls.Add(PopustLabel)
        Me.Controls.Add(Me.PopustTextBox)
        Me.Controls.Add(Me.PredracunBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PodatciDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PredracunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PredracunBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PredracunBindingNavigator.ResumeLayout(False)
        Me.PredracunBindingNavigator.PerformLayout()
        CType(Me.KupciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VrataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PodatciDataSet As WindowsApplication1.PodatciDataSet
    Friend WithEvents PredracunBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PredracunTableAdapter As WindowsApplication1.PodatciDataSetTableAdapters.PredracunTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.PodatciDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PredracunBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PredracunBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents KupciTableAdapter As WindowsApplication1.PodatciDataSetTableAdapters.KupciTableAdapter
    Friend WithEvents RacunIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KupacIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatumIsporukeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents IznosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PopustTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KupciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VrataTableAdapter As WindowsApplication1.PodatciDataSetTableAdapters.VrataTableAdapter
    Friend WithEvents KupacIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ImeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrezimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GradTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VrataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RacunIDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NazivVrataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VisinaVrataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SirinaVrataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrojHorizontalaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RacunIDTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents NazivVrataTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VisinaVrataTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SirinaVrataTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BrojHorizontalaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class
