' Runs Aviation tool through its own start (My.Application shows Form1) and tests what it does on the
' running form. Prints "N passed, N failed" and exits non-zero when a test fails.

Module Tests
    ''' <summary>
    ''' Counters that Check updates and Main reads once the application's message loop has ended.
    ''' </summary>
    Private passed, failed As Integer
    ''' <summary>
    ''' Set by StartShowsForm1, so every later test depends on Start running first.
    ''' </summary>
    Private f As Form1

    Sub Main()
        ' The invariant culture makes numbers and dates use the formats the expected strings are
        ' written in; AltitudeTab switches away from it only briefly.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        ' Idle first fires once the message loop is running and Form1 is up, so the tests start
        ' against a live form.
        AddHandler Application.Idle, AddressOf RunAll
        ' Invoke does not return until the application's loop ends, which ExitCloses forces with
        ' Application.Exit; the empty string array is the entry point's argument list.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Console.WriteLine(passed & " passed, " & failed & " failed")
        ' A run where nothing passed also exits with 1, so zero executed checks counts as failure.
        Environment.Exit(If(failed = 0 AndAlso passed > 0, 0, 1))
    End Sub

    Private Sub RunAll(ByVal sender As Object, ByVal e As EventArgs)
        ' Idle fires again and again, and the DoEvents calls inside the tests would re-enter
        ' RunAll if this handler stayed attached.
        RemoveHandler Application.Idle, AddressOf RunAll
        ' The order is required: Start sets f, and Exit must come last because it closes Form1.
        Run("Start", AddressOf StartShowsForm1)
        Run("Altitude", AddressOf AltitudeTab)
        Run("Distance", AddressOf DistanceTab)
        Run("Speed", AddressOf SpeedTab)
        Run("Pressure", AddressOf PressureTab)
        Run("Erease", AddressOf EreaseButtons)
        Run("Date and clock", AddressOf DateAndClock)
        Run("About", AddressOf AboutMenu)
        Run("Exit", AddressOf ExitCloses)
    End Sub

    Private Sub Run(ByVal name As String, ByVal test As Action)
        Try
            ' Any exception counts as one failure and skips the rest of that test; the tests after
            ' it still run.
            test()
        Catch ex As Exception
            Check(name, "no exception", ex.ToString())
        End Try
    End Sub

    Private Sub Check(ByVal name As String, ByVal expected As String, ByVal actual As String)
        ' The comparison is exact, so "1.50" would not match "1.5".
        If expected = actual Then
            passed += 1
        Else
            failed += 1
            Console.WriteLine("FAIL " & name & ": expected <" & expected & "> got <" & actual & ">")
        End If
    End Sub

    ' Types into a box as a user does: its tab selected and the box focused first. Emptying it
    ' first makes the new text raise TextChanged even where the box already holds it.
    Private Sub Type(ByVal box As TextBox, ByVal text As String)
        ' This assumes the box sits in a container directly inside a TabPage; otherwise the cast
        ' throws and Run records the exception.
        f.TabControl1.SelectedTab = CType(box.Parent.Parent, TabPage)
        box.Focus()
        ' Pumping messages lets the tab switch and the focus change take effect before the text
        ' changes.
        Application.DoEvents()
        box.Text = ""
        box.Text = text
    End Sub

    ' Types the input, then checks the other boxes against the expected texts, in order.
    Private Sub Converts(ByVal box As TextBox, ByVal input As String, ByVal others As TextBox(), ByVal expected As String())
        Type(box, input)
        For i As Integer = 0 To others.Length - 1
            ' Entries in others and expected are paired by index, so expected needs at least as
            ' many items as others.
            Check(box.Name & " " & input & " -> " & others(i).Name, expected(i), others(i).Text)
        Next
    End Sub

    Private Sub StartShowsForm1()
        f = CType(Application.OpenForms("Form1"), Form1)
        Check("Start: main form", "Aviation tool v1.1 by John Doe", f.Text)
        Check("Start: visible with four tabs", "True 4", f.Visible & " " & f.TabControl1.TabCount)
        Check("Start: menus", "File About", f.MenuStrip1.Items(0).Text & " " & f.MenuStrip1.Items(1).Text)
    End Sub

    Private Sub AltitudeTab()
        ' Worked example: 35000 ft × 0.3048 = 10668 m, and 10668 / 100 = 106.68 hectometres; 35000
        ' / 100 gives flight level 350, and 35000 / 1000 gives 35.
        Converts(f.mag_feet, "35000", {f.mag_meter, f.mag_hecto, f.mag_flightlevel, f.mag_angel}, {"10668", "106.68", "350", "35"})
        Converts(f.mag_feet, "50", {f.mag_hecto, f.mag_angel}, {"0.152", "0.05"})
        ' The expected texts keep more digits for small results, for example 0.0152 rather than
        ' 0.02.
        Converts(f.mag_feet, "5", {f.mag_meter, f.mag_hecto, f.mag_flightlevel, f.mag_angel}, {"1.52", "0.0152", "0.05", "0.005"})
        Converts(f.mag_meter, "100", {f.mag_feet, f.mag_hecto, f.mag_flightlevel, f.mag_angel}, {"328.08", "1", "3.28", "0.33"})
        Converts(f.mag_meter, "5", {f.mag_angel}, {"0.0164"})
        Converts(f.mag_hecto, "1", {f.mag_feet, f.mag_meter, f.mag_flightlevel, f.mag_angel}, {"328.08", "100", "3.28", "0.33"})
        Converts(f.mag_flightlevel, "350", {f.mag_feet, f.mag_meter, f.mag_hecto, f.mag_angel}, {"35000", "10668", "106.68", "35"})
        Converts(f.mag_angel, "5", {f.mag_feet, f.mag_meter, f.mag_hecto, f.mag_flightlevel}, {"5000", "1524", "15.24", "50"})
        ' Where the decimal separator is a comma, typed and written numbers both use it.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hu-HU")
        ' 1,5 ft × 0.3048 = 0,4572 m, which is expected as 0,46.
        Converts(f.mag_feet, "1,5", {f.mag_meter, f.mag_hecto}, {"0,46", "0,0046"})
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
    End Sub

    Private Sub DistanceTab()
        ' One nautical mile is 1.852 km, which is expected as 1.85.
        Converts(f.tav_miles, "1", {f.tav_km, f.tav_statute}, {"1.85", "1.15"})
        Converts(f.tav_km, "10", {f.tav_miles, f.tav_statute}, {"5.4", "6.21"})
        Converts(f.tav_statute, "1", {f.tav_miles, f.tav_km}, {"0.87", "1.61"})
    End Sub

    Private Sub SpeedTab()
        Converts(f.seb_knots, "250", {f.seb_mach, f.seb_kmh}, {"0.38", "463.05"})
        Converts(f.seb_knots, "5", {f.seb_mach}, {"0.0076"})
        Converts(f.seb_mach, "0.8", {f.seb_knots, f.seb_kmh}, {"529.18", "980.04"})
        Converts(f.seb_kmh, "1000", {f.seb_mach, f.seb_knots}, {"0.82", "539.9"})
        Converts(f.seb_kmh, "5", {f.seb_mach}, {"0.0041"})
    End Sub

    Private Sub PressureTab()
        Converts(f.nyom_hginch, "29.92", {f.nyom_hgmm, f.nyom_millibar}, {"759.97", "1013.19"})
        Converts(f.nyom_hgmm, "760", {f.nyom_hginch, f.nyom_millibar}, {"29.92", "1013.23"})
        Converts(f.nyom_millibar, "1013.25", {f.nyom_hgmm, f.nyom_hginch}, {"760.01", "29.92"})
    End Sub

    Private Sub EreaseButtons()
        ' Each tab's clear button is paired with every box on that tab, and the first box listed
        ' is the one that gets typed into.
        Erease(f.Button1, f.mag_feet, f.mag_meter, f.mag_hecto, f.mag_flightlevel, f.mag_angel)
        Erease(f.Button2, f.tav_miles, f.tav_km, f.tav_statute)
        Erease(f.Button3, f.seb_knots, f.seb_mach, f.seb_kmh)
        Erease(f.Button4, f.nyom_hgmm, f.nyom_hginch, f.nyom_millibar)
    End Sub

    ' Fills the tab from its first box, then clicks its Erease button, which takes the focus.
    Private Sub Erease(ByVal button As Button, ByVal ParamArray boxes As TextBox())
        ' Typing into the first box fills the other boxes by conversion, so the clear button has
        ' text to remove from every box.
        Type(boxes(0), "123")
        button.Focus()
        Application.DoEvents()
        button.PerformClick()
        For Each box In boxes
            Check(button.Name & " empties " & box.Name, "", box.Text)
        Next
    End Sub

    Private Sub DateAndClock()
        ' CStr of a date with no time part gives only the date, in the current invariant format,
        ' and Label1 must match it exactly.
        Check("Label1 shows today's date", CStr(Date.Today), f.Label1.Text)
        ' Overwriting the label with a non-date means a passing check shows the timer has written
        ' to it since.
        f.Label2.Text = "Time"
        Dim until As Date = Date.Now.AddSeconds(1.5)
        ' Pumping messages for 1.5 seconds lets the timer's ticks run on the UI thread.
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Dim shown As Date
        Dim parsed As Boolean = Date.TryParse(f.Label2.Text, shown)
        Check("Timer1 shows the time in Label2", "True", CStr(parsed AndAlso Math.Abs((Date.Now - shown).TotalSeconds) < 3))
    End Sub

    Private Sub AboutMenu()
        Dim items = {f.CreditsToolStripMenuItem, f.LinksToolStripMenuItem, f.LicenseToolStripMenuItem, f.ReadMeToolStripMenuItem, f.AboutToolStripMenuItem1}
        Dim files = {"credits.txt", "links.txt", "license.txt", "readme.txt", "about.txt"}
        Dim first As Form = Nothing
        For i As Integer = 0 To items.Length - 1
            items(i).PerformClick()
            ' If Form2 is not open this is Nothing, and the next line throws, which Run counts as
            ' a failure.
            Dim form2 = Application.OpenForms("Form2")
            If first Is Nothing Then first = form2
            ' The expected text is every line of the file joined with CR LF, plus a trailing CR
            ' LF, read relative to the current working folder.
            Dim expected As String = String.Join(ControlChars.NewLine, IO.File.ReadAllLines(files(i))) & ControlChars.NewLine
            Check(items(i).Name & " shows " & files(i), expected, CType(form2.Controls("TextBox1"), TextBox).Text)
            ' All menu items must show the text in the same Form2 instance that the first click
            ' opened.
            Check(items(i).Name & " reuses the open Form2", "True", CStr(form2 Is first))
        Next
        ' The texts are read from the program's folder whatever the working folder, and a missing
        ' one is named in Form2 instead of leaving it empty.
        Dim folder As String = Environment.CurrentDirectory
        Try
            ' The temp folder does not hold the text files, so a lookup relative to the working
            ' folder would not find them.
            Environment.CurrentDirectory = IO.Path.GetTempPath()
            f.CreditsToolStripMenuItem.PerformClick()
            ' Only the first line is compared: splitting at CR drops everything after the first
            ' line break.
            Check("Credits from another working folder", IO.File.ReadAllLines(IO.Path.Combine(folder, "credits.txt"))(0), first.Controls("TextBox1").Text.Split(ControlChars.Cr)(0))
            ' Renaming the file makes links.txt absent for the next click.
            IO.File.Move(IO.Path.Combine(folder, "links.txt"), IO.Path.Combine(folder, "links.bak"))
            f.LinksToolStripMenuItem.PerformClick()
            Check("Links without links.txt", "True", CStr(first.Controls("TextBox1").Text.Contains("links.txt")))
        Finally
            Environment.CurrentDirectory = folder
            ' This runs after the working folder is restored, so the relative paths point at the
            ' program's folder.
            If IO.File.Exists("links.bak") Then IO.File.Move("links.bak", "links.txt")
        End Try
    End Sub

    Private Sub ExitCloses()
        Try
            ' Clicking File > Exit should close Form1, and a closed form reports IsDisposed as
            ' True.
            f.ExitToolStripMenuItem.PerformClick()
            Check("File > Exit closes Form1", "True", CStr(f.IsDisposed))
        Finally
            Application.Exit() ' ends the run even where Exit failed
        End Try
    End Sub
End Module
