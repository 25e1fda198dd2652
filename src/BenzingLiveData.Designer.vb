<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BenzingLiveData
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BenzingLiveData))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ClocDateTextBox = New System.Windows.Forms.TextBox()
        Me.RaceNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.VariationTextBox = New System.Windows.Forms.TextBox()
        Me.LoftNameTextBox = New System.Windows.Forms.TextBox()
        Me.MemberNoTextBox = New System.Windows.Forms.TextBox()
        Me.HiddenDistanceTextBox = New System.Windows.Forms.TextBox()
        Me.AddEclockToRaceButton = New System.Windows.Forms.Button()
        Me.DeleteBirdButton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Text_PigeonClockTime = New System.Windows.Forms.TextBox()
        Me.Text_Masterclocktime = New System.Windows.Forms.TextBox()
        Me.Text_Fanciername = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ElectronicClocksDataGridView = New System.Windows.Forms.DataGridView()
        Me.FedNom = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FedR1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FedR2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FedR5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FedR10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FedR20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ElectronicClocksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New VelriRel.DataSet1()
        Me.UnionInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnionInfoTableAdapter = New VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter()
        Me.TableAdapterManager = New VelriRel.DataSet1TableAdapters.TableAdapterManager()
        Me.RaceProgramTableAdapter = New VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter()
        Me.RaceResultsTableAdapter = New VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter()
        Me.RaceResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaceProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NewTOpigeonClockTimesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ElectronicClocksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElectronicClocksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewTOpigeonClockTimesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SandyBrown
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(545, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(434, 19)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "SPECIALS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Khaki
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(335, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 19)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "CLUB POOLS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label1, "Click to Toggle between Club Pools and Fed Pools")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(29, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 16)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Birds Clocked On"
        '
        'ClocDateTextBox
        '
        Me.ClocDateTextBox.BackColor = System.Drawing.Color.Linen
        Me.ClocDateTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClocDateTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.ClocDateTextBox.Location = New System.Drawing.Point(32, 140)
        Me.ClocDateTextBox.Name = "ClocDateTextBox"
        Me.ClocDateTextBox.ReadOnly = True
        Me.ClocDateTextBox.Size = New System.Drawing.Size(109, 25)
        Me.ClocDateTextBox.TabIndex = 42
        Me.ClocDateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RaceNumberTextBox
        '
        Me.RaceNumberTextBox.BackColor = System.Drawing.Color.Linen
        Me.RaceNumberTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RaceNumberTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.RaceNumberTextBox.Location = New System.Drawing.Point(469, 68)
        Me.RaceNumberTextBox.Name = "RaceNumberTextBox"
        Me.RaceNumberTextBox.ReadOnly = True
        Me.RaceNumberTextBox.Size = New System.Drawing.Size(55, 25)
        Me.RaceNumberTextBox.TabIndex = 41
        Me.RaceNumberTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label14.Location = New System.Drawing.Point(30, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 22)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Label14"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label13.Location = New System.Drawing.Point(466, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 16)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Race No"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label12.Location = New System.Drawing.Point(356, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 16)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Variation"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label11.Location = New System.Drawing.Point(109, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 16)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Loft Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Location = New System.Drawing.Point(29, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 16)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Member"
        '
        'VariationTextBox
        '
        Me.VariationTextBox.BackColor = System.Drawing.Color.Linen
        Me.VariationTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariationTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.VariationTextBox.Location = New System.Drawing.Point(360, 68)
        Me.VariationTextBox.Name = "VariationTextBox"
        Me.VariationTextBox.ReadOnly = True
        Me.VariationTextBox.Size = New System.Drawing.Size(55, 25)
        Me.VariationTextBox.TabIndex = 35
        Me.VariationTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LoftNameTextBox
        '
        Me.LoftNameTextBox.BackColor = System.Drawing.Color.Linen
        Me.LoftNameTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoftNameTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.LoftNameTextBox.Location = New System.Drawing.Point(109, 68)
        Me.LoftNameTextBox.Name = "LoftNameTextBox"
        Me.LoftNameTextBox.ReadOnly = True
        Me.LoftNameTextBox.Size = New System.Drawing.Size(245, 25)
        Me.LoftNameTextBox.TabIndex = 34
        '
        'MemberNoTextBox
        '
        Me.MemberNoTextBox.BackColor = System.Drawing.Color.Linen
        Me.MemberNoTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemberNoTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.MemberNoTextBox.Location = New System.Drawing.Point(32, 68)
        Me.MemberNoTextBox.Name = "MemberNoTextBox"
        Me.MemberNoTextBox.ReadOnly = True
        Me.MemberNoTextBox.Size = New System.Drawing.Size(71, 25)
        Me.MemberNoTextBox.TabIndex = 33
        Me.MemberNoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HiddenDistanceTextBox
        '
        Me.HiddenDistanceTextBox.Location = New System.Drawing.Point(45, 385)
        Me.HiddenDistanceTextBox.Name = "HiddenDistanceTextBox"
        Me.HiddenDistanceTextBox.Size = New System.Drawing.Size(101, 20)
        Me.HiddenDistanceTextBox.TabIndex = 44
        '
        'AddEclockToRaceButton
        '
        Me.AddEclockToRaceButton.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.AddEclockToRaceButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddEclockToRaceButton.Location = New System.Drawing.Point(429, 639)
        Me.AddEclockToRaceButton.Name = "AddEclockToRaceButton"
        Me.AddEclockToRaceButton.Size = New System.Drawing.Size(155, 30)
        Me.AddEclockToRaceButton.TabIndex = 45
        Me.AddEclockToRaceButton.Text = "Add To Race"
        Me.AddEclockToRaceButton.UseVisualStyleBackColor = False
        '
        'DeleteBirdButton
        '
        Me.DeleteBirdButton.BackColor = System.Drawing.Color.LightCoral
        Me.DeleteBirdButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteBirdButton.Location = New System.Drawing.Point(92, 639)
        Me.DeleteBirdButton.Name = "DeleteBirdButton"
        Me.DeleteBirdButton.Size = New System.Drawing.Size(155, 30)
        Me.DeleteBirdButton.TabIndex = 47
        Me.DeleteBirdButton.Text = "Delete Selected Bird"
        Me.DeleteBirdButton.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(772, 639)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 30)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "Cancel and Exit"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(624, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(173, 16)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "Pigeonclock at Evaluation"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Location = New System.Drawing.Point(624, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 16)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Masterclock at Evaluation"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(624, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 16)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "Fancier Name"
        '
        'Text_PigeonClockTime
        '
        Me.Text_PigeonClockTime.BackColor = System.Drawing.Color.Linen
        Me.Text_PigeonClockTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_PigeonClockTime.ForeColor = System.Drawing.Color.Maroon
        Me.Text_PigeonClockTime.Location = New System.Drawing.Point(799, 94)
        Me.Text_PigeonClockTime.Name = "Text_PigeonClockTime"
        Me.Text_PigeonClockTime.ReadOnly = True
        Me.Text_PigeonClockTime.Size = New System.Drawing.Size(180, 22)
        Me.Text_PigeonClockTime.TabIndex = 51
        '
        'Text_Masterclocktime
        '
        Me.Text_Masterclocktime.BackColor = System.Drawing.Color.Linen
        Me.Text_Masterclocktime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Masterclocktime.ForeColor = System.Drawing.Color.Maroon
        Me.Text_Masterclocktime.Location = New System.Drawing.Point(799, 69)
        Me.Text_Masterclocktime.Name = "Text_Masterclocktime"
        Me.Text_Masterclocktime.ReadOnly = True
        Me.Text_Masterclocktime.Size = New System.Drawing.Size(180, 22)
        Me.Text_Masterclocktime.TabIndex = 50
        '
        'Text_Fanciername
        '
        Me.Text_Fanciername.BackColor = System.Drawing.Color.Linen
        Me.Text_Fanciername.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Fanciername.ForeColor = System.Drawing.Color.Maroon
        Me.Text_Fanciername.Location = New System.Drawing.Point(799, 32)
        Me.Text_Fanciername.Name = "Text_Fanciername"
        Me.Text_Fanciername.ReadOnly = True
        Me.Text_Fanciername.Size = New System.Drawing.Size(180, 22)
        Me.Text_Fanciername.TabIndex = 48
        '
        'ElectronicClocksDataGridView
        '
        Me.ElectronicClocksDataGridView.AllowUserToAddRows = False
        Me.ElectronicClocksDataGridView.AllowUserToDeleteRows = False
        Me.ElectronicClocksDataGridView.AllowUserToResizeColumns = False
        Me.ElectronicClocksDataGridView.AllowUserToResizeRows = False
        Me.ElectronicClocksDataGridView.AutoGenerateColumns = False
        Me.ElectronicClocksDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ElectronicClocksDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ElectronicClocksDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ElectronicClocksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.FedNom, Me.FedR1, Me.FedR2, Me.FedR5, Me.FedR10, Me.FedR20, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewCheckBoxColumn20, Me.DataGridViewCheckBoxColumn21})
        Me.ElectronicClocksDataGridView.DataSource = Me.ElectronicClocksBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ElectronicClocksDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.ElectronicClocksDataGridView.Location = New System.Drawing.Point(32, 169)
        Me.ElectronicClocksDataGridView.MultiSelect = False
        Me.ElectronicClocksDataGridView.Name = "ElectronicClocksDataGridView"
        Me.ElectronicClocksDataGridView.RowHeadersVisible = False
        Me.ElectronicClocksDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ElectronicClocksDataGridView.Size = New System.Drawing.Size(947, 464)
        Me.ElectronicClocksDataGridView.TabIndex = 56
        '
        'FedNom
        '
        Me.FedNom.DataPropertyName = "FedNom"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle3.NullValue = False
        Me.FedNom.DefaultCellStyle = DataGridViewCellStyle3
        Me.FedNom.HeaderText = "Nom"
        Me.FedNom.Name = "FedNom"
        Me.FedNom.Width = 35
        '
        'FedR1
        '
        Me.FedR1.DataPropertyName = "FedR1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle4.NullValue = False
        Me.FedR1.DefaultCellStyle = DataGridViewCellStyle4
        Me.FedR1.HeaderText = "R1"
        Me.FedR1.Name = "FedR1"
        Me.FedR1.Width = 35
        '
        'FedR2
        '
        Me.FedR2.DataPropertyName = "FedR2"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle5.NullValue = False
        Me.FedR2.DefaultCellStyle = DataGridViewCellStyle5
        Me.FedR2.HeaderText = "R2"
        Me.FedR2.Name = "FedR2"
        Me.FedR2.Width = 35
        '
        'FedR5
        '
        Me.FedR5.DataPropertyName = "FedR5"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle6.NullValue = False
        Me.FedR5.DefaultCellStyle = DataGridViewCellStyle6
        Me.FedR5.HeaderText = "R5"
        Me.FedR5.Name = "FedR5"
        Me.FedR5.Width = 35
        '
        'FedR10
        '
        Me.FedR10.DataPropertyName = "FedR10"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle7.NullValue = False
        Me.FedR10.DefaultCellStyle = DataGridViewCellStyle7
        Me.FedR10.HeaderText = "R10"
        Me.FedR10.Name = "FedR10"
        Me.FedR10.Width = 35
        '
        'FedR20
        '
        Me.FedR20.DataPropertyName = "FedR20"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle8.NullValue = False
        Me.FedR20.DefaultCellStyle = DataGridViewCellStyle8
        Me.FedR20.HeaderText = "R20"
        Me.FedR20.Name = "FedR20"
        Me.FedR20.Width = 35
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RingNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "RingNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Letters"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Letters"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 55
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Year"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Yr"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Colour"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Colour"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Sex"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Sx"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 27
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ClockDateTime"
        DataGridViewCellStyle9.Format = "T"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn6.HeaderText = "ClockTime"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "ClubNom"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle10.NullValue = False
        Me.DataGridViewCheckBoxColumn1.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Nom"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 35
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "ClubR1"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle11.NullValue = False
        Me.DataGridViewCheckBoxColumn2.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewCheckBoxColumn2.HeaderText = "R1"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 35
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "ClubR2"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle12.NullValue = False
        Me.DataGridViewCheckBoxColumn3.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewCheckBoxColumn3.HeaderText = "R2"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Width = 35
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "ClubR5"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle13.NullValue = False
        Me.DataGridViewCheckBoxColumn4.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewCheckBoxColumn4.HeaderText = "R5"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.Width = 35
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "ClubR10"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle14.NullValue = False
        Me.DataGridViewCheckBoxColumn5.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewCheckBoxColumn5.HeaderText = "R10"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ToolTipText = "test"
        Me.DataGridViewCheckBoxColumn5.Width = 35
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "ClubR20"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle15.NullValue = False
        Me.DataGridViewCheckBoxColumn6.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewCheckBoxColumn6.HeaderText = "R20"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.Width = 35
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "ClubSpecial"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.Goldenrod
        DataGridViewCellStyle16.NullValue = False
        Me.DataGridViewCheckBoxColumn23.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewCheckBoxColumn23.HeaderText = "Club Sp"
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        Me.DataGridViewCheckBoxColumn23.Width = 52
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "Special1"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.SandyBrown
        DataGridViewCellStyle17.NullValue = False
        Me.DataGridViewCheckBoxColumn19.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewCheckBoxColumn19.HeaderText = "Special 1"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        Me.DataGridViewCheckBoxColumn19.Width = 95
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "Special2"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.SandyBrown
        DataGridViewCellStyle18.NullValue = False
        Me.DataGridViewCheckBoxColumn20.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewCheckBoxColumn20.HeaderText = "Special 2"
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        Me.DataGridViewCheckBoxColumn20.Width = 95
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "Special3"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.SandyBrown
        DataGridViewCellStyle19.NullValue = False
        Me.DataGridViewCheckBoxColumn21.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewCheckBoxColumn21.HeaderText = "Special 3"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        Me.DataGridViewCheckBoxColumn21.Width = 95
        '
        'ElectronicClocksBindingSource
        '
        Me.ElectronicClocksBindingSource.DataMember = "ElectronicClocks"
        Me.ElectronicClocksBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.RaceResultsTableAdapter = Me.RaceResultsTableAdapter
        Me.TableAdapterManager.SchemesTableAdapter = Nothing
        Me.TableAdapterManager.UnionInfoTableAdapter = Me.UnionInfoTableAdapter
        Me.TableAdapterManager.UpdateOrder = VelriRel.DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RaceProgramTableAdapter
        '
        Me.RaceProgramTableAdapter.ClearBeforeFill = True
        '
        'RaceResultsTableAdapter
        '
        Me.RaceResultsTableAdapter.ClearBeforeFill = True
        '
        'RaceResultsBindingSource
        '
        Me.RaceResultsBindingSource.DataMember = "RaceResults"
        Me.RaceResultsBindingSource.DataSource = Me.DataSet1
        '
        'RaceProgramBindingSource
        '
        Me.RaceProgramBindingSource.DataMember = "RaceProgram"
        Me.RaceProgramBindingSource.DataSource = Me.DataSet1
        '
        'NewTOpigeonClockTimesBindingSource
        '
        Me.NewTOpigeonClockTimesBindingSource.DataMember = "NewTOpigeonClockTimes"
        Me.NewTOpigeonClockTimesBindingSource.DataSource = Me.DataSet1
        '
        'BenzingLiveData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1012, 678)
        Me.Controls.Add(Me.ElectronicClocksDataGridView)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Text_PigeonClockTime)
        Me.Controls.Add(Me.Text_Masterclocktime)
        Me.Controls.Add(Me.Text_Fanciername)
        Me.Controls.Add(Me.AddEclockToRaceButton)
        Me.Controls.Add(Me.DeleteBirdButton)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ClocDateTextBox)
        Me.Controls.Add(Me.RaceNumberTextBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.VariationTextBox)
        Me.Controls.Add(Me.LoftNameTextBox)
        Me.Controls.Add(Me.MemberNoTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HiddenDistanceTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BenzingLiveData"
        Me.Text = "Benzing Live Data"
        CType(Me.ElectronicClocksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElectronicClocksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnionInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewTOpigeonClockTimesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ClocDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RaceNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents VariationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoftNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemberNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HiddenDistanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddEclockToRaceButton As System.Windows.Forms.Button
    Friend WithEvents DeleteBirdButton As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Text_PigeonClockTime As System.Windows.Forms.TextBox
    Friend WithEvents Text_Masterclocktime As System.Windows.Forms.TextBox
    Friend WithEvents Text_Fanciername As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataSet1 As VelriRel.DataSet1
    Friend WithEvents ElectronicClocksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnionInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnionInfoTableAdapter As VelriRel.DataSet1TableAdapters.UnionInfoTableAdapter
    Friend WithEvents TableAdapterManager As VelriRel.DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents RaceResultsTableAdapter As VelriRel.DataSet1TableAdapters.RaceResultsTableAdapter
    Friend WithEvents RaceResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RaceProgramTableAdapter As VelriRel.DataSet1TableAdapters.RaceProgramTableAdapter
    Friend WithEvents RaceProgramBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ElectronicClocksDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FedNom As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FedR1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FedR2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FedR5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FedR10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FedR20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NewTOpigeonClockTimesBindingSource As System.Windows.Forms.BindingSource
End Class
