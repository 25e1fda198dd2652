''' <summary>
''' Turns degrees, minutes, seconds and hemisphere into the decimal degrees that Members and
''' RacePoints hold, minus for south and west.
''' </summary>
Public Class CoordinateConverter

    Private Sub CoordinateConverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LatComboBox.SelectedIndex = 0
        LongComboBox.SelectedIndex = 0
    End Sub

    Private Sub ConvertButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertButton.Click
        LatitudeTextBox.Clear()
        LongitudeTextBox.Clear()
        Dim Lat As Object = ToDecimalDegrees(LatDegreesTextBox.Text, LatMinutesTextBox.Text, LatSecondsTextBox.Text, 90, LatComboBox.Text = "S")
        Dim Lng As Object = ToDecimalDegrees(LongDegreesTextBox.Text, LongMinutesTextBox.Text, LongSecondsTextBox.Text, 180, LongComboBox.Text = "W")
        If Lat Is Nothing Or Lng Is Nothing Then
            MsgBox("Degrees, Minutes and Seconds must all be entered, Minutes and Seconds below 60 !", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        LatitudeTextBox.Text = CStr(Lat)
        LongitudeTextBox.Text = CStr(Lng)
    End Sub

    ''' <summary>
    ''' Returns Nothing for an empty or non-numeric field, a total past the limit, or minutes or
    ''' seconds of 60 or more.
    ''' </summary>
    Private Function ToDecimalDegrees(ByVal Degrees As String, ByVal Minutes As String, ByVal Seconds As String, ByVal Limit As Integer, ByVal Negative As Boolean) As Object
        If Not (IsNumeric(Degrees) And IsNumeric(Minutes) And IsNumeric(Seconds)) Then Return Nothing
        Dim D As Decimal = CDec(Degrees), M As Decimal = CDec(Minutes), S As Decimal = CDec(Seconds)
        If D < 0 Or D + M / 60 + S / 3600 > Limit Or M < 0 Or M >= 60 Or S < 0 Or S >= 60 Then Return Nothing
        Dim Result As Decimal = Math.Round(D + M / 60 + S / 3600, 6)
        If Negative Then Result = -Result
        Return CDbl(Result)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
