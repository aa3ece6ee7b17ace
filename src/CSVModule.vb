Imports System.Globalization

''' <summary>
''' Methods for exporting data to a CSV.
''' </summary>
Module CSVModule
    ''' <summary>
    ''' Saves the calculated data to a CSV.
    ''' </summary>
    ''' <param name="Title">Title displayed in the GUI.  It is saved into the file as the first line.</param>
    ''' <param name="LoadProfile">Data from the Sizing tab.</param>
    ''' <param name="MotorProfile">Data from the Mechanical tab.</param>
    ''' <param name="Torque">Data from the Inertia Wizard.</param>
    Public Sub SaveCSV(ByVal Title As String, ByVal LoadProfile As List(Of StructuresModule.ProfileDataStruct), ByVal MotorProfile() As StructuresModule.ProfileDataStruct, ByVal Torque() As TorqueClass)
        Dim SaveDialog As New SaveFileDialog
        SaveDialog.Filter = "Comma Separated Values (*.csv)|*.csv"
        ' If the dialog is cancelled nothing is written and no message is shown.
        If SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            WriteData(SaveDialog.FileName, Title, LoadProfile, MotorProfile, Torque)
        End If
    End Sub

    ''' <summary>
    ''' Writes the data to the specified file.
    ''' </summary>
    ''' <param name="FileName">Path to the file</param>
    ''' <param name="Title">Title displayed in the GUI.  It is saved into the file as the first line.</param>
    ''' <param name="LoadProfile">Data from the Sizing tab.</param>
    ''' <param name="MotorProfile">Data from the Mechanical tab.</param>
    ''' <param name="Torque">Data from the Inertia Wizard.</param>
    ''' <remarks>The decimal point in the CSV is enforced to be a " . " as is presented in the United States as opposed to " , ".</remarks>
    Private Function WriteData(ByVal FileName As String, ByVal Title As String, ByVal LoadProfile As List(Of StructuresModule.ProfileDataStruct), ByVal MotorProfile() As StructuresModule.ProfileDataStruct, ByVal Torque() As TorqueClass) As Boolean
        'Change CultureInfo to ensure that the decimal is a "." as opposed to a "," for the sake of importing into Excel.
        Dim ci As CultureInfo = New CultureInfo("en-US", False)
        ' Numbers are formatted with en-US rules whatever the user's locale. A comma decimal
        ' separator would split values, because fields are separated by ", ".
        Dim nfi As NumberFormatInfo = ci.NumberFormat

        Try
            ' False overwrites an existing file. Encoding.UTF8 writes a byte order mark before the
            ' title.
            Using SW As New System.IO.StreamWriter(FileName, False, System.Text.Encoding.UTF8)
                SW.Write(Title & vbCrLf)
                'This line repeats for each section of data.  Add or remove variables accordingly.  Data shown: Time, Load Velocity, Load Acceleration, Motor Velocity, Motor Acceleration, Total Torque, and each part of the torque.
                For i As Integer = 0 To MotorProfile.Count - 1
                    ' Rows follow MotorProfile's count, so LoadProfile and Torque need at least as
                    ' many entries or indexing throws into the Catch. "R" writes values that parse
                    ' back to the same Double. There is no header row, only the title line.
                    SW.Write(LoadProfile(i).Time.ToString("R", nfi) & ", " & LoadProfile(i).Velocity.ToString("R", nfi) & ", " & LoadProfile(i).Acceleration.ToString("R", nfi) & ", " & _
                             MotorProfile(i).Velocity.ToString("R", nfi) & ", " & MotorProfile(i).Acceleration.ToString("R", nfi) & ", " & Torque(i).Total.ToString("R", nfi) & ", " & _
                             Torque(i).LoadInertia.ToString("R", nfi) & ", " & Torque(i).MechInertia.ToString("R", nfi) & ", " & Torque(i).RotorInertia.ToString("R", nfi) & ", " & _
                             Torque(i).TransInertia.ToString("R", nfi) & ", " & Torque(i).Friction.ToString("R", nfi) & ", " & Torque(i).Gravity.ToString("R", nfi) & ", " & _
                             Torque(i).External.ToString("R", nfi) & vbCrLf)
                Next
            End Using
            ' The function returns True only when every row was written. Otherwise the return
            ' value stays at the default False.
            WriteData = True
        Catch ex As Exception
            ' Every exception, including one from short input lists, produces this same message.
            MessageBox.Show("A problem occurred while exporting sizing data. Make sure that the file is not currently being used by another program.", "Export Failed")
        End Try
    End Function

End Module
