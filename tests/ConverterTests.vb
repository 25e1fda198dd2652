''' <summary>The Co-ordinate Format Converter.</summary>
Module ConverterTests
    Function Converter() As VelriRel.CoordinateConverter
        Dim main = Start()
        ' Two clicks must give two converter windows; Child then works on the newer one.
        main.CoordinateConverterToolStripMenuItem.PerformClick()
        main.CoordinateConverterToolStripMenuItem.PerformClick()
        Pump()
        Expect(main.MdiChildren.OfType(Of VelriRel.CoordinateConverter).Count = 2, "two converters open at once")
        Return Child(Of VelriRel.CoordinateConverter)(main)
    End Function

    Sub Enter(ByVal cc As VelriRel.CoordinateConverter, ByVal lat As String, ByVal lng As String)
        ' Each part is split on single spaces, so a double space yields an empty minutes field.
        Dim l = lat.Split(" "c), g = lng.Split(" "c)
        cc.LatDegreesTextBox.Text = l(0) : cc.LatMinutesTextBox.Text = l(1) : cc.LatSecondsTextBox.Text = l(2) : cc.LatComboBox.Text = l(3)
        cc.LongDegreesTextBox.Text = g(0) : cc.LongMinutesTextBox.Text = g(1) : cc.LongSecondsTextBox.Text = g(2) : cc.LongComboBox.Text = g(3)
        cc.ConvertButton.PerformClick()
    End Sub

    Public Sub Test_ConvertsToDecimalDegrees()
        Dim cc = Converter()
        Enter(cc, "26 12 30 S", "28 2 15 E")
        ' 26 + 12/60 + 30/3600 = 26.208333, negative for S; 28 + 2/60 + 15/3600 = 28.0375.
        Expect(cc.LatitudeTextBox.Text = "-26.208333" And cc.LongitudeTextBox.Text = "28.0375", "-26.208333 and 28.0375, got " & cc.LatitudeTextBox.Text & " " & cc.LongitudeTextBox.Text)
        Enter(cc, "10 0 0 N", "5 30 0 W")
        Expect(cc.LatitudeTextBox.Text = "10" And cc.LongitudeTextBox.Text = "-5.5", "north positive and west negative")
    End Sub

    Public Sub Test_EmptyOrOutOfRangeFieldIsRefused()
        Dim cc = Converter()
        ' The cases are minutes of 60, seconds of 60, empty minutes, a latitude past 90 and a
        ' longitude past 180. All must give the same message and no output.
        For Each bad In {"26 60 0 S,28 2 15 E", "26 12 60 S,28 2 15 E", "26  30 S,28 2 15 E", "90 30 0 N,28 2 15 E", "26 12 30 S,180 59 59 E"}
            ' Cleared for each case so that ExpectSaid checks only that case's message.
            Said.Clear()
            Enter(cc, bad.Split(","c)(0), bad.Split(","c)(1))
            ExpectSaid("Minutes and Seconds below 60")
            Expect(cc.LatitudeTextBox.Text = "" And cc.LongitudeTextBox.Text = "", "no value for " & bad)
        Next
    End Sub
End Module
