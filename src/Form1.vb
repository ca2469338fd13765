''' <summary>
''' Converts aviation units in four independent groups of text boxes: heights in feet, meters,
''' hectometers, flight levels and angels; distances in nautical miles, kilometers and statute
''' miles; speeds in knots, Mach and km/h; pressures in mmHg, inHg and millibars. Typing in one box
''' makes its TextChanged handler parse that box and write rounded conversions into the other boxes
''' of its group. The only shared state is the controls' text, and the focus check in each handler
''' keeps those writes from cascading. Clear buttons empty a group, a timer and a label show the
''' time and date, and menu items load text files from the program folder into Form2.
''' </summary>
Public Class Form1

    'Clear buttons
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each emptied box raises TextChanged, but its handler exits at the focus check when the
        ' clicked button holds focus, so the other boxes are not refilled with 0.
        mag_feet.Text = ""
        mag_meter.Text = ""
        mag_hecto.Text = ""
        mag_flightlevel.Text = ""
        mag_angel.Text = ""
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Empties the distance group under the same focus rule as the height group's clear button.
        tav_miles.Text = ""
        tav_km.Text = ""
        tav_statute.Text = ""
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Empties the speed group.
        seb_knots.Text = ""
        seb_mach.Text = ""
        seb_kmh.Text = ""
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Empties the pressure group.
        nyom_hgmm.Text = ""
        nyom_hginch.Text = ""
        nyom_millibar.Text = ""
    End Sub


    'Magasság slim calculations
    Private Sub mag_feet_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mag_feet.TextChanged
        Dim feets As Double
        ' Val reads only the leading number and takes only "." as the decimal point, so the locale's
        ' decimal separator, which CStr writes below, becomes "." first. So "12abc" gives 12, and
        ' empty or non-numeric text gives 0, which then shows as 0 in every other box.
        feets = Val(mag_feet.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        ' Writing into the sibling boxes below raises their TextChanged too. Those boxes are not
        ' focused, so their handlers stop here instead of converting back and overwriting the box
        ' being typed in.
        If mag_feet.Focused = False Then Exit Sub
        ' The value decides how many decimals the small units get, so a small height does not
        ' round to zero. With 5 ft, hectometers are 0.01524, kept as 0.0152 at four decimals, and
        ' angels are 0.005. Negative input also falls into this branch.
        If feets < 10 Then
            Dim meters, hectometers, flightlevels, angels As Double
            ' Feet to meters divides by 3.28084, so 5000 ft gives 1524 m.
            meters = Math.Round(feets / 3.28084, 2)
            hectometers = Math.Round(feets / 328.084, 4)
            flightlevels = Math.Round(feets / 100, 2)
            angels = Math.Round(feets / 1000, 4)
            mag_meter.Text = CStr(meters)
            mag_hecto.Text = CStr(hectometers)
            mag_flightlevel.Text = CStr(flightlevels)
            mag_angel.Text = CStr(angels)
        ElseIf feets < 100 Then
            Dim meters, hectometers, flightlevels, angels As Double
            meters = Math.Round(feets / 3.28084, 2)
            hectometers = Math.Round(feets / 328.084, 3)
            flightlevels = Math.Round(feets / 100, 2)
            angels = Math.Round(feets / 1000, 3)
            mag_meter.Text = CStr(meters)
            mag_hecto.Text = CStr(hectometers)
            mag_flightlevel.Text = CStr(flightlevels)
            mag_angel.Text = CStr(angels)
        Else
            Dim meters, hectometers, flightlevels, angels As Double
            meters = Math.Round(feets / 3.28084, 2)
            hectometers = Math.Round(feets / 328.084, 2)
            flightlevels = Math.Round(feets / 100, 2)
            angels = Math.Round(feets / 1000, 2)
            mag_meter.Text = CStr(meters)
            mag_hecto.Text = CStr(hectometers)
            mag_flightlevel.Text = CStr(flightlevels)
            mag_angel.Text = CStr(angels)
        End If
    End Sub
    Private Sub mag_meter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mag_meter.TextChanged
        Dim meters As Double
        meters = Val(mag_meter.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        ' This is the same focus guard as in mag_feet_TextChanged, and it stops the feet handler's
        ' writes from bouncing back here.
        If mag_meter.Focused = False Then Exit Sub
        ' Only the angels precision changes between the tiers here, while hectometers stay at two
        ' decimals throughout. For example, 5 m gives 16.4 ft, flight level 0.16 and 0.0164
        ' angels.
        If meters < 10 Then
            Dim feets, hectometers, flightlevels, angels As Double
            feets = Math.Round(meters / 0.3048, 2)
            hectometers = Math.Round(meters * 0.01, 2)
            flightlevels = Math.Round(meters / 0.3048 / 100, 2)
            ' Angels are reached through feet by dividing meters by 0.3048 and then by 1000.
            angels = Math.Round(meters / 0.3048 / 1000, 4)
            mag_feet.Text = CStr(feets)
            mag_hecto.Text = CStr(hectometers)
            mag_flightlevel.Text = CStr(flightlevels)
            mag_angel.Text = CStr(angels)
        ElseIf meters < 100 Then
            Dim feets, hectometers, flightlevels, angels As Double
            feets = Math.Round(meters / 0.3048, 2)
            hectometers = Math.Round(meters * 0.01, 2)
            flightlevels = Math.Round(meters / 0.3048 / 100, 2)
            angels = Math.Round(meters / 0.3048 / 1000, 3)
            mag_feet.Text = CStr(feets)
            mag_hecto.Text = CStr(hectometers)
            mag_flightlevel.Text = CStr(flightlevels)
            mag_angel.Text = CStr(angels)
        Else
            Dim feets, hectometers, flightlevels, angels As Double
            feets = Math.Round(meters / 0.3048, 2)
            hectometers = Math.Round(meters * 0.01, 2)
            flightlevels = Math.Round(meters / 0.3048 / 100, 2)
            angels = Math.Round(meters / 0.3048 / 1000, 2)
            mag_feet.Text = CStr(feets)
            mag_hecto.Text = CStr(hectometers)
            mag_flightlevel.Text = CStr(flightlevels)
            mag_angel.Text = CStr(angels)
        End If
    End Sub
    Private Sub mag_hecto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mag_hecto.TextChanged
        Dim hectometers As Double
        hectometers = Val(mag_hecto.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If mag_hecto.Focused = False Then Exit Sub
        Dim feets, meters, flightlevels, angels As Double
        ' No tiers here, so every result has two decimals. Dividing by 0.003048 turns hectometers
        ' into feet, and 1 hm gives 328.08 ft, 100 m, flight level 3.28 and 0.33 angels.
        feets = Math.Round(hectometers / 0.003048, 2)
        meters = Math.Round(hectometers / 0.01, 2)
        flightlevels = Math.Round(hectometers / 0.003048 / 100, 2)
        angels = Math.Round(hectometers / 0.003048 / 1000, 2)
        mag_feet.Text = CStr(feets)
        mag_meter.Text = CStr(meters)
        mag_flightlevel.Text = CStr(flightlevels)
        mag_angel.Text = CStr(angels)
    End Sub
    Private Sub mag_flightlevel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mag_flightlevel.TextChanged
        Dim flightlevels As Double
        flightlevels = Val(mag_flightlevel.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If mag_flightlevel.Focused = False Then Exit Sub
        Dim feets, meters, hectometers, angels As Double
        ' Dividing by 0.01 multiplies the flight level by 100 to get feet, and the other units are
        ' derived from that feet value. Flight level 350 gives 35000 ft, 10668 m, 106.68 hm and 35
        ' angels.
        feets = Math.Round(flightlevels / 0.01, 2)
        meters = Math.Round(flightlevels / 0.01 / 3.28084, 2)
        hectometers = Math.Round(flightlevels / 0.01 / 328.084, 2)
        angels = Math.Round(flightlevels / 0.01 / 1000, 2)
        mag_feet.Text = CStr(feets)
        mag_meter.Text = CStr(meters)
        mag_hecto.Text = CStr(hectometers)
        mag_angel.Text = CStr(angels)
    End Sub
    Private Sub mag_angel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mag_angel.TextChanged
        Dim angels As Double
        angels = Val(mag_angel.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If mag_angel.Focused = False Then Exit Sub
        Dim feets, meters, hectometers, flightlevels As Double
        ' Dividing by 0.001 turns angels into feet, so 3 angels give 3000 ft, 914.4 m and 9.14 hm.
        feets = Math.Round(angels / 0.001, 2)
        meters = Math.Round(angels / 0.001 / 3.28084, 2)
        hectometers = Math.Round(angels / 0.001 / 328.084, 2)
        ' The flight level comes straight from angels times 10, so 3 angels give 30.
        flightlevels = Math.Round(angels * 10, 2)
        mag_feet.Text = CStr(feets)
        mag_meter.Text = CStr(meters)
        mag_hecto.Text = CStr(hectometers)
        mag_flightlevel.Text = CStr(flightlevels)
    End Sub

    'Távolság Slim calculations
    Private Sub tav_miles_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tav_miles.TextChanged
        Dim miles As Double
        miles = Val(tav_miles.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If tav_miles.Focused = False Then Exit Sub
        Dim km, statute As Double
        ' Kilometers come from dividing by 0.5399, so 10 gives 18.52 km and 11.51 statute.
        km = Math.Round(miles / 0.5399, 2)
        statute = Math.Round(miles * 1.150779, 2)
        tav_km.Text = CStr(km)
        tav_statute.Text = CStr(statute)
    End Sub
    Private Sub tav_km_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tav_km.TextChanged
        Dim km As Double
        km = Val(tav_km.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If tav_km.Focused = False Then Exit Sub
        Dim miles, statute As Double
        ' Dividing by 1.852 gives the miles box and dividing by 1.609344 gives the statute box, so
        ' 10 km shows 5.4 and 6.21.
        miles = Math.Round(km / 1.852, 2)
        statute = Math.Round(km / 1.609344, 2)
        tav_miles.Text = CStr(miles)
        tav_statute.Text = CStr(statute)
    End Sub
    Private Sub tav_statute_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tav_statute.TextChanged
        Dim statute As Double
        statute = Val(tav_statute.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If tav_statute.Focused = False Then Exit Sub
        Dim miles, km As Double
        ' Multiplying gives both results, so 10 statute shows 8.69 miles and 16.09 km.
        miles = Math.Round(statute * 0.868976, 2)
        km = Math.Round(statute * 1.609344, 2)
        tav_miles.Text = CStr(miles)
        tav_km.Text = CStr(km)
    End Sub

    'Sebességi slim calculations
    Private Sub seb_knots_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seb_knots.TextChanged
        Dim knots As Double
        knots = Val(seb_knots.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If seb_knots.Focused = False Then Exit Sub
        ' Only Mach is tiered, because it stays small for ordinary speeds. 5 knots gives 0.0076 at
        ' four decimals, 50 knots gives 0.076 at three and 500 knots gives 0.76, while km/h always
        ' keeps two decimals, so 500 knots gives 926.1.
        If knots < 10 Then
            Dim mach, kmh As Double
            mach = Math.Round(knots / 661.477, 4)
            kmh = Math.Round(knots / 0.5399, 2)
            seb_mach.Text = CStr(mach)
            seb_kmh.Text = CStr(kmh)
        ElseIf knots < 100 Then
            Dim mach, kmh As Double
            mach = Math.Round(knots / 661.477, 3)
            kmh = Math.Round(knots / 0.5399, 2)
            seb_mach.Text = CStr(mach)
            seb_kmh.Text = CStr(kmh)
        Else
            Dim mach, kmh As Double
            mach = Math.Round(knots / 661.477, 2)
            kmh = Math.Round(knots / 0.5399, 2)
            seb_mach.Text = CStr(mach)
            seb_kmh.Text = CStr(kmh)
        End If
    End Sub
    Private Sub seb_mach_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seb_mach.TextChanged
        Dim mach As Double
        mach = Val(seb_mach.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If seb_mach.Focused = False Then Exit Sub
        Dim knots, kmh As Double
        ' No tiers here, so Mach 1 shows 661.48 knots and 1225.06 km/h.
        knots = Math.Round(mach * 661.4778, 2)
        kmh = Math.Round(mach * 1225.0558, 2)
        seb_knots.Text = CStr(knots)
        seb_kmh.Text = CStr(kmh)
    End Sub
    Private Sub seb_kmh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seb_kmh.TextChanged
        Dim kmh As Double
        kmh = Val(seb_kmh.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If seb_kmh.Focused = False Then Exit Sub
        ' Mach is tiered by the km/h value as in the knots handler. 5 km/h gives 0.0041, 50 km/h
        ' gives 0.041 and 1000 km/h gives 0.82 Mach with 539.9 knots.
        If kmh < 10 Then
            Dim knots, mach As Double
            mach = Math.Round(kmh * 0.000816, 4)
            knots = Math.Round(kmh * 0.5399, 2)
            seb_knots.Text = CStr(knots)
            seb_mach.Text = CStr(mach)
        ElseIf kmh < 100 Then
            Dim knots, mach As Double
            mach = Math.Round(kmh * 0.000816, 3)
            knots = Math.Round(kmh * 0.5399, 2)
            seb_knots.Text = CStr(knots)
            seb_mach.Text = CStr(mach)
        Else
            Dim knots, mach As Double
            mach = Math.Round(kmh * 0.000816, 2)
            knots = Math.Round(kmh * 0.5399, 2)
            seb_knots.Text = CStr(knots)
            seb_mach.Text = CStr(mach)
        End If
    End Sub

    'Nyomás slim calculations
    Private Sub nyom_hgmm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nyom_hgmm.TextChanged
        Dim hgmm As Double
        hgmm = Val(nyom_hgmm.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If nyom_hgmm.Focused = False Then Exit Sub
        Dim hginch, millibar As Double
        ' For example, 760 mmHg gives 29.92 inHg and 1013.23 millibars.
        hginch = Math.Round(hgmm * 0.03937, 2)
        millibar = Math.Round(hgmm * 1.3332, 2)
        nyom_hginch.Text = CStr(hginch)
        nyom_millibar.Text = CStr(millibar)
    End Sub
    Private Sub nyom_hginch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nyom_hginch.TextChanged
        Dim hginch As Double
        hginch = Val(nyom_hginch.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If nyom_hginch.Focused = False Then Exit Sub
        Dim hgmm, millibar As Double
        ' For example, 29.92 inHg gives 759.97 mmHg and 1013.19 millibars.
        hgmm = Math.Round(hginch * 25.4, 2)
        millibar = Math.Round(hginch * 33.86328, 2)
        nyom_hgmm.Text = CStr(hgmm)
        nyom_millibar.Text = CStr(millibar)
    End Sub
    Private Sub nyom_millibar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nyom_millibar.TextChanged
        Dim millibar As Double
        millibar = Val(nyom_millibar.Text.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        If nyom_millibar.Focused = False Then Exit Sub
        Dim hgmm, hginch As Double
        ' For example, 1013.25 millibars gives 760.01 mmHg and 29.92 inHg.
        hgmm = Math.Round(millibar * 0.750075, 2)
        hginch = Math.Round(millibar * 0.02953, 2)
        nyom_hgmm.Text = CStr(hgmm)
        nyom_hginch.Text = CStr(hginch)
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick rewrites the label with the current local time in the culture's long time
        ' format.
        Label2.Text = My.Computer.Clock.LocalTime.ToLongTimeString
    End Sub

    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        ' Any change to this label's text is replaced with today's date, and CStr of a Date with
        ' no time part yields only the date in the current culture.
        Label1.Text = CStr(Date.Today)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closes this form through the menu.
        Me.Close()
    End Sub

    Private Sub CreditsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditsToolStripMenuItem.Click
        ' Form2 is the default instance, so repeated clicks reuse the same window while it stays
        ' open and replace its text. The file is read from the program's own folder, and a missing
        ' one is named in Form2, which is already showing.
        Form2.Show()
        ' The text is built line by line, with a line break added after each line, so the result
        ' ends with a trailing break and an empty file leaves the box empty.
        Dim all_string As String = ""
        Dim row As String = ""
        Dim objReader As System.IO.StreamReader
        Try
            ' Only a missing file is caught, so any other exception from opening the file leaves
            ' this handler.
            objReader = My.Computer.FileSystem.OpenTextFileReader(IO.Path.Combine(My.Application.Info.DirectoryPath, "credits.txt"))
        Catch ex As IO.FileNotFoundException
            Form2.TextBox1.Text = ex.Message
            Exit Sub
        End Try
        Do While objReader.EndOfStream = False
            row = objReader.ReadLine()
            all_string = all_string + row + ControlChars.NewLine
        Loop
        Form2.TextBox1.Text = all_string
        ' The reader is closed after the whole file has been read and shown.
        objReader.Close()
    End Sub

    Private Sub LinksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinksToolStripMenuItem.Click
        ' Shows links.txt in Form2 in the same way as the credits item.
        Form2.Show()
        Dim all_string As String = ""
        Dim row As String = ""
        Dim objReader As System.IO.StreamReader
        Try
            objReader = My.Computer.FileSystem.OpenTextFileReader(IO.Path.Combine(My.Application.Info.DirectoryPath, "links.txt"))
        Catch ex As IO.FileNotFoundException
            Form2.TextBox1.Text = ex.Message
            Exit Sub
        End Try
        Do While objReader.EndOfStream = False
            row = objReader.ReadLine()
            all_string = all_string + row + ControlChars.NewLine
        Loop
        Form2.TextBox1.Text = all_string
        objReader.Close()
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        ' Shows license.txt in Form2 in the same way as the credits item.
        Form2.Show()
        Dim all_string As String = ""
        Dim row As String = ""
        Dim objReader As System.IO.StreamReader
        Try
            objReader = My.Computer.FileSystem.OpenTextFileReader(IO.Path.Combine(My.Application.Info.DirectoryPath, "license.txt"))
        Catch ex As IO.FileNotFoundException
            Form2.TextBox1.Text = ex.Message
            Exit Sub
        End Try
        Do While objReader.EndOfStream = False
            row = objReader.ReadLine()
            all_string = all_string + row + ControlChars.NewLine
        Loop
        Form2.TextBox1.Text = all_string
        objReader.Close()
    End Sub

    Private Sub ReadMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadMeToolStripMenuItem.Click
        ' Shows readme.txt in Form2 in the same way as the credits item.
        Form2.Show()
        Dim all_string As String = ""
        Dim row As String = ""
        Dim objReader As System.IO.StreamReader
        Try
            objReader = My.Computer.FileSystem.OpenTextFileReader(IO.Path.Combine(My.Application.Info.DirectoryPath, "readme.txt"))
        Catch ex As IO.FileNotFoundException
            Form2.TextBox1.Text = ex.Message
            Exit Sub
        End Try
        Do While objReader.EndOfStream = False
            row = objReader.ReadLine()
            all_string = all_string + row + ControlChars.NewLine
        Loop
        Form2.TextBox1.Text = all_string
        objReader.Close()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' Shows about.txt in Form2 in the same way as the credits item.
        Form2.Show()
        Dim all_string As String = ""
        Dim row As String = ""
        Dim objReader As System.IO.StreamReader
        Try
            objReader = My.Computer.FileSystem.OpenTextFileReader(IO.Path.Combine(My.Application.Info.DirectoryPath, "about.txt"))
        Catch ex As IO.FileNotFoundException
            Form2.TextBox1.Text = ex.Message
            Exit Sub
        End Try
        Do While objReader.EndOfStream = False
            row = objReader.ReadLine()
            all_string = all_string + row + ControlChars.NewLine
        Loop
        Form2.TextBox1.Text = all_string
        objReader.Close()
    End Sub
End Class
