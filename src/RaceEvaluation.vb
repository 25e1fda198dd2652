' A Windows Forms window whose controls, grid columns and binding source are held in the fields
' below, alongside a DataSet created with the form. The constructor builds the controls first and
' then adjusts the first data binding of nine text boxes so that formatted times round-trip and
' day-only boxes never push values back. Dispose releases the component container before handing
' off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RaceEvaluation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields let handlers in this class attach through Handles clauses, and
    ''' assigning a new control to one moves those handlers to it.
    ''' </summary>
    Friend WithEvents FedR10CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FedR1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PleaseWaitPanel As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents InputModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents LoftNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirdClockDTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VelocityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VariationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RingNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LettersDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColourDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClubPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FedPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnionPoolsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Special1DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special2DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special3DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Special4DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ClubSpecialDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TopigeonClockBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' The field initializer runs before the constructor body, so the DataSet exists, though empty,
    ''' by the time InitializeComponent runs.
    ''' </summary>
    Public UnikonDS As DataSet = New DataSet

    ''' <summary>
    ''' InitializeComponent must come first, because the loop reads bindings that it creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Mono's Binding constructor drops formattingEnabled, so the date formats are switched on
        ' here; without them the times would lose their seconds. Mono validates every child on
        ' Close, and a day name ("ddd") cannot be read back into a date, so those boxes, which
        ' only show the day, write nothing back; else they would cancel the close.
        For Each box In New TextBox() {LiberatedDTTextBox, RingInDTTextBox, RingOutDtTextBox, ClocDateTextBox, DarkHoursTextBox, TextBox1, TextBox2, TextBox3, TextBox4}
            ' Only each box's first binding is changed, so every listed box needs at least one
            ' binding, or indexing throws.
            box.DataBindings(0).FormattingEnabled = True
            ' The format must equal "ddd" exactly; any other format, even one containing a day
            ' name, still writes back.
            If box.DataBindings(0).FormatString = "ddd" Then box.DataBindings(0).DataSourceUpdateMode = DataSourceUpdateMode.Never
        Next
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, managed components are left alone; components may also be
            ' Nothing if no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
