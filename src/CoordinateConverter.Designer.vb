<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CoordinateConverter
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.LatDegreesTextBox = New System.Windows.Forms.TextBox()
        Me.LatMinutesTextBox = New System.Windows.Forms.TextBox()
        Me.LatSecondsTextBox = New System.Windows.Forms.TextBox()
        Me.LatComboBox = New System.Windows.Forms.ComboBox()
        Me.LatitudeTextBox = New System.Windows.Forms.TextBox()
        Me.LongDegreesTextBox = New System.Windows.Forms.TextBox()
        Me.LongMinutesTextBox = New System.Windows.Forms.TextBox()
        Me.LongSecondsTextBox = New System.Windows.Forms.TextBox()
        Me.LongComboBox = New System.Windows.Forms.ComboBox()
        Me.LongitudeTextBox = New System.Windows.Forms.TextBox()
        Me.ConvertButton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1, Label2, Label3
        '
        Me.Label1.Location = New System.Drawing.Point(90, 10)
        Me.Label1.Size = New System.Drawing.Size(240, 16)
        Me.Label1.Text = "Deg        Min        Sec        N/S E/W"
        Me.Label2.Location = New System.Drawing.Point(10, 33)
        Me.Label2.Size = New System.Drawing.Size(75, 16)
        Me.Label2.Text = "Latitude"
        Me.Label3.Location = New System.Drawing.Point(10, 63)
        Me.Label3.Size = New System.Drawing.Size(75, 16)
        Me.Label3.Text = "Longitude"
        '
        'Latitude row
        '
        Me.LatDegreesTextBox.Location = New System.Drawing.Point(90, 30)
        Me.LatDegreesTextBox.Name = "LatDegreesTextBox"
        Me.LatDegreesTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LatMinutesTextBox.Location = New System.Drawing.Point(145, 30)
        Me.LatMinutesTextBox.Name = "LatMinutesTextBox"
        Me.LatMinutesTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LatSecondsTextBox.Location = New System.Drawing.Point(200, 30)
        Me.LatSecondsTextBox.Name = "LatSecondsTextBox"
        Me.LatSecondsTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LatComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LatComboBox.Items.AddRange(New Object() {"S", "N"})
        Me.LatComboBox.Location = New System.Drawing.Point(255, 30)
        Me.LatComboBox.Name = "LatComboBox"
        Me.LatComboBox.Size = New System.Drawing.Size(45, 21)
        Me.LatitudeTextBox.Location = New System.Drawing.Point(310, 30)
        Me.LatitudeTextBox.Name = "LatitudeTextBox"
        Me.LatitudeTextBox.ReadOnly = True
        Me.LatitudeTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Longitude row
        '
        Me.LongDegreesTextBox.Location = New System.Drawing.Point(90, 60)
        Me.LongDegreesTextBox.Name = "LongDegreesTextBox"
        Me.LongDegreesTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LongMinutesTextBox.Location = New System.Drawing.Point(145, 60)
        Me.LongMinutesTextBox.Name = "LongMinutesTextBox"
        Me.LongMinutesTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LongSecondsTextBox.Location = New System.Drawing.Point(200, 60)
        Me.LongSecondsTextBox.Name = "LongSecondsTextBox"
        Me.LongSecondsTextBox.Size = New System.Drawing.Size(50, 20)
        Me.LongComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LongComboBox.Items.AddRange(New Object() {"E", "W"})
        Me.LongComboBox.Location = New System.Drawing.Point(255, 60)
        Me.LongComboBox.Name = "LongComboBox"
        Me.LongComboBox.Size = New System.Drawing.Size(45, 21)
        Me.LongitudeTextBox.Location = New System.Drawing.Point(310, 60)
        Me.LongitudeTextBox.Name = "LongitudeTextBox"
        Me.LongitudeTextBox.ReadOnly = True
        Me.LongitudeTextBox.Size = New System.Drawing.Size(100, 20)
        '
        'ConvertButton, Button1
        '
        Me.ConvertButton.Location = New System.Drawing.Point(90, 95)
        Me.ConvertButton.Name = "ConvertButton"
        Me.ConvertButton.Size = New System.Drawing.Size(100, 25)
        Me.ConvertButton.Text = "Convert"
        Me.Button1.Location = New System.Drawing.Point(310, 95)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.Text = "Close"
        '
        'CoordinateConverter
        '
        Me.ClientSize = New System.Drawing.Size(425, 135)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.Label3, Me.LatDegreesTextBox, Me.LatMinutesTextBox, Me.LatSecondsTextBox, Me.LatComboBox, Me.LatitudeTextBox, Me.LongDegreesTextBox, Me.LongMinutesTextBox, Me.LongSecondsTextBox, Me.LongComboBox, Me.LongitudeTextBox, Me.ConvertButton, Me.Button1})
        Me.Name = "CoordinateConverter"
        Me.Text = "Co-ordinate Format Converter"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents LatDegreesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LatMinutesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LatSecondsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LatitudeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LongDegreesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LongMinutesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LongSecondsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LongComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LongitudeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
