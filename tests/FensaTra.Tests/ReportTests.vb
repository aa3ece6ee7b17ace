''' <summary>
''' Tests the report writers by answering the save dialogs that WritePDF and SaveCSV open, then
''' reading the saved file back. Each test builds a small project or sample arrays and runs the
''' writer inside SaveAs. SaveAs fills in a temporary path and clicks Save while the writer is
''' blocked in its dialog. The test then opens the file with PdfSharp or reads its CSV lines,
''' asserts on them and deletes the file. The PDF tests check the page count and that writing a
''' report leaves the shown charts unchanged, and the CSV test checks invariant number formatting.
''' </summary>
Public Class ReportTests
    ' Answers the save dialog with the path, as a user would, and closes any message box after it.
    Private Shared Sub SaveAs(path As String, run As Action)
        ' A WinForms timer ticks on the UI thread only while messages are pumped, which the modal
        ' dialog's own loop does while run is blocked inside it, so the dialog is checked every
        ' 100 ms.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' ToArray takes a snapshot, because closing a form inside the loop
                               ' changes Application.OpenForms.
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToArray
                                   Dim all = AllControls(f)
                                   Dim save = all.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "Save")
                                   ' Any modal form without a Save button is closed, not just a
                                   ' message box.
                                   If save Is Nothing Then f.Close() : Continue For
                                   ' The file name box is taken as the first combo box with
                                   ' editable text; First throws if the dialog has none.
                                   all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                   save.PerformClick()
                               Next
                           End Sub
        ' The timer starts before run so it is already ticking when the dialog appears.
        t.Start()
        Try
            run()
        Finally
            ' Disposing in Finally stops the timer even if run throws, so it cannot act on the
            ' dialogs of a later test.
            t.Dispose()
        End Try
    End Sub

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        ' Flattens the control tree depth first and lazily, with each control followed by all of
        ' its descendants.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Private Shared Function TempFile(ext As String) As String
        ' A GUID file name keeps repeated or parallel runs from clashing in the temp folder.
        Return IO.Path.Combine(IO.Path.GetTempPath, Guid.NewGuid.ToString & ext)
    End Function

    <Fact>
    Public Sub PdfReportHasItsPagesAndContinuesLongMoveTables()
        For Each rows In {4, 24, 50}
            Dim project As New ProjectClass
            project.UserData.Name = "Tester" : project.UserData.Notes = "Report test"
            For i = 0 To rows - 1
                ' Each row's first two values grow with its index, e.g. row 3 gets 0.3 and 15.
                project.Profile.TableData.Add(New TableClass(i * 0.1, i * 5, "Trapezoid", 0))
            Next
            Dim path = TempFile(".pdf")
            Dim details = Enumerable.Repeat("Mass" & vbCrLf & "Force", 12).ToArray
            Using profileChart As New DataVisualization.Charting.Chart, torqueChart As New DataVisualization.Charting.Chart,
                  motor As New GroupBox With {.Size = New Size(450, 280), .Text = "Selected Motor Details"}
                ' The charts are empty and the image is a blank 400 x 200 bitmap, since only the
                ' page count is checked.
                SaveAs(path, Sub() WritePDF(project, profileChart, "mm", "Nm", "s", torqueChart, motor, {"False", "12", "40"}, details, New Bitmap(400, 200)))
            End Using
            ' 4 rows: title, summary, load, move, motor; 24 and 50 rows: one continuation page for rows 22 to 22 or 48.
            Dim doc = PdfSharp.Pdf.IO.PdfReader.Open(path, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            ' Both 24 and 50 rows must give exactly six pages.
            Assert.Equal(If(rows = 4, 5, 6), doc.PageCount)
            IO.File.Delete(path)
        Next
    End Sub

    <Fact>
    Public Sub EveryReportHoldsTheWholeChartsAndTheWindowsChartsFillTheirAreaAgain()
        Dim project As New ProjectClass
        project.UserData.Name = "Tester" : project.UserData.Notes = "Report test"
        For i = 0 To 3
            project.Profile.TableData.Add(New TableClass(i * 0.1, i * 5, "Trapezoid", 0))
        Next
        Dim details = Enumerable.Repeat("Mass" & vbCrLf & "Force", 12).ToArray
        Dim reports As New List(Of List(Of String))
        ' The charts are docked in a shown form so they have real sizes, which WritePDF must leave
        ' as it found them.
        Using host As New Form With {.Size = New Size(900, 700)}, motor As New GroupBox With {.Size = New Size(450, 280)},
              profileChart As New DataVisualization.Charting.Chart With {.Dock = DockStyle.Fill}, torqueChart As New DataVisualization.Charting.Chart With {.Dock = DockStyle.Fill}
            For Each chart In {profileChart, torqueChart}
                ' Each chart is given a chart area so it has something to draw.
                chart.ChartAreas.Add(New DataVisualization.Charting.ChartArea)
                host.Controls.Add(chart)
            Next
            host.Show()
            ' The same inputs are written twice; if the first report left a chart resized, the
            ' second report's images would differ.
            For Each report In {1, 2}
                Dim path = TempFile(".pdf")
                SaveAs(path, Sub() WritePDF(project, profileChart, "mm", "Nm", "s", torqueChart, motor, {"False", "12", "40"}, details, New Bitmap(400, 200)))
                ' Every image of the report (header, footer, mechanism, charts, motor details) as Base64.
                Dim doc = PdfSharp.Pdf.IO.PdfReader.Open(path, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
                ' Every dictionary whose /Subtype is /Image is kept as Base64 of its raw stream,
                ' so the comparison covers both the bytes and the order of the images.
                reports.Add(doc.Internals.GetAllObjects.OfType(Of PdfSharp.Pdf.PdfDictionary).Where(Function(d) d.Elements.GetName("/Subtype") = "/Image").
                            Select(Function(d) Convert.ToBase64String(d.Stream.Value)).ToList)
                IO.File.Delete(path)
            Next
            ' The same charts give the same images in both reports, and the charts fill the window again.
            Assert.Equal(reports(0), reports(1))
            For Each chart In {profileChart, torqueChart}
                ' With Dock Fill and no other controls in the host, each chart's bounds must equal
                ' the whole client rectangle.
                Assert.Equal(host.ClientRectangle, chart.Bounds)
                Assert.Equal(host.ClientSize, chart.ClientSize)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CsvHasTitleAndOneEnUsLinePerSample()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The de-DE culture writes 1.5 as "1,5", so the dotted numbers expected below show that
        ' SaveCSV does not use the thread culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Dim load As New List(Of StructuresModule.ProfileDataStruct)
            Dim motor(1) As StructuresModule.ProfileDataStruct
            Dim torque(1) As TorqueClass
            For i = 0 To 1
                load.Add(New StructuresModule.ProfileDataStruct With {.Time = i * 0.5, .Velocity = 1.5, .Acceleration = -2.25})
                motor(i).Velocity = 3000.5 : motor(i).Acceleration = 0.125
                torque(i) = New TorqueClass With {.Gravity = 0.75, .Friction = 0.25, .External = 1.5}
            Next
            Dim path = TempFile(".csv")
            SaveAs(path, Sub() SaveCSV("Time (s), Load Velocity", load, motor, torque))
            Dim lines = IO.File.ReadAllLines(path)
            ' The 2.5 after the motor values is 0.75 + 0.25 + 1.5, the sum of the torque parts
            ' given.
            Assert.Equal({"Time (s), Load Velocity", "0, 1.5, -2.25, 3000.5, 0.125, 2.5, 0, 0, 0, 0, 0.25, 0.75, 1.5",
                          "0.5, 1.5, -2.25, 3000.5, 0.125, 2.5, 0, 0, 0, 0, 0.25, 0.75, 1.5"}, lines)
            IO.File.Delete(path)
        Finally
            ' The caller's culture is restored even if an assertion fails.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
