' Builds a multi-page PDF sizing report from a project and several live form controls, then saves
' it where the user chooses and opens it. WritePDF drives the whole process: NewPage makes each
' page with its header and footer, and one Add routine per section draws onto it, in the fixed
' order title, summary, mechanism, move profile and motor. The move profile section may call
' ContinueProfile repeatedly to append extra table pages, so those pages land between the move
' page and the motor page. Charts, a group box and images are captured as bitmaps and passed
' through ToXImage before drawing, and a font resolver is installed first so text can be rendered.
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports System.Windows.Forms.DataVisualization.Charting

Module PDFModule

    ''' <summary>
    ''' Resistor must hold at least three strings and LoadDetails must reach at least index 8,
    ''' because the pages index into them directly. The two charts and the group box are briefly
    ''' resized or restyled while they are captured, and the form sees those changes.
    ''' </summary>
    Public Sub WritePDF(ByRef Project As ProjectClass, ProfileChart As Chart, LUnit As String, TUnit As String, SUnit As String,
                        TorqueChart As Chart, ByVal MotorDetails As GroupBox, Resistor() As String, LoadDetails() As String, Mechanism As Image)

        ' The resolver is installed only when none is set yet, so a resolver set elsewhere is kept
        ' and later reports reuse this one.
        If PdfSharp.Fonts.GlobalFontSettings.FontResolver Is Nothing Then PdfSharp.Fonts.GlobalFontSettings.FontResolver = New DejaVuFontResolver
        Dim SaveDialog As New SaveFileDialog()
        SaveDialog.Filter = "PDF (*.pdf)|*.pdf"
        ' The suggested name is the project file name with "Report" appended. The filter supplies
        ' the .pdf extension.
        SaveDialog.FileName = Project.FileName & "Report"
        ' Cancelling the dialog builds nothing.
        If SaveDialog.ShowDialog() = DialogResult.OK Then
            Dim Filename As String = SaveDialog.FileName
            Dim Page As PdfPage
            Dim Document As New PdfDocument()

            ' Every section starts from NewPage, which appends the page to Document and draws the
            ' header and footer before the section draws its own content over them.
            Page = NewPage(Document)
            AddTitlePage(Document, Page, Project)

            Page = NewPage(Document)
            AddSummaryPage(Document, Page, Project, Resistor)

            Page = NewPage(Document)
            AddLoadPage(Document, Page, Project, LoadDetails, Mechanism)

            Page = NewPage(Document)
            AddMovePage(Document, Page, Project, ProfileChart, LUnit, TUnit, SUnit)

            Page = NewPage(Document)
            AddMotorPage(Document, Page, Project, TorqueChart, MotorDetails)

            ' Only saving and opening the file are guarded here. An exception while the pages are
            ' built, such as a short Resistor or LoadDetails array, reaches the caller instead. A
            ' failure to open the saved file also lands in the message box, even though the file
            ' was written.
            Try
                Document.Save(Filename)
                Process.Start(Filename)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Error")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Appends a page to the document and draws the shared header image, footer image and footer
    ''' text line, then returns the page for a section to draw on.
    ''' </summary>
    Private Function NewPage(ByRef Document As PdfDocument) As PdfPage
        Dim Page As PdfPage = Document.AddPage
        Dim Graphics As XGraphics = XGraphics.FromPdfPage(Page)
        Dim Layout As New XTextFormatter(Graphics)
        Dim Rect As XRect
        Dim Text As String
        Dim bmHeader As XImage = ToXImage(My.Resources.Header)
        Dim bmFoot As XImage = ToXImage(My.Resources.Footer)

        ' Images are placed at their natural size, which ToXImage fixes at 96 dpi, so a header 96
        ' pixels wide takes 72 points.
        Graphics.DrawImage(bmHeader, 40, 30)
        Graphics.DrawImage(bmFoot, 40, Page.Height.Point - 50)

        'draw footer on the bottom of the page
        Text = "IXBEZA SigmaSelect™ Report"
        ' One 20-point-high strip, 40 points in from each side, is shared by three strings. Only
        ' the paragraph alignment changes between them, which gives left, centred and right text
        ' on the same line.
        Rect = New XRect(40, Page.Height.Point - 35, Page.Width.Point - 80, 20)
        Layout.Alignment = XParagraphAlignment.Left
        ' XTextFormatter accepts only XStringFormats.TopLeft, so placement inside a box is always
        ' set through Layout.Alignment rather than through the format argument.
        Layout.DrawString(Text, New XFont("Verdana", 8, XFontStyleEx.Regular), XBrushes.Black, Rect, XStringFormats.TopLeft)
        Text = "Copyright Ixbeza America, Inc. 2014"
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 8, XFontStyleEx.Regular), XBrushes.Black, Rect, XStringFormats.TopLeft)
        ' The date uses the current culture's long date format.
        Text = DateTime.Now.ToLongDateString
        Layout.Alignment = XParagraphAlignment.Right
        Layout.DrawString(Text, New XFont("Verdana", 8, XFontStyleEx.Regular), XBrushes.Black, Rect, XStringFormats.TopLeft)

        ' The graphics object is released here so that each section can open its own XGraphics on
        ' the same page. The header and footer drawn so far stay on the page.
        Graphics.Dispose()
        Return (Page)
    End Function

    ''' <summary>
    ''' Draws the cover page: who did the sizing, the report title, and who the sizing was done for,
    ''' with free-text notes below.
    ''' </summary>
    Private Sub AddTitlePage(ByRef Document As PdfDocument, ByRef WorkingPage As PdfPage, Project As ProjectClass)
        Dim Rect As XRect
        Dim Text As String
        Dim Graphics As XGraphics = XGraphics.FromPdfPage(WorkingPage)
        Dim Layout As New XTextFormatter(Graphics)
        Dim Font As New XFont("Verdana", 10, XFontStyleEx.Regular)
        Dim Pen As New XPen(XColor.FromArgb(0, 0, 0))

        'Sized by
        Text = "Sized By" & vbCrLf & _
               "Name: " & vbCrLf & _
               "Company: " & vbCrLf & _
               "Address: " & vbCrLf & _
               "Telephone: " & vbCrLf & _
               "Email: "
        ' Labels sit right-aligned in a narrow column ending at x 110, and the values start at x
        ' 115, so each label ends just left of its value.
        Rect = New XRect(40, 120, 70, 100)
        Layout.Alignment = XParagraphAlignment.Right
        Layout.DrawString(Text, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        ' The leading line break leaves the first row of values empty. That row matches the "Sized
        ' By" heading in the label column, so each value lines up with its label.
        Text = vbCrLf & Project.UserData.Name & vbCrLf & _
                        Project.UserData.Company & vbCrLf & _
                        Project.UserData.Address & vbCrLf & _
                        Project.UserData.Telephone & vbCrLf & _
                        Project.UserData.Email
        Rect = New XRect(115, 120, 450, 100)
        Layout.Alignment = XParagraphAlignment.Left
        Layout.DrawString(Text, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        'main title
        Text = "Servo Drive Sizing Report"
        ' The title box spans the full page width, so centring puts the title mid-page, and the
        ' rule from x 150 to 450 sits under it.
        Rect = New XRect(0, 260, WorkingPage.Width.Point, 100)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 18, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)
        Graphics.DrawLine(Pen, New XPoint(150, 285), New XPoint(450, 285))

        'Details of who it is for
        Text = "Customer:  " & Project.UserData.Customer & vbCrLf & _
                "Company:   " & Project.UserData.CCompany & vbCrLf & _
                "Address:   " & Project.UserData.CAddress & vbCrLf & _
                "Telephone: " & Project.UserData.CTelephone & vbCrLf & _
                "Email:     " & Project.UserData.CEmail & vbCrLf & _
                "Project:   " & Project.UserData.Project & vbCrLf & _
                "Notes:"
        ' The customer block has seven lines in a 90-point box, and the notes box below starts
        ' where this box ends.
        Rect = New XRect(60, 305, WorkingPage.Width.Point - 120, 90)
        Layout.Alignment = XParagraphAlignment.Left
        Layout.DrawString(Text, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)
        ' Notes are wrapped to the width of their box, which is 70 points in from each side.
        Text = Project.UserData.Notes
        Rect = New XRect(70, 395, WorkingPage.Width.Point - 140, 315)
        Layout.Alignment = XParagraphAlignment.Left
        Layout.DrawString(Text, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)


    End Sub

    ''' <summary>
    ''' Draws the summary page. One grey panel compares the project's required values with the
    ''' selected motor's allowable ones, and a second panel shows the regenerative resistor figures
    ''' from Resistor.
    ''' </summary>
    Private Sub AddSummaryPage(ByRef Document As PdfDocument, ByRef WorkingPage As PdfPage, Project As ProjectClass, Resistor() As String)
        Dim Rect As XRect
        Dim Text As String
        Dim SmallFont As New XFont("Verdana", 10, XFontStyleEx.Regular)
        Dim Graphics As XGraphics = XGraphics.FromPdfPage(WorkingPage)
        Dim Layout As New XTextFormatter(Graphics)
        Dim SmallPen As New XPen(XColor.FromArgb(0, 0, 0))
        Dim Pen As New XPen(XColors.Black, 1.0)

        'Page Title
        Text = "Sizing Summary"
        Rect = New XRect(0, 120, WorkingPage.Width.Point, 100)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 18, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)
        Graphics.DrawLine(SmallPen, New XPoint(150, 145), New XPoint(450, 145))

        'Draw Rouded Rectangle
        Rect = New XRect(110, 170, 365, 125)
        ' Each panel is drawn twice with the same rounded rectangle, filled grey first and then
        ' outlined, so the outline sits on top of the fill.
        Graphics.DrawRoundedRectangle(XBrushes.LightGray, Rect, New XSize(8, 8))
        Graphics.DrawRoundedRectangle(Pen, Rect, New XSize(8, 8))

        Rect = New XRect(110, 320, 365, 60)
        Graphics.DrawRoundedRectangle(XBrushes.LightGray, Rect, New XSize(8, 8))
        Graphics.DrawRoundedRectangle(Pen, Rect, New XSize(8, 8))

        'sub-headers
        Text = "Application Values"
        Rect = New XRect(110, 155, 365, 15)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 12, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)

        ' MechNumber 5 switches the page to force units and drops the inertia ratio row. Every
        ' other value uses torque units and shows four rows.
        If (Project.MechNumber = 5) Then
            Text = vbCrLf & vbCrLf & "RMS Force (N)" & vbCrLf & vbCrLf & "Max Force (N)" & vbCrLf & vbCrLf & "Max Velocity (m/s)"
        Else
            Text = vbCrLf & vbCrLf & "RMS Torque (Nm)" & vbCrLf & vbCrLf & "Max Torque (Nm)" & vbCrLf & vbCrLf & "Max Velocity (RPM)" & vbCrLf & vbCrLf & "Inertia Ratio"
        End If

        Rect = New XRect(110, 175, 115, 125)
        Layout.Alignment = XParagraphAlignment.Right
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)

        If (Project.MechNumber = 5) Then
            ' G4 keeps four significant digits, so 12.3456 prints as 12.35.
            Text = "Required" & vbCrLf & vbCrLf &
                    Project.Profile.RMSTorque.ToString("G4") & vbCrLf & vbCrLf &
                    Project.Profile.MaxTorque.ToString("G4") & vbCrLf & vbCrLf &
                    Project.Profile.MaxVel.ToString("G4")
        Else
            Text = "Required" & vbCrLf & vbCrLf &
                    Project.Profile.RMSTorque.ToString("G4") & vbCrLf & vbCrLf &
                    Project.Profile.MaxTorque.ToString("G4") & vbCrLf & vbCrLf &
                    Project.Profile.MaxVel.ToString("G4") & vbCrLf & vbCrLf &
                    Project.Profile.IRatio(Project.MechNumber = 7).ToString("G4")
        End If

        Rect = New XRect(235, 175, 115, 125)
        Layout.Alignment = XParagraphAlignment.Right
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)

        ' With no motor selected, the column shows "Available" and None on four rows whatever the
        ' mechanism.
        If IsNothing(Project.Motor) Then
            Text = "Available" & vbCrLf & vbCrLf &
                  "None" & vbCrLf & vbCrLf &
                  "None" & vbCrLf & vbCrLf &
                  "None" & vbCrLf & vbCrLf &
                  "None"
        ElseIf (Project.MechNumber = 5) Then
            ' Motor values are concatenated as they are, without the G4 formatting used in the
            ' required column.
            Text = "Allowable" & vbCrLf & vbCrLf &
                    Project.Motor.torque & vbCrLf & vbCrLf &
                    Project.Motor.max_torque & vbCrLf & vbCrLf &
                    Project.Motor.max_velocity
        Else
            Text = "Allowable" & vbCrLf & vbCrLf &
                    Project.Motor.torque & vbCrLf & vbCrLf &
                    Project.Motor.max_torque & vbCrLf & vbCrLf &
                    Project.Motor.max_velocity & vbCrLf & vbCrLf &
                    Project.Motor.inertia_allowable
        End If

        Rect = New XRect(360, 175, 115, 125)
        Layout.Alignment = XParagraphAlignment.Right
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)


        Text = "Regenerative Resistor"
        Rect = New XRect(110, 305, 365, 15)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 12, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)

        ' Labels and values follow the same line pattern, with one blank line after the first row.
        ' That keeps Resistor(0), (1) and (2) beside their labels in the narrow right-aligned
        ' column from x 335 to 385.
        Text = "External Regen Resistor Required: " & vbCrLf & vbCrLf & _
                "Required Minimum Resistance (Ohms):" & vbCrLf & _
                "Required Capacity (W):"
        Rect = New XRect(110, 325, 200, 50)
        Layout.Alignment = XParagraphAlignment.Left
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)

        Text = Resistor(0) & vbCrLf & vbCrLf & _
                Resistor(1) & vbCrLf & _
                Resistor(2)
        Rect = New XRect(335, 325, 50, 50)
        Layout.Alignment = XParagraphAlignment.Right
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)

    End Sub

    ''' <summary>
    ''' Draws the mechanism page: the Mechanism image in a frame and up to four grey panels. Each
    ''' panel shows three strings from LoadDetails in right-aligned, centred and left-aligned
    ''' columns.
    ''' </summary>
    Private Sub AddLoadPage(ByRef Document As PdfDocument, ByRef WorkingPage As PdfPage, Project As ProjectClass, LoadDetails() As String, Mechanism As Image)
        Dim Rect As XRect
        Dim Text As String
        Dim Graphics As XGraphics = XGraphics.FromPdfPage(WorkingPage)
        Dim Layout As New XTextFormatter(Graphics)
        Dim SmallFont As New XFont("Verdana", 10, XFontStyleEx.Regular)
        Dim LargePen As New XPen(XColors.Black, 1.0)
        Dim SmallPen As New XPen(XColor.FromArgb(0, 0, 0))

        Text = "Mechanical Information"
        Rect = New XRect(0, 120, WorkingPage.Width.Point, 100)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 18, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)
        Graphics.DrawLine(SmallPen, New XPoint(150, 145), New XPoint(450, 145))

        'draw the mechanism image
        Rect = New XRect(99, 159, 402, 202)
        ' The frame is one point larger on every side than the 400 by 200 area the image is
        ' stretched into, so the outline surrounds the picture without covering it.
        Graphics.DrawRectangle(LargePen, Rect)
        Graphics.DrawImage(ToXImage(Mechanism), 100, 160, 400, 200)

        'Draw the rounded boxes
        '-------------------------------------------
        Rect = New XRect(130, 400, 330, 50)
        Graphics.DrawRoundedRectangle(XBrushes.LightGray, Rect, New XSize(8, 8))
        Graphics.DrawRoundedRectangle(LargePen, Rect, New XSize(8, 8))

        ' The panel at y 400 always uses entries 0 to 2 and the one at 475 always uses 6 to 8. The
        ' panel at 550 uses 9 to 11 unless MechNumber is 5, and the one at 625 uses 3 to 5 only
        ' when the incline is nonzero. Entries for panels that are skipped are never read.
        Text = LoadDetails(0)
        Rect = New XRect(130, 400, 120, 50)
        Layout.Alignment = XParagraphAlignment.Right
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
        Text = LoadDetails(1)
        Rect = New XRect(250, 400, 100, 50)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
        Text = LoadDetails(2)
        Rect = New XRect(350, 400, 120, 50)
        Layout.Alignment = XParagraphAlignment.Left
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
        '-------------------------------------------
        If Project.Load.Incline <> 0 Then

            Rect = New XRect(130, 625, 330, 50)
            Graphics.DrawRoundedRectangle(XBrushes.LightGray, Rect, New XSize(8, 8))
            Graphics.DrawRoundedRectangle(LargePen, Rect, New XSize(8, 8))

            Text = LoadDetails(3)
            Rect = New XRect(130, 625, 120, 50)
            Layout.Alignment = XParagraphAlignment.Right
            Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
            Text = LoadDetails(4)
            Rect = New XRect(250, 625, 100, 50)
            Layout.Alignment = XParagraphAlignment.Center
            Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
            Text = LoadDetails(5)
            Rect = New XRect(350, 625, 120, 50)
            Layout.Alignment = XParagraphAlignment.Left
            Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)

        End If
        '-------------------------------------------
        Rect = New XRect(130, 475, 330, 50)
        Graphics.DrawRoundedRectangle(XBrushes.LightGray, Rect, New XSize(8, 8))
        Graphics.DrawRoundedRectangle(LargePen, Rect, New XSize(8, 8))

        Text = LoadDetails(6)
        Rect = New XRect(130, 475, 120, 50)
        Layout.Alignment = XParagraphAlignment.Right
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
        Text = LoadDetails(7)
        Rect = New XRect(250, 475, 100, 50)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
        Text = LoadDetails(8)
        Rect = New XRect(350, 475, 120, 50)
        Layout.Alignment = XParagraphAlignment.Left
        Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
        '---------------------------------
        If Project.MechNumber <> 5 Then

            ' Positions are fixed, so with MechNumber 5 the space at y 550 stays empty.
            Rect = New XRect(130, 550, 330, 50)
            Graphics.DrawRoundedRectangle(XBrushes.LightGray, Rect, New XSize(8, 8))
            Graphics.DrawRoundedRectangle(LargePen, Rect, New XSize(8, 8))

            Text = LoadDetails(9)
            Rect = New XRect(130, 550, 120, 50)
            Layout.Alignment = XParagraphAlignment.Right
            Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
            Text = LoadDetails(10)
            Rect = New XRect(250, 550, 100, 50)
            Layout.Alignment = XParagraphAlignment.Center
            Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)
            Text = LoadDetails(11)
            Rect = New XRect(350, 550, 120, 50)
            Layout.Alignment = XParagraphAlignment.Left
            Layout.DrawString(Text, SmallFont, XBrushes.Black, Rect, XStringFormats.TopLeft)

        End If
        '---------------------------------


    End Sub

    ''' <summary>
    ''' Draws the move profile page: a snapshot of ProfileChart and, unless the profile came from a
    ''' CSV file, a four-column table of the moves. Any rows that do not fit are handed to
    ''' ContinueProfile.
    ''' </summary>
    Private Sub AddMovePage(ByRef Document As PdfDocument, ByRef WorkingPage As PdfPage, Project As ProjectClass,
                            ProfileChart As Chart, LUnit As String, TUnit As String, SUnit As String)
        'Chart is added to the page
        Dim Rect As XRect
        Dim Text As String
        Dim Graphics As XGraphics = XGraphics.FromPdfPage(WorkingPage)
        Dim Layout As New XTextFormatter(Graphics)
        Dim Font As New XFont("Verdana", 10, XFontStyleEx.Regular)
        Dim Pen As New XPen(XColor.FromArgb(0, 0, 0))

        'Add table
        Text = "Move Profile"
        Rect = New XRect(0, 120, WorkingPage.Width.Point, 100)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 18, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)
        Graphics.DrawLine(Pen, New XPoint(150, 145), New XPoint(450, 145))

        ' Undocking and setting a fixed size makes the captured bitmap 500 by 350 pixels whatever
        ' the window size. Docking is set back to Fill afterwards, so the chart again follows its
        ' container on the form.
        ProfileChart.Dock = DockStyle.None
        ProfileChart.Size = New Size(500, 350)

        Dim bm As New Bitmap(ProfileChart.Width, ProfileChart.Height)
        ProfileChart.DrawToBitmap(bm, New Rectangle(0, 0, ProfileChart.Width, ProfileChart.Height))
        ' At 96 dpi the 500 by 350 bitmap becomes 375 by 262.5 points. It spans x 110 to 485 and y
        ' 160 to 422.5, above the table that starts at y 450.
        Graphics.DrawImage(ToXImage(bm), 110, 160)
        ProfileChart.Dock = DockStyle.Fill


        ' The rule at y 463 lies under the header row of the table drawn from y 450.
        Graphics.DrawLine(Pen, New XPoint(100, 463), New XPoint(500, 463))
        ' Any nonempty CSVpath replaces the table with a single note and returns before
        ' continuation pages are considered. CSVpath must not be Nothing, because Length is read
        ' directly.
        If Project.CSVpath.Length > 0 Then
            Rect = New XRect(250, 450, 100, 275)
            ' Layout still holds the centred alignment set for the title, so this note and the
            ' table columns below are centred in their boxes.
            Layout.DrawString("CSV data used", Font, XBrushes.Black, Rect, XStringFormats.TopLeft)
            Exit Sub
        End If

        ' Each column is built as one string, a heading line followed by one line per row. Rows
        ' line up across the columns as long as no entry wraps within its 100-point box.
        Dim TimeText As String = "Time (" & SUnit & ")" & vbCrLf
        Dim PositionText As String = "Position (" & LUnit & ")" & vbCrLf
        Dim TypeText As String = "Move Type" & vbCrLf
        Dim TorqueText As String
        If (Project.MechNumber = 5) Then
            TorqueText = "Added Force (" & TUnit & ")" & vbCrLf
        Else
            TorqueText = "Added Torque (" & TUnit & ")" & vbCrLf
        End If
        Dim Index As Integer = 1
        ' The first and last TableData entries are never listed. The loop stops after row 21, so
        ' rows 1 to 21 go on this page and Index is left at 22. When Count is 2 or less, nothing
        ' is listed and Index stays 1, so no continuation page is made.
        For i = 1 To Project.Profile.TableData.Count - 2
            TypeText = TypeText & Project.Profile.TableData(i).Type & vbCrLf
            TimeText = TimeText & Project.Profile.TableData(i).Time & vbCrLf
            PositionText = PositionText & Project.Profile.TableData(i).Position & vbCrLf
            TorqueText = TorqueText & Project.Profile.TableData(i).Torque & vbCrLf
            Index = i + 1
            If i > 20 Then
                'allows the first 20 to be written on this page
                Exit For
            End If
        Next

        Rect = New XRect(100, 450, 100, 275)
        Layout.DrawString(TypeText, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        Rect = New XRect(200, 450, 100, 275)
        Layout.DrawString(TimeText, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        Rect = New XRect(300, 450, 100, 275)
        Layout.DrawString(PositionText, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        Rect = New XRect(400, 450, 100, 275)
        Layout.DrawString(TorqueText, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)
        'check to see if there are more moves. If so, display them, then run the routine again until all the moves have been shown
        While Index <= Project.Profile.TableData.Count - 2
            ContinueProfile(Document, Project.Profile, Index, LUnit, TUnit, SUnit, Project.MechNumber)
        End While

    End Sub

    ''' <summary>
    ''' Draws the motor page: an image of the MotorDetails group box near the top, and a snapshot of
    ''' TorqueChart under a second heading.
    ''' </summary>
    Private Sub AddMotorPage(ByRef Document As PdfDocument, ByRef WorkingPage As PdfPage, Project As ProjectClass, TorqueChart As Chart,
                             ByVal MotorDetails As GroupBox)
        Dim Rect As XRect
        Dim Text As String
        Dim Graphics As XGraphics = XGraphics.FromPdfPage(WorkingPage)
        Dim Layout As New XTextFormatter(Graphics)
        Dim Font As New XFont("Verdana", 10, XFontStyleEx.Regular)
        Dim Pen As New XPen(XColor.FromArgb(0, 0, 0))

        Text = "Motor Information"
        Rect = New XRect(0, 120, WorkingPage.Width.Point, 100)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 18, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)
        Graphics.DrawLine(Pen, New XPoint(150, 145), New XPoint(450, 145))

        ' The same MechNumber 5 test used elsewhere picks force wording over torque.
        If (Project.MechNumber = 5) Then
            Text = "Force/Speed Curve"
        Else
            Text = "Torque/Speed Curve"
        End If
        Rect = New XRect(0, 460, WorkingPage.Width.Point, 100)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 18, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)
        Graphics.DrawLine(Pen, New XPoint(150, 485), New XPoint(450, 485))

        'add motor details
        MotorDetails.BackColor = Color.White
        MotorDetails.Text = ""
        Dim bm As New Bitmap(MotorDetails.Width, MotorDetails.Height)
        MotorDetails.DrawToBitmap(bm, New Rectangle(0, 0, MotorDetails.Width, MotorDetails.Height))
        ' Mono's DrawToBitmap leaves out child controls: draw each in place
        For Each Child As Control In MotorDetails.Controls
            ' Child.Bounds is relative to the group box, which matches the bitmap's origin because
            ' the group box was captured at 0, 0.
            Child.DrawToBitmap(bm, Child.Bounds)
            For Each Grandchild As Control In Child.Controls
                ' A grandchild's position is relative to its parent, so the child's offset is
                ' added to place it in the group box bitmap. Controls nested deeper than this are
                ' not drawn separately.
                Grandchild.DrawToBitmap(bm, New Rectangle(Child.Left + Grandchild.Left, Child.Top + Grandchild.Top, Grandchild.Width, Grandchild.Height))
            Next
        Next
        ' The group box image is drawn at its bitmap size converted at 96 dpi, starting at x 60, y
        ' 150.
        Graphics.DrawImage(ToXImage(bm), 60, 150)
        MotorDetails.Text = "Selected Motor Details"

        'add Torque Chart
        TorqueChart.Dock = DockStyle.None
        ' The capture is a fixed 600 by 325 pixels. At 96 dpi that is 450 by 243.75 points, drawn
        ' from x 75 to 525 and y 490 to 733.75, beneath the rule at y 485.
        TorqueChart.Size = New Size(600, 325)

        Dim ChartBitmap As New Bitmap(TorqueChart.Width, TorqueChart.Height)
        TorqueChart.DrawToBitmap(ChartBitmap, New Rectangle(0, 0, TorqueChart.Width, TorqueChart.Height))
        Graphics.DrawImage(ToXImage(ChartBitmap), 75, 490)
        TorqueChart.Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' Adds one continuation page listing profile rows from Index onward, and leaves Index at the
    ''' first row not yet written. The caller relies on the updated Index rather than on the
    ''' returned page.
    ''' </summary>
    Private Function ContinueProfile(ByRef Document As PdfDocument, Profile As ProfileClass, ByRef Index As Integer,
                                     LUnit As String, TUnit As String, SUnit As String, MechNumber As Integer) As PdfPage
        Dim Page As PdfPage = NewPage(Document)
        Dim Graphics As XGraphics = XGraphics.FromPdfPage(Page)
        Dim Layout As New XTextFormatter(Graphics)
        Dim Rect As XRect
        Dim Text As String
        Dim Pen As New XPen(XColor.FromArgb(0, 0, 0))
        Dim Font As New XFont("Verdana", 10, XFontStyleEx.Regular)

        'Add table
        Text = "Move Profile Continued"
        Rect = New XRect(0, 120, Page.Width.Point, 100)
        Layout.Alignment = XParagraphAlignment.Center
        Layout.DrawString(Text, New XFont("Verdana", 18, XFontStyleEx.Bold), XBrushes.Black, Rect, XStringFormats.TopLeft)
        Graphics.DrawLine(Pen, New XPoint(150, 145), New XPoint(450, 145))

        Dim TimeText As String = "Time (" & SUnit & ")" & vbCrLf
        Dim PositionText As String = "Position (" & LUnit & ")" & vbCrLf
        Dim TypeText As String = "Move Type" & vbCrLf
        ' MechNumber 5 gives the force heading, as on the first profile page.
        Dim TorqueText As String = If(MechNumber = 5, "Added Force (", "Added Torque (") & TUnit & ")" & vbCrLf

        ' Each continuation page holds at most 45 rows. With Count = 100, this page takes rows 22
        ' to 66 and the next one takes rows 67 to 98.
        Dim NextPageStartRow As Integer = Index + 45

        ' The loop stops after Count - 2 or at the 45-row cap, whichever comes first, and Index keeps
        ' the next unwritten row for the caller.
        While (Index <= Profile.TableData.Count - 2 And Index < NextPageStartRow)
            TypeText = TypeText & Profile.TableData(Index).Type & vbCrLf
            TimeText = TimeText & Profile.TableData(Index).Time & vbCrLf
            PositionText = PositionText & Profile.TableData(Index).Position & vbCrLf
            TorqueText = TorqueText & Profile.TableData(Index).Torque & vbCrLf
            Index += 1
        End While

        ' Here the table starts at y 160, directly under the title, so its header rule moves up to
        ' y 173 and the columns get a box 575 points tall instead of 275.
        Graphics.DrawLine(Pen, New XPoint(100, 173), New XPoint(500, 173))

        Rect = New XRect(100, 160, 100, 575)
        Layout.DrawString(TypeText, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        Rect = New XRect(200, 160, 100, 575)
        Layout.DrawString(TimeText, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        Rect = New XRect(300, 160, 100, 575)
        Layout.DrawString(PositionText, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        Rect = New XRect(400, 160, 100, 575)
        Layout.DrawString(TorqueText, Font, XBrushes.Black, Rect, XStringFormats.TopLeft)

        Return (Page)

    End Function

    ' PDFsharp 6 takes images only as XImage. A BMP stream keeps the screen's 96 dpi; a PNG saved under Mono has
    ' none and is drawn at 72 dpi, a third larger than the layout allows.
    Private Function ToXImage(ByVal Img As Image) As XImage
        ' Copying into a new Bitmap lets the resolution change without altering the caller's
        ' image, which may be a resource image or a chart snapshot.
        Dim Bmp As New Bitmap(Img)
        Dim Stream As New System.IO.MemoryStream
        ' Setting 96 dpi fixes the drawn size at three quarters of a point per pixel, so 400
        ' pixels become 300 points.
        Bmp.SetResolution(96, 96)
        Bmp.Save(Stream, System.Drawing.Imaging.ImageFormat.Bmp)
        Return XImage.FromStream(Stream)
    End Function

    ' Away from Windows PDFsharp 6 finds no fonts: every family asked for (Verdana) is served from fonts-dejavu-core
    Private Class DejaVuFontResolver
        Implements PdfSharp.Fonts.IFontResolver
        ''' <summary>
        ''' Every family name resolves to the same two faces, chosen only by Bold. Italic is
        ''' ignored, so italic requests get upright text. The face name chosen here is the one later
        ''' passed to GetFont.
        ''' </summary>
        Public Function ResolveTypeface(ByVal FamilyName As String, ByVal Bold As Boolean, ByVal Italic As Boolean) As PdfSharp.Fonts.FontResolverInfo Implements PdfSharp.Fonts.IFontResolver.ResolveTypeface
            Return New PdfSharp.Fonts.FontResolverInfo(If(Bold, "DejaVuSans-Bold", "DejaVuSans"))
        End Function
        ''' <summary>
        ''' Loads the face from the system DejaVu TrueType directory by appending .ttf to the face
        ''' name. If the file is missing, ReadAllBytes throws and the text cannot be drawn.
        ''' </summary>
        Public Function GetFont(ByVal FaceName As String) As Byte() Implements PdfSharp.Fonts.IFontResolver.GetFont
            Return System.IO.File.ReadAllBytes("/usr/share/fonts/truetype/dejavu/" & FaceName & ".ttf")
        End Function
    End Class

End Module
