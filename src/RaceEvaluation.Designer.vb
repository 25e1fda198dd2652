Partial Class RaceEvaluation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle19 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle21 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.RaceProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceProgramTableAdapter = New VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter()
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager()
        Me.RaceNameComboBox = New System.Windows.Forms.ComboBox()
        Me.YearComboBox = New System.Windows.Forms.ComboBox()
        Me.MonthComboBox = New System.Windows.Forms.ComboBox()
        Me.RaceCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ClockDetailDataGridView = New System.Windows.Forms.DataGridView()
        Me.ClockStartDTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClockStopDTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirdClockDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReleaseDTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NightHoursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKRaceProgramClockDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClockDetailTableAdapter = New VelriRel.DataSet1TableAdapters.ClockDetailTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.FedNomCheckBox = New System.Windows.Forms.CheckBox()
        Me.FedR20CheckBox = New System.Windows.Forms.CheckBox()
        Me.FedR10CheckBox = New System.Windows.Forms.CheckBox()
        Me.FedR5CheckBox = New System.Windows.Forms.CheckBox()
        Me.FedR2CheckBox = New System.Windows.Forms.CheckBox()
        Me.FedR1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.InputModeComboBox = New System.Windows.Forms.ComboBox()
        Me.PleaseWaitPanel = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RaceNoComboBox = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ClockSecondsTxt = New System.Windows.Forms.TextBox()
        Me.ClockMinutesTxt = New System.Windows.Forms.TextBox()
        Me.ClockHoursTxt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.VelocityTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DistanceTextBox = New System.Windows.Forms.TextBox()
        Me.SexTextBox = New System.Windows.Forms.TextBox()
        Me.ColourTextBox = New System.Windows.Forms.TextBox()
        Me.YearTextBox = New System.Windows.Forms.TextBox()
        Me.LettersTextBox = New System.Windows.Forms.TextBox()
        Me.RingNoTextBox = New System.Windows.Forms.TextBox()
        Me.VariationTextBox = New System.Windows.Forms.TextBox()
        Me.LoftNameTextBox = New System.Windows.Forms.TextBox()
        Me.MemberNoTextBox = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.AddToRaceButton = New System.Windows.Forms.Button()
        Me.CancelAddToRaceButton = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Special3CheckBox = New System.Windows.Forms.CheckBox()
        Me.Special2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Special1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ClubSpecialCheckBox = New System.Windows.Forms.CheckBox()
        Me.ClubNomCheckBox = New System.Windows.Forms.CheckBox()
        Me.ClubR20CheckBox = New System.Windows.Forms.CheckBox()
        Me.ClubR10CheckBox = New System.Windows.Forms.CheckBox()
        Me.ClubR5CheckBox = New System.Windows.Forms.CheckBox()
        Me.ClubR2CheckBox = New System.Windows.Forms.CheckBox()
        Me.ClubR1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DarkHoursTextBox = New System.Windows.Forms.TextBox()
        Me.ClocDateTextBox = New System.Windows.Forms.TextBox()
        Me.LiberatedDTTextBox = New System.Windows.Forms.TextBox()
        Me.RingOutDtTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RingInDTTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.RingNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LettersDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColourDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SexDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempBirdsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HiddenSexTextBox = New System.Windows.Forms.TextBox()
        Me.HiddenColourTextBox = New System.Windows.Forms.TextBox()
        Me.HiddenYearTextBox = New System.Windows.Forms.TextBox()
        Me.HiddenLettersTextBox = New System.Windows.Forms.TextBox()
        Me.HiddenRingNoTextBox = New System.Windows.Forms.TextBox()
        Me.MembersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.DeleteBirdButton = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LoftNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirdClockDTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VelocityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VariationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RingNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LettersDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YearDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColourDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SexDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClubPoolsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FedPoolsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnionPoolsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Special1DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Special2DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Special3DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Special4DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ClubSpecialDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FKRaceProgramRaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter()
        Me.MembersTableAdapter = New VelriRel.DataSet1TableAdapters.MembersTableAdapter()
        Me.RacePointsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RacePointsTableAdapter = New VelriRel.DataSet1TableAdapters.RacePointsTableAdapter()
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ClubsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubsTableAdapter = New VelriRel.DataSet1TableAdapters.ClubsTableAdapter()
        Me.ParticipantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParticipantsTableAdapter = New VelriRel.DataSet1TableAdapters.ParticipantsTableAdapter()
        Me.BirdsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BirdsTableAdapter = New VelriRel.DataSet1TableAdapters.BirdsTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TopigeonClockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClockDetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKRaceProgramClockDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PleaseWaitPanel.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempBirdsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FKRaceProgramRaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RacePointsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParticipantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirdsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopigeonClockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SeaGreen
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(949, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 26)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Menu"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 19)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "EVALUATION FOR :"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RaceProgramBindingSource
        '
        Me.RaceProgramBindingSource.DataMember = "RaceProgram"
        Me.RaceProgramBindingSource.DataSource = Me.DataSet1
        '
        'RaceProgramTableAdapter
        '
        Me.RaceProgramTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BirdsTableAdapter = Nothing
        Me.TableAdapterManager.ClockDetailTableAdapter = Nothing
        Me.TableAdapterManager.ClubsTableAdapter = Nothing
        Me.TableAdapterManager.CombinesTableAdapter = Nothing
        Me.TableAdapterManager.FederationsTableAdapter = Nothing
        Me.TableAdapterManager.MembersTableAdapter = Nothing
        Me.TableAdapterManager.ParticipantsTableAdapter = Nothing
        Me.TableAdapterManager.RacePointsTableAdapter = Nothing
        Me.TableAdapterManager.RaceProgramTableAdapter = Me.RaceProgramTableAdapter
        Me.TableAdapterManager.RaceResultsTableAdapter = Nothing
        Me.TableAdapterManager.SchemesTableAdapter = Nothing
        Me.TableAdapterManager.UnionInfoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RaceNameComboBox
        '
        Me.RaceNameComboBox.DataSource = Me.RaceProgramBindingSource
        Me.RaceNameComboBox.DisplayMember = "RaceName"
        Me.RaceNameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RaceNameComboBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RaceNameComboBox.ForeColor = System.Drawing.Color.Blue
        Me.RaceNameComboBox.FormattingEnabled = True
        Me.RaceNameComboBox.Location = New System.Drawing.Point(174, 16)
        Me.RaceNameComboBox.Name = "RaceNameComboBox"
        Me.RaceNameComboBox.Size = New System.Drawing.Size(320, 26)
        Me.RaceNameComboBox.TabIndex = 66
        '
        'YearComboBox, MonthComboBox and RaceCodeTextBox show the selected race's year, month and code
        '
        Me.YearComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RaceProgramBindingSource, "RaceYear", True))
        Me.YearComboBox.Location = New System.Drawing.Point(500, 17)
        Me.YearComboBox.Name = "YearComboBox"
        Me.YearComboBox.Size = New System.Drawing.Size(60, 21)
        Me.YearComboBox.TabStop = False
        Me.MonthComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RaceProgramBindingSource, "RaceMonth", True))
        Me.MonthComboBox.Location = New System.Drawing.Point(566, 17)
        Me.MonthComboBox.Name = "MonthComboBox"
        Me.MonthComboBox.Size = New System.Drawing.Size(90, 21)
        Me.MonthComboBox.TabStop = False
        Me.RaceCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RaceProgramBindingSource, "RaceCode", True))
        Me.RaceCodeTextBox.Location = New System.Drawing.Point(662, 17)
        Me.RaceCodeTextBox.Name = "RaceCodeTextBox"
        Me.RaceCodeTextBox.ReadOnly = True
        Me.RaceCodeTextBox.Size = New System.Drawing.Size(60, 20)
        Me.RaceCodeTextBox.TabStop = False
        '
        'ClockDetailDataGridView
        '
        Me.ClockDetailDataGridView.AllowUserToAddRows = False
        Me.ClockDetailDataGridView.AllowUserToDeleteRows = False
        Me.ClockDetailDataGridView.AllowUserToResizeColumns = False
        Me.ClockDetailDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClockDetailDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ClockDetailDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ClockDetailDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ClockDetailDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ClockDetailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClockStartDTDataGridViewTextBoxColumn, Me.ClockStopDTDataGridViewTextBoxColumn, Me.BirdClockDateDataGridViewTextBoxColumn, Me.ReleaseDTDataGridViewTextBoxColumn, Me.NightHoursDataGridViewTextBoxColumn})
        Me.ClockDetailDataGridView.DataSource = Me.FKRaceProgramClockDetailBindingSource
        Me.ClockDetailDataGridView.Location = New System.Drawing.Point(14, 23)
        Me.ClockDetailDataGridView.MultiSelect = False
        Me.ClockDetailDataGridView.Name = "ClockDetailDataGridView"
        Me.ClockDetailDataGridView.ReadOnly = True
        Me.ClockDetailDataGridView.RowHeadersWidth = 25
        Me.ClockDetailDataGridView.Size = New System.Drawing.Size(449, 104)
        Me.ClockDetailDataGridView.TabIndex = 66
        '
        'ClockStartDTDataGridViewTextBoxColumn
        '
        Me.ClockStartDTDataGridViewTextBoxColumn.DataPropertyName = "ClockStartDT"
        DataGridViewCellStyle12.Format = "G"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.ClockStartDTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.ClockStartDTDataGridViewTextBoxColumn.HeaderText = "Ring In"
        Me.ClockStartDTDataGridViewTextBoxColumn.Name = "ClockStartDTDataGridViewTextBoxColumn"
        Me.ClockStartDTDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClockStartDTDataGridViewTextBoxColumn.Width = 120
        '
        'ClockStopDTDataGridViewTextBoxColumn
        '
        Me.ClockStopDTDataGridViewTextBoxColumn.DataPropertyName = "ClockStopDT"
        DataGridViewCellStyle21.Format = "G"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.ClockStopDTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.ClockStopDTDataGridViewTextBoxColumn.HeaderText = "Ring Out"
        Me.ClockStopDTDataGridViewTextBoxColumn.Name = "ClockStopDTDataGridViewTextBoxColumn"
        Me.ClockStopDTDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClockStopDTDataGridViewTextBoxColumn.Width = 120
        '
        'BirdClockDateDataGridViewTextBoxColumn
        '
        Me.BirdClockDateDataGridViewTextBoxColumn.DataPropertyName = "BirdClockDate"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.BirdClockDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.BirdClockDateDataGridViewTextBoxColumn.HeaderText = "Clock Date"
        Me.BirdClockDateDataGridViewTextBoxColumn.Name = "BirdClockDateDataGridViewTextBoxColumn"
        Me.BirdClockDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.BirdClockDateDataGridViewTextBoxColumn.Width = 80
        '
        'ReleaseDTDataGridViewTextBoxColumn
        '
        Me.ReleaseDTDataGridViewTextBoxColumn.DataPropertyName = "ReleaseDT"
        DataGridViewCellStyle4.Format = "G"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.ReleaseDTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.ReleaseDTDataGridViewTextBoxColumn.HeaderText = "Liberated"
        Me.ReleaseDTDataGridViewTextBoxColumn.Name = "ReleaseDTDataGridViewTextBoxColumn"
        Me.ReleaseDTDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReleaseDTDataGridViewTextBoxColumn.Width = 120
        '
        'NightHoursDataGridViewTextBoxColumn
        '
        Me.NightHoursDataGridViewTextBoxColumn.DataPropertyName = "NightHours"
        DataGridViewCellStyle5.Format = "T"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.NightHoursDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.NightHoursDataGridViewTextBoxColumn.HeaderText = "Dark Hours"
        Me.NightHoursDataGridViewTextBoxColumn.Name = "NightHoursDataGridViewTextBoxColumn"
        Me.NightHoursDataGridViewTextBoxColumn.ReadOnly = True
        Me.NightHoursDataGridViewTextBoxColumn.Width = 70
        '
        'FKRaceProgramClockDetailBindingSource
        '
        Me.FKRaceProgramClockDetailBindingSource.DataMember = "FK_RaceProgram_ClockDetail"
        Me.FKRaceProgramClockDetailBindingSource.DataSource = Me.RaceProgramBindingSource
        '
        'ClockDetailTableAdapter
        '
        Me.ClockDetailTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.ClockDetailDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(479, 616)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.FedNomCheckBox)
        Me.Panel2.Controls.Add(Me.FedR20CheckBox)
        Me.Panel2.Controls.Add(Me.FedR10CheckBox)
        Me.Panel2.Controls.Add(Me.FedR5CheckBox)
        Me.Panel2.Controls.Add(Me.FedR2CheckBox)
        Me.Panel2.Controls.Add(Me.FedR1CheckBox)
        Me.Panel2.Location = New System.Drawing.Point(15, 427)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(449, 61)
        Me.Panel2.TabIndex = 88
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Yellow
        Me.Label22.Location = New System.Drawing.Point(-1, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 13)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "DIVISIONS"
        '
        'FedNomCheckBox
        '
        Me.FedNomCheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.FedNomCheckBox.AutoSize = True
        Me.FedNomCheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FedNomCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FedNomCheckBox.ForeColor = System.Drawing.Color.Blue
        Me.FedNomCheckBox.Location = New System.Drawing.Point(18, 18)
        Me.FedNomCheckBox.MaximumSize = New System.Drawing.Size(60, 50)
        Me.FedNomCheckBox.MinimumSize = New System.Drawing.Size(60, 30)
        Me.FedNomCheckBox.Name = "FedNomCheckBox"
        Me.FedNomCheckBox.Size = New System.Drawing.Size(60, 30)
        Me.FedNomCheckBox.TabIndex = 7
        Me.FedNomCheckBox.Text = "Nom"
        Me.FedNomCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FedNomCheckBox.UseVisualStyleBackColor = False
        '
        'FedR20CheckBox
        '
        Me.FedR20CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.FedR20CheckBox.AutoSize = True
        Me.FedR20CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FedR20CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FedR20CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.FedR20CheckBox.Location = New System.Drawing.Point(279, 18)
        Me.FedR20CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.FedR20CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.FedR20CheckBox.Name = "FedR20CheckBox"
        Me.FedR20CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.FedR20CheckBox.TabIndex = 6
        Me.FedR20CheckBox.Text = "R20"
        Me.FedR20CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FedR20CheckBox.UseVisualStyleBackColor = False
        '
        'FedR10CheckBox
        '
        Me.FedR10CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.FedR10CheckBox.AutoSize = True
        Me.FedR10CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FedR10CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FedR10CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.FedR10CheckBox.Location = New System.Drawing.Point(232, 18)
        Me.FedR10CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.FedR10CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.FedR10CheckBox.Name = "FedR10CheckBox"
        Me.FedR10CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.FedR10CheckBox.TabIndex = 5
        Me.FedR10CheckBox.Text = "R10"
        Me.FedR10CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FedR10CheckBox.UseVisualStyleBackColor = False
        '
        'FedR5CheckBox
        '
        Me.FedR5CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.FedR5CheckBox.AutoSize = True
        Me.FedR5CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FedR5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FedR5CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.FedR5CheckBox.Location = New System.Drawing.Point(185, 18)
        Me.FedR5CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.FedR5CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.FedR5CheckBox.Name = "FedR5CheckBox"
        Me.FedR5CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.FedR5CheckBox.TabIndex = 4
        Me.FedR5CheckBox.Text = "R5"
        Me.FedR5CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FedR5CheckBox.UseVisualStyleBackColor = False
        '
        'FedR2CheckBox
        '
        Me.FedR2CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.FedR2CheckBox.AutoSize = True
        Me.FedR2CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FedR2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FedR2CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.FedR2CheckBox.Location = New System.Drawing.Point(138, 18)
        Me.FedR2CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.FedR2CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.FedR2CheckBox.Name = "FedR2CheckBox"
        Me.FedR2CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.FedR2CheckBox.TabIndex = 3
        Me.FedR2CheckBox.Text = "R2"
        Me.FedR2CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FedR2CheckBox.UseVisualStyleBackColor = False
        '
        'FedR1CheckBox
        '
        Me.FedR1CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.FedR1CheckBox.AutoSize = True
        Me.FedR1CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.FedR1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FedR1CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.FedR1CheckBox.Location = New System.Drawing.Point(91, 18)
        Me.FedR1CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.FedR1CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.FedR1CheckBox.Name = "FedR1CheckBox"
        Me.FedR1CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.FedR1CheckBox.TabIndex = 2
        Me.FedR1CheckBox.Text = "R1"
        Me.FedR1CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FedR1CheckBox.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.InputModeComboBox)
        Me.Panel7.Controls.Add(Me.PleaseWaitPanel)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.RaceNoComboBox)
        Me.Panel7.Controls.Add(Me.ComboBox1)
        Me.Panel7.Location = New System.Drawing.Point(15, 134)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(449, 65)
        Me.Panel7.TabIndex = 87
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(162, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 14)
        Me.Label25.TabIndex = 79
        Me.Label25.Text = "Select Fancier"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(18, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 14)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "Data Input Mode"
        '
        'InputModeComboBox
        '
        Me.InputModeComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputModeComboBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.InputModeComboBox.FormattingEnabled = True
        Me.InputModeComboBox.Items.AddRange(New Object() {"Manual Input", "Benzing Clock", "Benzing Live", "Bricon Clock", "Tauris Clock", "Tauris (Windows 10)", "Topigeon Live", "TopigeonManager", "Unikon Clock"})
        Me.InputModeComboBox.Location = New System.Drawing.Point(18, 21)
        Me.InputModeComboBox.Name = "InputModeComboBox"
        Me.InputModeComboBox.Size = New System.Drawing.Size(142, 23)
        Me.InputModeComboBox.TabIndex = 77
        '
        'PleaseWaitPanel
        '
        Me.PleaseWaitPanel.BackColor = System.Drawing.Color.IndianRed
        Me.PleaseWaitPanel.Controls.Add(Me.Label23)
        Me.PleaseWaitPanel.Location = New System.Drawing.Point(337, 0)
        Me.PleaseWaitPanel.Name = "PleaseWaitPanel"
        Me.PleaseWaitPanel.Size = New System.Drawing.Size(107, 61)
        Me.PleaseWaitPanel.TabIndex = 76
        Me.PleaseWaitPanel.Visible = False
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(3, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(102, 51)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Contacting Benzing Server...  Please Wait !"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(162, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Select Race No"
        '
        'RaceNoComboBox
        '
        Me.RaceNoComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RaceNoComboBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.RaceNoComboBox.FormattingEnabled = True
        Me.RaceNoComboBox.Location = New System.Drawing.Point(249, 21)
        Me.RaceNoComboBox.Name = "RaceNoComboBox"
        Me.RaceNoComboBox.Size = New System.Drawing.Size(45, 23)
        Me.RaceNoComboBox.TabIndex = 6
        Me.RaceNoComboBox.Text = "01"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(246, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 23)
        Me.ComboBox1.TabIndex = 80
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.ClockSecondsTxt)
        Me.Panel5.Controls.Add(Me.ClockMinutesTxt)
        Me.Panel5.Controls.Add(Me.ClockHoursTxt)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.VelocityTextBox)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.DistanceTextBox)
        Me.Panel5.Controls.Add(Me.SexTextBox)
        Me.Panel5.Controls.Add(Me.ColourTextBox)
        Me.Panel5.Controls.Add(Me.YearTextBox)
        Me.Panel5.Controls.Add(Me.LettersTextBox)
        Me.Panel5.Controls.Add(Me.RingNoTextBox)
        Me.Panel5.Controls.Add(Me.VariationTextBox)
        Me.Panel5.Controls.Add(Me.LoftNameTextBox)
        Me.Panel5.Controls.Add(Me.MemberNoTextBox)
        Me.Panel5.Location = New System.Drawing.Point(15, 205)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(449, 153)
        Me.Panel5.TabIndex = 85
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Yellow
        Me.Label15.Location = New System.Drawing.Point(172, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 14)
        Me.Label15.TabIndex = 98
        Me.Label15.Text = "Bird Clock Time"
        '
        'ClockSecondsTxt
        '
        Me.ClockSecondsTxt.BackColor = System.Drawing.Color.Azure
        Me.ClockSecondsTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClockSecondsTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClockSecondsTxt.ForeColor = System.Drawing.Color.MediumBlue
        Me.ClockSecondsTxt.Location = New System.Drawing.Point(238, 117)
        Me.ClockSecondsTxt.MaxLength = 2
        Me.ClockSecondsTxt.Name = "ClockSecondsTxt"
        Me.ClockSecondsTxt.Size = New System.Drawing.Size(33, 22)
        Me.ClockSecondsTxt.TabIndex = 97
        '
        'ClockMinutesTxt
        '
        Me.ClockMinutesTxt.BackColor = System.Drawing.Color.Azure
        Me.ClockMinutesTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClockMinutesTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClockMinutesTxt.ForeColor = System.Drawing.Color.MediumBlue
        Me.ClockMinutesTxt.Location = New System.Drawing.Point(202, 117)
        Me.ClockMinutesTxt.MaxLength = 2
        Me.ClockMinutesTxt.Name = "ClockMinutesTxt"
        Me.ClockMinutesTxt.Size = New System.Drawing.Size(33, 22)
        Me.ClockMinutesTxt.TabIndex = 96
        '
        'ClockHoursTxt
        '
        Me.ClockHoursTxt.BackColor = System.Drawing.Color.Azure
        Me.ClockHoursTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClockHoursTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClockHoursTxt.ForeColor = System.Drawing.Color.MediumBlue
        Me.ClockHoursTxt.Location = New System.Drawing.Point(166, 117)
        Me.ClockHoursTxt.MaxLength = 2
        Me.ClockHoursTxt.Name = "ClockHoursTxt"
        Me.ClockHoursTxt.Size = New System.Drawing.Size(33, 22)
        Me.ClockHoursTxt.TabIndex = 95
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(354, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 14)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "Velocity"
        '
        'VelocityTextBox
        '
        Me.VelocityTextBox.BackColor = System.Drawing.Color.Azure
        Me.VelocityTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VelocityTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VelocityTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.VelocityTextBox.Location = New System.Drawing.Point(350, 117)
        Me.VelocityTextBox.Name = "VelocityTextBox"
        Me.VelocityTextBox.ReadOnly = True
        Me.VelocityTextBox.Size = New System.Drawing.Size(77, 22)
        Me.VelocityTextBox.TabIndex = 93
        Me.VelocityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(18, 101)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 14)
        Me.Label13.TabIndex = 92
        Me.Label13.Text = "Distance"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(392, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 14)
        Me.Label12.TabIndex = 91
        Me.Label12.Text = "Sex"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(274, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 14)
        Me.Label11.TabIndex = 90
        Me.Label11.Text = "Colour"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(201, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 14)
        Me.Label10.TabIndex = 89
        Me.Label10.Text = "Year"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(101, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 14)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "Letters"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(18, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 14)
        Me.Label8.TabIndex = 87
        Me.Label8.Text = "Ring No"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(368, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 14)
        Me.Label7.TabIndex = 86
        Me.Label7.Text = "Variation"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(85, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "Loft Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(18, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 14)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Member"
        '
        'DistanceTextBox
        '
        Me.DistanceTextBox.BackColor = System.Drawing.Color.Azure
        Me.DistanceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DistanceTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DistanceTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.DistanceTextBox.Location = New System.Drawing.Point(18, 117)
        Me.DistanceTextBox.Name = "DistanceTextBox"
        Me.DistanceTextBox.ReadOnly = True
        Me.DistanceTextBox.Size = New System.Drawing.Size(70, 22)
        Me.DistanceTextBox.TabIndex = 83
        Me.DistanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SexTextBox
        '
        Me.SexTextBox.BackColor = System.Drawing.Color.Azure
        Me.SexTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SexTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SexTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SexTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.SexTextBox.Location = New System.Drawing.Point(395, 63)
        Me.SexTextBox.MaxLength = 1
        Me.SexTextBox.Name = "SexTextBox"
        Me.SexTextBox.Size = New System.Drawing.Size(32, 22)
        Me.SexTextBox.TabIndex = 82
        '
        'ColourTextBox
        '
        Me.ColourTextBox.BackColor = System.Drawing.Color.Azure
        Me.ColourTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColourTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ColourTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColourTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.ColourTextBox.Location = New System.Drawing.Point(277, 63)
        Me.ColourTextBox.MaxLength = 4
        Me.ColourTextBox.Name = "ColourTextBox"
        Me.ColourTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ColourTextBox.TabIndex = 81
        '
        'YearTextBox
        '
        Me.YearTextBox.BackColor = System.Drawing.Color.Azure
        Me.YearTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YearTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.YearTextBox.Location = New System.Drawing.Point(204, 63)
        Me.YearTextBox.MaxLength = 2
        Me.YearTextBox.Name = "YearTextBox"
        Me.YearTextBox.Size = New System.Drawing.Size(38, 22)
        Me.YearTextBox.TabIndex = 80
        '
        'LettersTextBox
        '
        Me.LettersTextBox.BackColor = System.Drawing.Color.Azure
        Me.LettersTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LettersTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LettersTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LettersTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.LettersTextBox.Location = New System.Drawing.Point(104, 63)
        Me.LettersTextBox.MaxLength = 10
        Me.LettersTextBox.Name = "LettersTextBox"
        Me.LettersTextBox.Size = New System.Drawing.Size(94, 22)
        Me.LettersTextBox.TabIndex = 79
        '
        'RingNoTextBox
        '
        Me.RingNoTextBox.BackColor = System.Drawing.Color.Azure
        Me.RingNoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RingNoTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingNoTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.RingNoTextBox.Location = New System.Drawing.Point(18, 63)
        Me.RingNoTextBox.MaxLength = 8
        Me.RingNoTextBox.Name = "RingNoTextBox"
        Me.RingNoTextBox.Size = New System.Drawing.Size(80, 22)
        Me.RingNoTextBox.TabIndex = 78
        '
        'VariationTextBox
        '
        Me.VariationTextBox.BackColor = System.Drawing.Color.Azure
        Me.VariationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VariationTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariationTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.VariationTextBox.Location = New System.Drawing.Point(366, 19)
        Me.VariationTextBox.Name = "VariationTextBox"
        Me.VariationTextBox.Size = New System.Drawing.Size(61, 22)
        Me.VariationTextBox.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.VariationTextBox, "Use a MINUS for LOSING Clocks")
        '
        'LoftNameTextBox
        '
        Me.LoftNameTextBox.BackColor = System.Drawing.Color.Azure
        Me.LoftNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoftNameTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoftNameTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.LoftNameTextBox.Location = New System.Drawing.Point(88, 19)
        Me.LoftNameTextBox.Name = "LoftNameTextBox"
        Me.LoftNameTextBox.ReadOnly = True
        Me.LoftNameTextBox.Size = New System.Drawing.Size(257, 22)
        Me.LoftNameTextBox.TabIndex = 76
        '
        'MemberNoTextBox
        '
        Me.MemberNoTextBox.BackColor = System.Drawing.Color.Azure
        Me.MemberNoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MemberNoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MemberNoTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemberNoTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.MemberNoTextBox.Location = New System.Drawing.Point(18, 19)
        Me.MemberNoTextBox.Name = "MemberNoTextBox"
        Me.MemberNoTextBox.Size = New System.Drawing.Size(54, 22)
        Me.MemberNoTextBox.TabIndex = 75
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.AddToRaceButton)
        Me.Panel4.Controls.Add(Me.CancelAddToRaceButton)
        Me.Panel4.Location = New System.Drawing.Point(15, 561)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(449, 44)
        Me.Panel4.TabIndex = 84
        '
        'AddToRaceButton
        '
        Me.AddToRaceButton.BackColor = System.Drawing.Color.Blue
        Me.AddToRaceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddToRaceButton.ForeColor = System.Drawing.Color.White
        Me.AddToRaceButton.Location = New System.Drawing.Point(282, 3)
        Me.AddToRaceButton.Name = "AddToRaceButton"
        Me.AddToRaceButton.Size = New System.Drawing.Size(90, 35)
        Me.AddToRaceButton.TabIndex = 73
        Me.AddToRaceButton.Text = "Add To Race"
        Me.AddToRaceButton.UseVisualStyleBackColor = False
        '
        'CancelAddToRaceButton
        '
        Me.CancelAddToRaceButton.BackColor = System.Drawing.Color.DarkRed
        Me.CancelAddToRaceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelAddToRaceButton.ForeColor = System.Drawing.Color.White
        Me.CancelAddToRaceButton.Location = New System.Drawing.Point(70, 3)
        Me.CancelAddToRaceButton.Name = "CancelAddToRaceButton"
        Me.CancelAddToRaceButton.Size = New System.Drawing.Size(90, 35)
        Me.CancelAddToRaceButton.TabIndex = 74
        Me.CancelAddToRaceButton.Text = "Cancel"
        Me.CancelAddToRaceButton.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Special3CheckBox)
        Me.Panel3.Controls.Add(Me.Special2CheckBox)
        Me.Panel3.Controls.Add(Me.Special1CheckBox)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(15, 489)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(449, 68)
        Me.Panel3.TabIndex = 72
        '
        'Special3CheckBox
        '
        Me.Special3CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Special3CheckBox.AutoSize = True
        Me.Special3CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Special3CheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Special3CheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.Special3CheckBox.Location = New System.Drawing.Point(336, 17)
        Me.Special3CheckBox.MaximumSize = New System.Drawing.Size(90, 38)
        Me.Special3CheckBox.MinimumSize = New System.Drawing.Size(90, 38)
        Me.Special3CheckBox.Name = "Special3CheckBox"
        Me.Special3CheckBox.Size = New System.Drawing.Size(90, 38)
        Me.Special3CheckBox.TabIndex = 31
        Me.Special3CheckBox.Text = "Special 3"
        Me.Special3CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Special3CheckBox.UseVisualStyleBackColor = False
        '
        'Special2CheckBox
        '
        Me.Special2CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Special2CheckBox.AutoSize = True
        Me.Special2CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Special2CheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Special2CheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.Special2CheckBox.Location = New System.Drawing.Point(177, 17)
        Me.Special2CheckBox.MaximumSize = New System.Drawing.Size(90, 38)
        Me.Special2CheckBox.MinimumSize = New System.Drawing.Size(90, 38)
        Me.Special2CheckBox.Name = "Special2CheckBox"
        Me.Special2CheckBox.Size = New System.Drawing.Size(90, 38)
        Me.Special2CheckBox.TabIndex = 30
        Me.Special2CheckBox.Text = "Special 2"
        Me.Special2CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Special2CheckBox.UseVisualStyleBackColor = False
        '
        'Special1CheckBox
        '
        Me.Special1CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.Special1CheckBox.AutoSize = True
        Me.Special1CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Special1CheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Special1CheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.Special1CheckBox.Location = New System.Drawing.Point(18, 17)
        Me.Special1CheckBox.MaximumSize = New System.Drawing.Size(90, 38)
        Me.Special1CheckBox.MinimumSize = New System.Drawing.Size(90, 38)
        Me.Special1CheckBox.Name = "Special1CheckBox"
        Me.Special1CheckBox.Size = New System.Drawing.Size(90, 38)
        Me.Special1CheckBox.TabIndex = 29
        Me.Special1CheckBox.Text = "Special 1"
        Me.Special1CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Special1CheckBox.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(-1, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "UNION"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ClubSpecialCheckBox)
        Me.Panel1.Controls.Add(Me.ClubNomCheckBox)
        Me.Panel1.Controls.Add(Me.ClubR20CheckBox)
        Me.Panel1.Controls.Add(Me.ClubR10CheckBox)
        Me.Panel1.Controls.Add(Me.ClubR5CheckBox)
        Me.Panel1.Controls.Add(Me.ClubR2CheckBox)
        Me.Panel1.Controls.Add(Me.ClubR1CheckBox)
        Me.Panel1.Location = New System.Drawing.Point(15, 365)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(449, 61)
        Me.Panel1.TabIndex = 70
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(-1, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "CLUB"
        '
        'ClubSpecialCheckBox
        '
        Me.ClubSpecialCheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClubSpecialCheckBox.AutoSize = True
        Me.ClubSpecialCheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClubSpecialCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubSpecialCheckBox.ForeColor = System.Drawing.Color.Blue
        Me.ClubSpecialCheckBox.Location = New System.Drawing.Point(337, 18)
        Me.ClubSpecialCheckBox.MaximumSize = New System.Drawing.Size(90, 30)
        Me.ClubSpecialCheckBox.MinimumSize = New System.Drawing.Size(90, 30)
        Me.ClubSpecialCheckBox.Name = "ClubSpecialCheckBox"
        Me.ClubSpecialCheckBox.Size = New System.Drawing.Size(90, 30)
        Me.ClubSpecialCheckBox.TabIndex = 8
        Me.ClubSpecialCheckBox.Text = "Club Special"
        Me.ClubSpecialCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClubSpecialCheckBox.UseVisualStyleBackColor = False
        '
        'ClubNomCheckBox
        '
        Me.ClubNomCheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClubNomCheckBox.AutoSize = True
        Me.ClubNomCheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClubNomCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubNomCheckBox.ForeColor = System.Drawing.Color.Blue
        Me.ClubNomCheckBox.Location = New System.Drawing.Point(18, 18)
        Me.ClubNomCheckBox.MaximumSize = New System.Drawing.Size(60, 50)
        Me.ClubNomCheckBox.MinimumSize = New System.Drawing.Size(60, 30)
        Me.ClubNomCheckBox.Name = "ClubNomCheckBox"
        Me.ClubNomCheckBox.Size = New System.Drawing.Size(60, 30)
        Me.ClubNomCheckBox.TabIndex = 7
        Me.ClubNomCheckBox.Text = "Nom"
        Me.ClubNomCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClubNomCheckBox.UseVisualStyleBackColor = False
        '
        'ClubR20CheckBox
        '
        Me.ClubR20CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClubR20CheckBox.AutoSize = True
        Me.ClubR20CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClubR20CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubR20CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.ClubR20CheckBox.Location = New System.Drawing.Point(279, 18)
        Me.ClubR20CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.ClubR20CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.ClubR20CheckBox.Name = "ClubR20CheckBox"
        Me.ClubR20CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.ClubR20CheckBox.TabIndex = 6
        Me.ClubR20CheckBox.Text = "R20"
        Me.ClubR20CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClubR20CheckBox.UseVisualStyleBackColor = False
        '
        'ClubR10CheckBox
        '
        Me.ClubR10CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClubR10CheckBox.AutoSize = True
        Me.ClubR10CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClubR10CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubR10CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.ClubR10CheckBox.Location = New System.Drawing.Point(232, 18)
        Me.ClubR10CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.ClubR10CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.ClubR10CheckBox.Name = "ClubR10CheckBox"
        Me.ClubR10CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.ClubR10CheckBox.TabIndex = 5
        Me.ClubR10CheckBox.Text = "R10"
        Me.ClubR10CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClubR10CheckBox.UseVisualStyleBackColor = False
        '
        'ClubR5CheckBox
        '
        Me.ClubR5CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClubR5CheckBox.AutoSize = True
        Me.ClubR5CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClubR5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubR5CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.ClubR5CheckBox.Location = New System.Drawing.Point(185, 18)
        Me.ClubR5CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.ClubR5CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.ClubR5CheckBox.Name = "ClubR5CheckBox"
        Me.ClubR5CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.ClubR5CheckBox.TabIndex = 4
        Me.ClubR5CheckBox.Text = "R5"
        Me.ClubR5CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClubR5CheckBox.UseVisualStyleBackColor = False
        '
        'ClubR2CheckBox
        '
        Me.ClubR2CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClubR2CheckBox.AutoSize = True
        Me.ClubR2CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClubR2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubR2CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.ClubR2CheckBox.Location = New System.Drawing.Point(138, 18)
        Me.ClubR2CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.ClubR2CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.ClubR2CheckBox.Name = "ClubR2CheckBox"
        Me.ClubR2CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.ClubR2CheckBox.TabIndex = 3
        Me.ClubR2CheckBox.Text = "R2"
        Me.ClubR2CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClubR2CheckBox.UseVisualStyleBackColor = False
        '
        'ClubR1CheckBox
        '
        Me.ClubR1CheckBox.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClubR1CheckBox.AutoSize = True
        Me.ClubR1CheckBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClubR1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClubR1CheckBox.ForeColor = System.Drawing.Color.Blue
        Me.ClubR1CheckBox.Location = New System.Drawing.Point(91, 18)
        Me.ClubR1CheckBox.MaximumSize = New System.Drawing.Size(50, 50)
        Me.ClubR1CheckBox.MinimumSize = New System.Drawing.Size(40, 30)
        Me.ClubR1CheckBox.Name = "ClubR1CheckBox"
        Me.ClubR1CheckBox.Size = New System.Drawing.Size(40, 30)
        Me.ClubR1CheckBox.TabIndex = 2
        Me.ClubR1CheckBox.Text = "R1"
        Me.ClubR1CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClubR1CheckBox.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel6.Controls.Add(Me.TextBox4)
        Me.Panel6.Controls.Add(Me.TextBox3)
        Me.Panel6.Controls.Add(Me.TextBox2)
        Me.Panel6.Controls.Add(Me.TextBox1)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.DarkHoursTextBox)
        Me.Panel6.Controls.Add(Me.ClocDateTextBox)
        Me.Panel6.Controls.Add(Me.LiberatedDTTextBox)
        Me.Panel6.Controls.Add(Me.RingOutDtTextBox)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.RingInDTTextBox)
        Me.Panel6.Location = New System.Drawing.Point(14, 14)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(449, 113)
        Me.Panel6.TabIndex = 86
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Azure
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "BirdClockDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "ddd"))
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox4.Location = New System.Drawing.Point(325, 26)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(31, 21)
        Me.TextBox4.TabIndex = 15
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Azure
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "ClockStopDT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "ddd"))
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox3.Location = New System.Drawing.Point(90, 79)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(31, 21)
        Me.TextBox3.TabIndex = 14
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Azure
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "ClockStartDT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "ddd"))
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox2.Location = New System.Drawing.Point(90, 53)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(31, 21)
        Me.TextBox2.TabIndex = 13
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Azure
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "ReleaseDT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "ddd"))
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox1.Location = New System.Drawing.Point(90, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(31, 21)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(270, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 15)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Dark Hours"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(270, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 15)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Clocked"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(17, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 15)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Ring Out"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(17, 55)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 15)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Ring In"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(17, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 15)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Liberation"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(4, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 14)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Selected Clock Detail"
        '
        'DarkHoursTextBox
        '
        Me.DarkHoursTextBox.BackColor = System.Drawing.Color.Azure
        Me.DarkHoursTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DarkHoursTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "NightHours", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "T"))
        Me.DarkHoursTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DarkHoursTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.DarkHoursTextBox.Location = New System.Drawing.Point(357, 52)
        Me.DarkHoursTextBox.Name = "DarkHoursTextBox"
        Me.DarkHoursTextBox.ReadOnly = True
        Me.DarkHoursTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DarkHoursTextBox.TabIndex = 5
        Me.DarkHoursTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ClocDateTextBox
        '
        Me.ClocDateTextBox.BackColor = System.Drawing.Color.Azure
        Me.ClocDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClocDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "BirdClockDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.ClocDateTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClocDateTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.ClocDateTextBox.Location = New System.Drawing.Point(357, 26)
        Me.ClocDateTextBox.Name = "ClocDateTextBox"
        Me.ClocDateTextBox.ReadOnly = True
        Me.ClocDateTextBox.Size = New System.Drawing.Size(72, 21)
        Me.ClocDateTextBox.TabIndex = 4
        Me.ClocDateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LiberatedDTTextBox
        '
        Me.LiberatedDTTextBox.BackColor = System.Drawing.Color.Azure
        Me.LiberatedDTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LiberatedDTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "ReleaseDT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.LiberatedDTTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiberatedDTTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.LiberatedDTTextBox.Location = New System.Drawing.Point(122, 26)
        Me.LiberatedDTTextBox.Name = "LiberatedDTTextBox"
        Me.LiberatedDTTextBox.ReadOnly = True
        Me.LiberatedDTTextBox.Size = New System.Drawing.Size(123, 21)
        Me.LiberatedDTTextBox.TabIndex = 3
        Me.LiberatedDTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RingOutDtTextBox
        '
        Me.RingOutDtTextBox.BackColor = System.Drawing.Color.Azure
        Me.RingOutDtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RingOutDtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "ClockStopDT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.RingOutDtTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingOutDtTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.RingOutDtTextBox.Location = New System.Drawing.Point(122, 79)
        Me.RingOutDtTextBox.Name = "RingOutDtTextBox"
        Me.RingOutDtTextBox.ReadOnly = True
        Me.RingOutDtTextBox.Size = New System.Drawing.Size(123, 21)
        Me.RingOutDtTextBox.TabIndex = 2
        Me.RingOutDtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(357, 83)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Change"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RingInDTTextBox
        '
        Me.RingInDTTextBox.BackColor = System.Drawing.Color.Azure
        Me.RingInDTTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RingInDTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FKRaceProgramClockDetailBindingSource, "ClockStartDT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G"))
        Me.RingInDTTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingInDTTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.RingInDTTextBox.Location = New System.Drawing.Point(122, 53)
        Me.RingInDTTextBox.Name = "RingInDTTextBox"
        Me.RingInDTTextBox.ReadOnly = True
        Me.RingInDTTextBox.Size = New System.Drawing.Size(123, 21)
        Me.RingInDTTextBox.TabIndex = 0
        Me.RingInDTTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DataGridView2)
        Me.GroupBox2.Controls.Add(Me.HiddenSexTextBox)
        Me.GroupBox2.Controls.Add(Me.HiddenColourTextBox)
        Me.GroupBox2.Controls.Add(Me.HiddenYearTextBox)
        Me.GroupBox2.Controls.Add(Me.HiddenLettersTextBox)
        Me.GroupBox2.Controls.Add(Me.HiddenRingNoTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(520, 50)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(474, 138)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.TabStop = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RingNoDataGridViewTextBoxColumn1, Me.LettersDataGridViewTextBoxColumn1, Me.YearDataGridViewTextBoxColumn1, Me.ColourDataGridViewTextBoxColumn1, Me.SexDataGridViewTextBoxColumn1})
        Me.DataGridView2.DataSource = Me.TempBirdsBindingSource
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView2.Location = New System.Drawing.Point(14, 16)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 25
        Me.DataGridView2.Size = New System.Drawing.Size(447, 113)
        Me.DataGridView2.TabIndex = 0
        '
        'RingNoDataGridViewTextBoxColumn1
        '
        Me.RingNoDataGridViewTextBoxColumn1.DataPropertyName = "RingNo"
        Me.RingNoDataGridViewTextBoxColumn1.HeaderText = "RingNo"
        Me.RingNoDataGridViewTextBoxColumn1.Name = "RingNoDataGridViewTextBoxColumn1"
        Me.RingNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LettersDataGridViewTextBoxColumn1
        '
        Me.LettersDataGridViewTextBoxColumn1.DataPropertyName = "Letters"
        Me.LettersDataGridViewTextBoxColumn1.HeaderText = "Letters"
        Me.LettersDataGridViewTextBoxColumn1.Name = "LettersDataGridViewTextBoxColumn1"
        Me.LettersDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'YearDataGridViewTextBoxColumn1
        '
        Me.YearDataGridViewTextBoxColumn1.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn1.HeaderText = "Year"
        Me.YearDataGridViewTextBoxColumn1.Name = "YearDataGridViewTextBoxColumn1"
        Me.YearDataGridViewTextBoxColumn1.ReadOnly = True
        Me.YearDataGridViewTextBoxColumn1.Width = 50
        '
        'ColourDataGridViewTextBoxColumn1
        '
        Me.ColourDataGridViewTextBoxColumn1.DataPropertyName = "Colour"
        Me.ColourDataGridViewTextBoxColumn1.HeaderText = "Colour"
        Me.ColourDataGridViewTextBoxColumn1.Name = "ColourDataGridViewTextBoxColumn1"
        Me.ColourDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SexDataGridViewTextBoxColumn1
        '
        Me.SexDataGridViewTextBoxColumn1.DataPropertyName = "Sex"
        Me.SexDataGridViewTextBoxColumn1.HeaderText = "Sex"
        Me.SexDataGridViewTextBoxColumn1.Name = "SexDataGridViewTextBoxColumn1"
        Me.SexDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SexDataGridViewTextBoxColumn1.Width = 70
        '
        'TempBirdsBindingSource
        '
        Me.TempBirdsBindingSource.DataMember = "TempBirds"
        Me.TempBirdsBindingSource.DataSource = Me.DataSet1
        '
        'HiddenSexTextBox
        '
        Me.HiddenSexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempBirdsBindingSource, "Sex", True))
        Me.HiddenSexTextBox.Location = New System.Drawing.Point(231, 109)
        Me.HiddenSexTextBox.Name = "HiddenSexTextBox"
        Me.HiddenSexTextBox.Size = New System.Drawing.Size(34, 20)
        Me.HiddenSexTextBox.TabIndex = 7
        '
        'HiddenColourTextBox
        '
        Me.HiddenColourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempBirdsBindingSource, "Colour", True))
        Me.HiddenColourTextBox.Location = New System.Drawing.Point(192, 109)
        Me.HiddenColourTextBox.Name = "HiddenColourTextBox"
        Me.HiddenColourTextBox.Size = New System.Drawing.Size(33, 20)
        Me.HiddenColourTextBox.TabIndex = 6
        '
        'HiddenYearTextBox
        '
        Me.HiddenYearTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempBirdsBindingSource, "Year", True))
        Me.HiddenYearTextBox.Location = New System.Drawing.Point(143, 109)
        Me.HiddenYearTextBox.Name = "HiddenYearTextBox"
        Me.HiddenYearTextBox.Size = New System.Drawing.Size(43, 20)
        Me.HiddenYearTextBox.TabIndex = 5
        '
        'HiddenLettersTextBox
        '
        Me.HiddenLettersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempBirdsBindingSource, "Letters", True))
        Me.HiddenLettersTextBox.Location = New System.Drawing.Point(92, 109)
        Me.HiddenLettersTextBox.Name = "HiddenLettersTextBox"
        Me.HiddenLettersTextBox.Size = New System.Drawing.Size(45, 20)
        Me.HiddenLettersTextBox.TabIndex = 4
        '
        'HiddenRingNoTextBox
        '
        Me.HiddenRingNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TempBirdsBindingSource, "RingNo", True))
        Me.HiddenRingNoTextBox.Location = New System.Drawing.Point(34, 109)
        Me.HiddenRingNoTextBox.Name = "HiddenRingNoTextBox"
        Me.HiddenRingNoTextBox.Size = New System.Drawing.Size(44, 20)
        Me.HiddenRingNoTextBox.TabIndex = 2
        '
        'MembersBindingSource
        '
        Me.MembersBindingSource.DataMember = "Members"
        Me.MembersBindingSource.DataSource = Me.DataSet1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel8)
        Me.GroupBox3.Controls.Add(Me.DataGridView1)
        Me.GroupBox3.Location = New System.Drawing.Point(520, 191)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(474, 475)
        Me.GroupBox3.TabIndex = 69
        Me.GroupBox3.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.DeleteBirdButton)
        Me.Panel8.Location = New System.Drawing.Point(14, 420)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(447, 44)
        Me.Panel8.TabIndex = 1
        '
        'DeleteBirdButton
        '
        Me.DeleteBirdButton.BackColor = System.Drawing.Color.DarkRed
        Me.DeleteBirdButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBirdButton.ForeColor = System.Drawing.Color.White
        Me.DeleteBirdButton.Location = New System.Drawing.Point(140, 3)
        Me.DeleteBirdButton.Name = "DeleteBirdButton"
        Me.DeleteBirdButton.Size = New System.Drawing.Size(165, 35)
        Me.DeleteBirdButton.TabIndex = 1
        Me.DeleteBirdButton.Text = "Remove Selected Bird"
        Me.DeleteBirdButton.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LoftNameDataGridViewTextBoxColumn, Me.BirdClockDTDataGridViewTextBoxColumn, Me.VelocityDataGridViewTextBoxColumn, Me.VariationDataGridViewTextBoxColumn, Me.RingNoDataGridViewTextBoxColumn, Me.LettersDataGridViewTextBoxColumn, Me.YearDataGridViewTextBoxColumn, Me.ColourDataGridViewTextBoxColumn, Me.SexDataGridViewTextBoxColumn, Me.ClubPoolsDataGridViewTextBoxColumn, Me.FedPoolsDataGridViewTextBoxColumn, Me.UnionPoolsDataGridViewTextBoxColumn, Me.Special1DataGridViewCheckBoxColumn, Me.Special2DataGridViewCheckBoxColumn, Me.Special3DataGridViewCheckBoxColumn, Me.Special4DataGridViewCheckBoxColumn, Me.ClubSpecialDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.FKRaceProgramRaceResultsBindingSource
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView1.Location = New System.Drawing.Point(14, 19)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.Size = New System.Drawing.Size(447, 386)
        Me.DataGridView1.TabIndex = 0
        '
        'LoftNameDataGridViewTextBoxColumn
        '
        Me.LoftNameDataGridViewTextBoxColumn.DataPropertyName = "LoftName"
        Me.LoftNameDataGridViewTextBoxColumn.HeaderText = "LoftName"
        Me.LoftNameDataGridViewTextBoxColumn.Name = "LoftNameDataGridViewTextBoxColumn"
        Me.LoftNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.LoftNameDataGridViewTextBoxColumn.Width = 190
        '
        'BirdClockDTDataGridViewTextBoxColumn
        '
        Me.BirdClockDTDataGridViewTextBoxColumn.DataPropertyName = "BirdClockDT"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "T"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.BirdClockDTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.BirdClockDTDataGridViewTextBoxColumn.HeaderText = "Clocked"
        Me.BirdClockDTDataGridViewTextBoxColumn.Name = "BirdClockDTDataGridViewTextBoxColumn"
        Me.BirdClockDTDataGridViewTextBoxColumn.ReadOnly = True
        Me.BirdClockDTDataGridViewTextBoxColumn.Width = 70
        '
        'VelocityDataGridViewTextBoxColumn
        '
        Me.VelocityDataGridViewTextBoxColumn.DataPropertyName = "Velocity"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "0.0000"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.VelocityDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.VelocityDataGridViewTextBoxColumn.HeaderText = "Velocity"
        Me.VelocityDataGridViewTextBoxColumn.Name = "VelocityDataGridViewTextBoxColumn"
        Me.VelocityDataGridViewTextBoxColumn.ReadOnly = True
        Me.VelocityDataGridViewTextBoxColumn.Width = 85
        '
        'VariationDataGridViewTextBoxColumn
        '
        Me.VariationDataGridViewTextBoxColumn.DataPropertyName = "Variation"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.VariationDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.VariationDataGridViewTextBoxColumn.HeaderText = "Var"
        Me.VariationDataGridViewTextBoxColumn.Name = "VariationDataGridViewTextBoxColumn"
        Me.VariationDataGridViewTextBoxColumn.ReadOnly = True
        Me.VariationDataGridViewTextBoxColumn.Width = 50
        '
        'RingNoDataGridViewTextBoxColumn
        '
        Me.RingNoDataGridViewTextBoxColumn.DataPropertyName = "RingNo"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.RingNoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.RingNoDataGridViewTextBoxColumn.HeaderText = "RingNo"
        Me.RingNoDataGridViewTextBoxColumn.Name = "RingNoDataGridViewTextBoxColumn"
        Me.RingNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.RingNoDataGridViewTextBoxColumn.Width = 80
        '
        'LettersDataGridViewTextBoxColumn
        '
        Me.LettersDataGridViewTextBoxColumn.DataPropertyName = "Letters"
        Me.LettersDataGridViewTextBoxColumn.HeaderText = "Letters"
        Me.LettersDataGridViewTextBoxColumn.Name = "LettersDataGridViewTextBoxColumn"
        Me.LettersDataGridViewTextBoxColumn.ReadOnly = True
        Me.LettersDataGridViewTextBoxColumn.Width = 80
        '
        'YearDataGridViewTextBoxColumn
        '
        Me.YearDataGridViewTextBoxColumn.DataPropertyName = "Year"
        Me.YearDataGridViewTextBoxColumn.HeaderText = "Year"
        Me.YearDataGridViewTextBoxColumn.Name = "YearDataGridViewTextBoxColumn"
        Me.YearDataGridViewTextBoxColumn.ReadOnly = True
        Me.YearDataGridViewTextBoxColumn.Width = 50
        '
        'ColourDataGridViewTextBoxColumn
        '
        Me.ColourDataGridViewTextBoxColumn.DataPropertyName = "Colour"
        Me.ColourDataGridViewTextBoxColumn.HeaderText = "Colour"
        Me.ColourDataGridViewTextBoxColumn.Name = "ColourDataGridViewTextBoxColumn"
        Me.ColourDataGridViewTextBoxColumn.ReadOnly = True
        Me.ColourDataGridViewTextBoxColumn.Width = 70
        '
        'SexDataGridViewTextBoxColumn
        '
        Me.SexDataGridViewTextBoxColumn.DataPropertyName = "Sex"
        Me.SexDataGridViewTextBoxColumn.HeaderText = "Sex"
        Me.SexDataGridViewTextBoxColumn.Name = "SexDataGridViewTextBoxColumn"
        Me.SexDataGridViewTextBoxColumn.ReadOnly = True
        Me.SexDataGridViewTextBoxColumn.Width = 40
        '
        'ClubPoolsDataGridViewTextBoxColumn
        '
        Me.ClubPoolsDataGridViewTextBoxColumn.DataPropertyName = "ClubPools"
        Me.ClubPoolsDataGridViewTextBoxColumn.HeaderText = "ClubPools"
        Me.ClubPoolsDataGridViewTextBoxColumn.Name = "ClubPoolsDataGridViewTextBoxColumn"
        Me.ClubPoolsDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClubPoolsDataGridViewTextBoxColumn.Width = 130
        '
        'FedPoolsDataGridViewTextBoxColumn
        '
        Me.FedPoolsDataGridViewTextBoxColumn.DataPropertyName = "FedPools"
        Me.FedPoolsDataGridViewTextBoxColumn.HeaderText = "DivisionPools"
        Me.FedPoolsDataGridViewTextBoxColumn.Name = "FedPoolsDataGridViewTextBoxColumn"
        Me.FedPoolsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UnionPoolsDataGridViewTextBoxColumn
        '
        Me.UnionPoolsDataGridViewTextBoxColumn.DataPropertyName = "UnionPools"
        Me.UnionPoolsDataGridViewTextBoxColumn.HeaderText = "UnionPools"
        Me.UnionPoolsDataGridViewTextBoxColumn.Name = "UnionPoolsDataGridViewTextBoxColumn"
        Me.UnionPoolsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Special1DataGridViewCheckBoxColumn
        '
        Me.Special1DataGridViewCheckBoxColumn.DataPropertyName = "Special1"
        Me.Special1DataGridViewCheckBoxColumn.HeaderText = "Sp1"
        Me.Special1DataGridViewCheckBoxColumn.Name = "Special1DataGridViewCheckBoxColumn"
        Me.Special1DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Special1DataGridViewCheckBoxColumn.Width = 40
        '
        'Special2DataGridViewCheckBoxColumn
        '
        Me.Special2DataGridViewCheckBoxColumn.DataPropertyName = "Special2"
        Me.Special2DataGridViewCheckBoxColumn.HeaderText = "Sp2"
        Me.Special2DataGridViewCheckBoxColumn.Name = "Special2DataGridViewCheckBoxColumn"
        Me.Special2DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Special2DataGridViewCheckBoxColumn.Width = 40
        '
        'Special3DataGridViewCheckBoxColumn
        '
        Me.Special3DataGridViewCheckBoxColumn.DataPropertyName = "Special3"
        Me.Special3DataGridViewCheckBoxColumn.HeaderText = "Sp3"
        Me.Special3DataGridViewCheckBoxColumn.Name = "Special3DataGridViewCheckBoxColumn"
        Me.Special3DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Special3DataGridViewCheckBoxColumn.Width = 40
        '
        'Special4DataGridViewCheckBoxColumn
        '
        Me.Special4DataGridViewCheckBoxColumn.DataPropertyName = "Special4"
        Me.Special4DataGridViewCheckBoxColumn.HeaderText = "Sp4"
        Me.Special4DataGridViewCheckBoxColumn.Name = "Special4DataGridViewCheckBoxColumn"
        Me.Special4DataGridViewCheckBoxColumn.ReadOnly = True
        Me.Special4DataGridViewCheckBoxColumn.Width = 40
        '
        'ClubSpecialDataGridViewCheckBoxColumn
        '
        Me.ClubSpecialDataGridViewCheckBoxColumn.DataPropertyName = "ClubSpecial"
        Me.ClubSpecialDataGridViewCheckBoxColumn.HeaderText = "ClubSp"
        Me.ClubSpecialDataGridViewCheckBoxColumn.Name = "ClubSpecialDataGridViewCheckBoxColumn"
        Me.ClubSpecialDataGridViewCheckBoxColumn.ReadOnly = True
        Me.ClubSpecialDataGridViewCheckBoxColumn.Width = 45
        '
        'FKRaceProgramRaceResultsBindingSource
        '
        Me.FKRaceProgramRaceResultsBindingSource.DataMember = "FK_RaceProgram_RaceResults"
        Me.FKRaceProgramRaceResultsBindingSource.DataSource = Me.RaceProgramBindingSource
        '
        'RaceResultsTableAdapter
        '
        Me.RaceResultsTableAdapter.ClearBeforeFill = True
        '
        'MembersTableAdapter
        '
        Me.MembersTableAdapter.ClearBeforeFill = True
        '
        'RacePointsBindingSource
        '
        Me.RacePointsBindingSource.DataMember = "RacePoints"
        Me.RacePointsBindingSource.DataSource = Me.DataSet1
        '
        'RacePointsTableAdapter
        '
        Me.RacePointsTableAdapter.ClearBeforeFill = True
        '
        'UnionInfoBindingSource
        '
        Me.UnionInfoBindingSource.DataMember = "UnionInfo"
        Me.UnionInfoBindingSource.DataSource = Me.DataSet1
        '
        'UnionInfoTableAdapter
        '
        Me.UnionInfoTableAdapter.ClearBeforeFill = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        '
        'ClubsBindingSource
        '
        Me.ClubsBindingSource.DataMember = "Clubs"
        Me.ClubsBindingSource.DataSource = Me.DataSet1
        '
        'ClubsTableAdapter
        '
        Me.ClubsTableAdapter.ClearBeforeFill = True
        '
        'ParticipantsBindingSource
        '
        Me.ParticipantsBindingSource.DataMember = "Participants"
        Me.ParticipantsBindingSource.DataSource = Me.DataSet1
        '
        'ParticipantsTableAdapter
        '
        Me.ParticipantsTableAdapter.ClearBeforeFill = True
        '
        'BirdsBindingSource
        '
        Me.BirdsBindingSource.DataMember = "Birds"
        Me.BirdsBindingSource.DataSource = Me.DataSet1
        '
        'BirdsTableAdapter
        '
        Me.BirdsTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TopigeonClockBindingSource
        '
        Me.TopigeonClockBindingSource.DataMember = "TopigeonClock"
        Me.TopigeonClockBindingSource.DataSource = Me.DataSet1
        '
        'RaceEvaluation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RaceNameComboBox)
        Me.Controls.Add(Me.YearComboBox)
        Me.Controls.Add(Me.MonthComboBox)
        Me.Controls.Add(Me.RaceCodeTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "RaceEvaluation"
        Me.Text = "RaceEvaluation"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClockDetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKRaceProgramClockDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.PleaseWaitPanel.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempBirdsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MembersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FKRaceProgramRaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RacePointsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParticipantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirdsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopigeonClockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
